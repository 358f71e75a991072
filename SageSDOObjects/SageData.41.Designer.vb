Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StockRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_35() As String
            Get
                If Me.IsCOMPONENT_CODE_35Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_35Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_36() As String
            Get
                If Me.IsCOMPONENT_CODE_36Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_36Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_37() As String
            Get
                If Me.IsCOMPONENT_CODE_37Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_37Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_38() As String
            Get
                If Me.IsCOMPONENT_CODE_38Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_38Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_39() As String
            Get
                If Me.IsCOMPONENT_CODE_39Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_39Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_40() As String
            Get
                If Me.IsCOMPONENT_CODE_40Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_40Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_41() As String
            Get
                If Me.IsCOMPONENT_CODE_41Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_41Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_42() As String
            Get
                If Me.IsCOMPONENT_CODE_42Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_42Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_43() As String
            Get
                If Me.IsCOMPONENT_CODE_43Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_43Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_44() As String
            Get
                If Me.IsCOMPONENT_CODE_44Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_44Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_45() As String
            Get
                If Me.IsCOMPONENT_CODE_45Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_45Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_46() As String
            Get
                If Me.IsCOMPONENT_CODE_46Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_46Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_47() As String
            Get
                If Me.IsCOMPONENT_CODE_47Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_47Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_48() As String
            Get
                If Me.IsCOMPONENT_CODE_48Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_48Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_49() As String
            Get
                If Me.IsCOMPONENT_CODE_49Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_49Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_50() As String
            Get
                If Me.IsCOMPONENT_CODE_50Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_50Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_1' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_2' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_3' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_4' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_5' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_6' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_7' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_8' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_9' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_10' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_11' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_12' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_13' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_14' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_15() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_15' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_16() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_16' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_17() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_17' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_18() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_18' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_19() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_19' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_20() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_20' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_21() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_21' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_22() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_22' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_23() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_23' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_24() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_24' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_24Column) = value
            End Set
        End Property
        
    End Class
    
End Class
