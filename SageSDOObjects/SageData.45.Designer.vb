Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StockRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_10_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_10_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_10_QTY' in table 'StockRecord' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_10_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_10_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_10_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_10_RATE' in table 'StockRecord' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_10_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_1_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_1_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_1_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_1_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_1_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_1_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_1_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_1_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_2_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_2_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_2_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_2_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_2_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_2_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_2_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_2_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_3_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_3_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_3_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_3_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_3_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_3_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_3_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_3_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_4_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_4_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_4_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_4_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_4_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_4_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_4_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_4_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_5_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_5_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_5_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_5_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_5_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_5_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_5_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_5_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_6_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_6_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_6_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_6_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_6_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_6_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_6_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_6_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_7_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_7_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_7_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_7_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_7_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_7_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_7_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_7_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_8_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_8_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_8_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_8_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_8_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_8_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_8_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_8_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_9_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_9_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_9_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_9_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_D_LEVEL_9_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_D_LEVEL_9_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_D_LEVEL_9_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_D_LEVEL_9_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_10_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_10_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_10_QTY' in table 'StockRecord' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_10_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_10_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_10_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_10_RATE' in table 'StockRecord' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_10_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_1_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_1_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_1_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_1_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_1_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_1_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_1_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_1_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_2_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_2_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_2_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_2_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_2_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_2_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_2_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_2_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_3_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_3_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_3_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_3_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_3_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_3_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_3_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_3_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_4_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_4_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_4_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_4_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_4_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_4_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_4_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_4_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_5_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_5_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_5_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_5_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_5_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_5_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_5_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_5_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_6_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_6_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_6_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_6_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_6_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_6_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_6_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_6_RATEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
