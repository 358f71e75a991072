Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StockRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COST_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_MTH6' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COST_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COST_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_MTH7' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COST_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COST_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_MTH8' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COST_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COST_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_MTH9' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COST_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CUSTOM_1() As String
            Get
                If Me.IsCUSTOM_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.CUSTOM_1Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.CUSTOM_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CUSTOM_2() As String
            Get
                If Me.IsCUSTOM_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.CUSTOM_2Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.CUSTOM_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CUSTOM_3() As String
            Get
                If Me.IsCUSTOM_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.CUSTOM_3Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.CUSTOM_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DELETED_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DELETED_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELETED_FLAG' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DELETED_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEPT_NUMBER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DEPT_NUMBERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPT_NUMBER' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DEPT_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESCRIPTION() As String
            Get
                If Me.IsDESCRIPTIONNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.DESCRIPTIONColumn),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_10_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_10_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_10_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_10_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_10_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_10_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_10_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_10_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_1_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_1_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_1_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_1_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_1_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_1_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_1_RATE' in table 'StockRecord' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_1_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_2_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_2_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_2_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_2_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_2_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_2_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_2_RATE' in table 'StockRecord' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_2_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_3_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_3_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_3_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_3_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_3_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_3_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_3_RATE' in table 'StockRecord' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_3_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_4_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_4_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_4_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_4_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_4_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_4_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_4_RATE' in table 'StockRecord' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_4_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_5_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_5_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_5_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_5_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_5_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_5_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_5_RATE' in table 'StockRecord' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_5_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_6_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_6_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_6_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_6_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_6_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_6_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_6_RATE' in table 'StockRecord' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_6_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_7_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_7_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_7_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_7_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_7_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_7_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_7_RATE' in table 'StockRecord' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_7_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_8_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_8_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_8_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_8_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_8_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_8_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_8_RATE' in table 'StockRecord' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_8_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_9_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_9_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_9_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_9_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_A_LEVEL_9_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_A_LEVEL_9_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_A_LEVEL_9_RATE' in table 'StockRecord' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_A_LEVEL_9_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_10_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_10_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_10_QTY' in table 'StockRecord' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_10_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_10_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_10_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_10_RATE' in table 'StockRecord' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_10_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_1_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_1_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_1_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_1_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_1_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_1_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_1_RATE' in table 'StockRecord' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_1_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_2_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_2_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_2_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_2_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_2_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_2_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_2_RATE' in table 'StockRecord' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_2_RATEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
