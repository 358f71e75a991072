Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StockRecordRow
        Inherits Global.System.Data.DataRow
        
        Private tableStockRecord As StockRecordDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_MTH11' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_SALES_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_MTH12' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_SALES_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_MTH2' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_SALES_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_MTH3' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_SALES_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_MTH4' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_SALES_MTH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_MTH5' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_SALES_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_MTH6' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_SALES_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_MTH7' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_SALES_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_MTH8' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_SALES_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_MTH9' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_SALES_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMMODITY_CODE() As String
            Get
                If Me.IsCOMMODITY_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMMODITY_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMMODITY_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_1() As String
            Get
                If Me.IsCOMPONENT_CODE_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_1Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_10() As String
            Get
                If Me.IsCOMPONENT_CODE_10Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_10Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_11() As String
            Get
                If Me.IsCOMPONENT_CODE_11Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_11Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_12() As String
            Get
                If Me.IsCOMPONENT_CODE_12Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_12Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_13() As String
            Get
                If Me.IsCOMPONENT_CODE_13Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_13Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_14() As String
            Get
                If Me.IsCOMPONENT_CODE_14Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_14Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_15() As String
            Get
                If Me.IsCOMPONENT_CODE_15Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_15Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_16() As String
            Get
                If Me.IsCOMPONENT_CODE_16Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_16Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_17() As String
            Get
                If Me.IsCOMPONENT_CODE_17Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_17Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_18() As String
            Get
                If Me.IsCOMPONENT_CODE_18Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_18Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_19() As String
            Get
                If Me.IsCOMPONENT_CODE_19Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_19Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_2() As String
            Get
                If Me.IsCOMPONENT_CODE_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_2Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_20() As String
            Get
                If Me.IsCOMPONENT_CODE_20Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_20Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_21() As String
            Get
                If Me.IsCOMPONENT_CODE_21Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_21Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_22() As String
            Get
                If Me.IsCOMPONENT_CODE_22Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_22Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_23() As String
            Get
                If Me.IsCOMPONENT_CODE_23Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_23Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_24() As String
            Get
                If Me.IsCOMPONENT_CODE_24Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_24Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_25() As String
            Get
                If Me.IsCOMPONENT_CODE_25Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_25Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_26() As String
            Get
                If Me.IsCOMPONENT_CODE_26Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_26Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_27() As String
            Get
                If Me.IsCOMPONENT_CODE_27Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_27Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_28() As String
            Get
                If Me.IsCOMPONENT_CODE_28Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_28Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_29() As String
            Get
                If Me.IsCOMPONENT_CODE_29Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_29Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_3() As String
            Get
                If Me.IsCOMPONENT_CODE_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_3Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_30() As String
            Get
                If Me.IsCOMPONENT_CODE_30Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_30Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_31() As String
            Get
                If Me.IsCOMPONENT_CODE_31Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_31Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_32() As String
            Get
                If Me.IsCOMPONENT_CODE_32Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_32Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_33() As String
            Get
                If Me.IsCOMPONENT_CODE_33Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_33Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_34() As String
            Get
                If Me.IsCOMPONENT_CODE_34Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_34Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_4() As String
            Get
                If Me.IsCOMPONENT_CODE_4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_4Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_5() As String
            Get
                If Me.IsCOMPONENT_CODE_5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_5Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_6() As String
            Get
                If Me.IsCOMPONENT_CODE_6Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_6Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_7() As String
            Get
                If Me.IsCOMPONENT_CODE_7Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_7Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_8() As String
            Get
                If Me.IsCOMPONENT_CODE_8Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_8Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_CODE_9() As String
            Get
                If Me.IsCOMPONENT_CODE_9Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.COMPONENT_CODE_9Column),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_CODE_9Column) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_25() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_25' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_26() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_26Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_26' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_27() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_27Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_27' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_28() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_28Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_28' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_29() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_29Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_29' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_30() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_30Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_30' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_31() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_31Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_31' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_32() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_32Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_32' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_33() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_33Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_33' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_34() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_34Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_34' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_35() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_35Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_35' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_36() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_36Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_36' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_37() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_37Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_37' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_38() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_38Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_38' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_39() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_39Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_39' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_40() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_40Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_40' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_41() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_41Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_41' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_42() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_42Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_42' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_43() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_43Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_43' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_44() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_44Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_44' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_45() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_45Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_45' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_46() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_46Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_46' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_47() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_47Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_47' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_48() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_48Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_48' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_49() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_49Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_49' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPONENT_QTY_50() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COMPONENT_QTY_50Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPONENT_QTY_50' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COMPONENT_QTY_50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COST_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_BF' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COST_BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_FUTURE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COST_FUTUREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_FUTURE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COST_FUTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COST_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_MTH1' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COST_MTH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COST_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_MTH10' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COST_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COST_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_MTH11' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COST_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COST_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_MTH12' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COST_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COST_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_MTH2' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COST_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COST_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_MTH3' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COST_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COST_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_MTH4' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COST_MTH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.COST_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_MTH5' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.COST_MTH5Column) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_3_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_3_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_3_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_3_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_3_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_3_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_3_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_3_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_4_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_4_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_4_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_4_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_4_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_4_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_4_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_4_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_5_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_5_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_5_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_5_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_5_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_5_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_5_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_5_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_6_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_6_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_6_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_6_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_6_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_6_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_6_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_6_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_7_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_7_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_7_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_7_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_7_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_7_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_7_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_7_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_8_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_8_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_8_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_8_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_8_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_8_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_8_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_8_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_9_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_9_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_9_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_9_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_B_LEVEL_9_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_B_LEVEL_9_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_B_LEVEL_9_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_B_LEVEL_9_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_10_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_10_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_10_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_10_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_10_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_10_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_10_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_10_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_1_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_1_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_1_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_1_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_1_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_1_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_1_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_1_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_2_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_2_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_2_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_2_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_2_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_2_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_2_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_2_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_3_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_3_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_3_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_3_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_3_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_3_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_3_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_3_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_4_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_4_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_4_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_4_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_4_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_4_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_4_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_4_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_5_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_5_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_5_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_5_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_5_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_5_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_5_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_5_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_6_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_6_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_6_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_6_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_6_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_6_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_6_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_6_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_7_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_7_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_7_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_7_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_7_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_7_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_7_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_7_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_8_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_8_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_8_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_8_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_8_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_8_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_8_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_8_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_9_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_9_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_9_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_9_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_C_LEVEL_9_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_C_LEVEL_9_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_C_LEVEL_9_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_C_LEVEL_9_RATEColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_7_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_7_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_7_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_7_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_7_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_7_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_7_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_7_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_8_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_8_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_8_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_8_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_8_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_8_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_8_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_8_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_9_QTY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_9_QTYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_9_QTY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_9_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISC_E_LEVEL_9_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.DISC_E_LEVEL_9_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_E_LEVEL_9_RATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.DISC_E_LEVEL_9_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXTERNAL_USAGE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.EXTERNAL_USAGEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTERNAL_USAGE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.EXTERNAL_USAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIRST_TRAN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.FIRST_TRANColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_TRAN' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.FIRST_TRANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IGNORE_STK_LVL_FLAG() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.IGNORE_STK_LVL_FLAGColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IGNORE_STK_LVL_FLAG' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.IGNORE_STK_LVL_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INTRASTAT_COMMODITY_CODE() As String
            Get
                If Me.IsINTRASTAT_COMMODITY_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.INTRASTAT_COMMODITY_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.INTRASTAT_COMMODITY_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEM_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.ITEM_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_TYPE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.ITEM_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_COST_DISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.LAST_COST_DISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_COST_DISCOUNT' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.LAST_COST_DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_ORDER_QUANTITY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.LAST_ORDER_QUANTITYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_ORDER_QUANTITY' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.LAST_ORDER_QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_PURCHASE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.LAST_PURCHASE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_PURCHASE_DATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.LAST_PURCHASE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_PURCHASE_PRICE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.LAST_PURCHASE_PRICEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_PURCHASE_PRICE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.LAST_PURCHASE_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_SALE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.LAST_SALE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_SALE_DATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.LAST_SALE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_TRAN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.LAST_TRANColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_TRAN' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.LAST_TRANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_UPDATED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.LAST_UPDATEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_UPDATED' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.LAST_UPDATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LINK_LEVEL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.LINK_LEVELColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_LEVEL' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.LINK_LEVELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOCATION() As String
            Get
                If Me.IsLOCATIONNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.LOCATIONColumn),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.LOCATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NO_OF_TRAN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.NO_OF_TRANColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_OF_TRAN' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.NO_OF_TRANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NOMINAL_CODE() As String
            Get
                If Me.IsNOMINAL_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.NOMINAL_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.NOMINAL_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_COST_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_COST_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_COST_BF' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_COST_BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_COST_FUTURE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_COST_FUTUREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_COST_FUTURE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_COST_FUTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_COST_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_COST_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_COST_MTH1' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_COST_MTH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_COST_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_COST_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_COST_MTH10' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_COST_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_COST_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_COST_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_COST_MTH11' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_COST_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_COST_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_COST_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_COST_MTH12' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_COST_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_COST_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_COST_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_COST_MTH2' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_COST_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_COST_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_COST_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_COST_MTH3' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_COST_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_COST_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_COST_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_COST_MTH4' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_COST_MTH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_COST_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_COST_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_COST_MTH5' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_COST_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_COST_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_COST_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_COST_MTH6' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_COST_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_COST_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_COST_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_COST_MTH7' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_COST_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_COST_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_COST_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_COST_MTH8' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_COST_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_COST_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_COST_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_COST_MTH9' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_COST_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_QTY_SOLD_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_QTY_SOLD_BF' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_QTY_SOLD_FUTURE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_FUTUREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_QTY_SOLD_FUTURE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_FUTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_QTY_SOLD_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_QTY_SOLD_MTH1' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_QTY_SOLD_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_QTY_SOLD_MTH10' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_QTY_SOLD_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_QTY_SOLD_MTH11' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_QTY_SOLD_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_QTY_SOLD_MTH12' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_QTY_SOLD_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_QTY_SOLD_MTH2' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_QTY_SOLD_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_QTY_SOLD_MTH3' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_QTY_SOLD_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_QTY_SOLD_MTH4' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_QTY_SOLD_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_QTY_SOLD_MTH5' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_QTY_SOLD_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_QTY_SOLD_MTH6' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_QTY_SOLD_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_QTY_SOLD_MTH7' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_QTY_SOLD_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_QTY_SOLD_MTH8' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_QTY_SOLD_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_QTY_SOLD_MTH9' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_SALES_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_SALES_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_SALES_BF' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_SALES_BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_SALES_FUTURE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_SALES_FUTUREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_SALES_FUTURE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_SALES_FUTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_SALES_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_SALES_MTH1' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_SALES_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_SALES_MTH10' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_SALES_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_SALES_MTH11' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_SALES_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_SALES_MTH12' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_SALES_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_SALES_MTH2' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_SALES_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_SALES_MTH3' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_SALES_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_SALES_MTH4' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_SALES_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_SALES_MTH5' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_SALES_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_SALES_MTH6' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_SALES_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_SALES_MTH7' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_SALES_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_SALES_MTH8' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YR_SALES_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YR_SALES_MTH9' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PURCHASE_NOMINAL_CODE() As String
            Get
                If Me.IsPURCHASE_NOMINAL_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.PURCHASE_NOMINAL_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.PURCHASE_NOMINAL_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PURCHASE_REF() As String
            Get
                If Me.IsPURCHASE_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.PURCHASE_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.PURCHASE_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_ALLOCATED() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_ALLOCATEDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_ALLOCATED' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_ALLOCATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_IN_STOCK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_IN_STOCKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_IN_STOCK' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_IN_STOCKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_LAST_ORDER() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_LAST_ORDERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_LAST_ORDER' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_LAST_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_LAST_STOCK_TAKE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_LAST_STOCK_TAKEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_LAST_STOCK_TAKE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_LAST_STOCK_TAKEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_ON_ORDER() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_ON_ORDERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_ON_ORDER' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_ON_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_REORDER() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_REORDERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_REORDER' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_REORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_REORDER_LEVEL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_REORDER_LEVELColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_REORDER_LEVEL' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_REORDER_LEVELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_SOLD_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_SOLD_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_SOLD_BF' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_SOLD_BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_SOLD_FUTURE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_SOLD_FUTUREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_SOLD_FUTURE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_SOLD_FUTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_SOLD_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_SOLD_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_SOLD_MTH1' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_SOLD_MTH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_SOLD_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_SOLD_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_SOLD_MTH10' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_SOLD_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_SOLD_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_SOLD_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_SOLD_MTH11' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_SOLD_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_SOLD_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_SOLD_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_SOLD_MTH12' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_SOLD_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_SOLD_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_SOLD_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_SOLD_MTH2' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_SOLD_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_SOLD_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_SOLD_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_SOLD_MTH3' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_SOLD_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_SOLD_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_SOLD_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_SOLD_MTH4' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_SOLD_MTH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_SOLD_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_SOLD_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_SOLD_MTH5' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_SOLD_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_SOLD_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_SOLD_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_SOLD_MTH6' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_SOLD_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_SOLD_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_SOLD_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_SOLD_MTH7' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_SOLD_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_SOLD_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_SOLD_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_SOLD_MTH8' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_SOLD_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_SOLD_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.QTY_SOLD_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_SOLD_MTH9' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.QTY_SOLD_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_CREATE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.RECORD_CREATE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_CREATE_DATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.RECORD_CREATE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_DELETED() As Short
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.RECORD_DELETEDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_DELETED' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.RECORD_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_MODIFY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.RECORD_MODIFY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_MODIFY_DATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.RECORD_MODIFY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_BF' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_FUTURE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_FUTUREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_FUTURE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_FUTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_MTH1' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_MTH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_MTH10' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_MTH11' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_MTH12' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_MTH2' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_MTH3' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_MTH4' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_MTH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_MTH5' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_MTH6' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_MTH7' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_MTH8' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_MTH9' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_PRICE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.SALES_PRICEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_PRICE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.SALES_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STOCK_CAT() As Short
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.STOCK_CATColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STOCK_CAT' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.STOCK_CATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STOCK_CODE() As String
            Get
                Return CType(Me(Me.tableStockRecord.STOCK_CODEColumn),String)
            End Get
            Set
                Me(Me.tableStockRecord.STOCK_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STOCK_TAKE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.STOCK_TAKE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STOCK_TAKE_DATE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.STOCK_TAKE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUPPLIER_PART_NUMBER() As String
            Get
                If Me.IsSUPPLIER_PART_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.SUPPLIER_PART_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.SUPPLIER_PART_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TAX_CODE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.TAX_CODEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_CODE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.TAX_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UNIT_OF_SALE() As String
            Get
                If Me.IsUNIT_OF_SALENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.UNIT_OF_SALEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.UNIT_OF_SALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UNIT_WEIGHT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.UNIT_WEIGHTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNIT_WEIGHT' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.UNIT_WEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WEB_DESCRIPTION() As String
            Get
                If Me.IsWEB_DESCRIPTIONNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.WEB_DESCRIPTIONColumn),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.WEB_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WEB_IMAGE() As String
            Get
                If Me.IsWEB_IMAGENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.WEB_IMAGEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.WEB_IMAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WEB_LONGDESCRIPTION() As String
            Get
                If Me.IsWEB_LONGDESCRIPTIONNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableStockRecord.WEB_LONGDESCRIPTIONColumn),String)
                End If
            End Get
            Set
                Me(Me.tableStockRecord.WEB_LONGDESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WEB_PUBLISH() As Short
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.WEB_PUBLISHColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WEB_PUBLISH' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.WEB_PUBLISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WEB_SPECIAL_OFFER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.WEB_SPECIAL_OFFERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WEB_SPECIAL_OFFER' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.WEB_SPECIAL_OFFERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSEMBLY_LEVELNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.ASSEMBLY_LEVELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSEMBLY_LEVELNull()
            Me(Me.tableStockRecord.ASSEMBLY_LEVELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAVERAGE_COST_PRICENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.AVERAGE_COST_PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAVERAGE_COST_PRICENull()
            Me(Me.tableStockRecord.AVERAGE_COST_PRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_QTY_SOLD_BFNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_QTY_SOLD_BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_QTY_SOLD_BFNull()
            Me(Me.tableStockRecord.BUDGET_QTY_SOLD_BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_QTY_SOLD_FUTURENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_QTY_SOLD_FUTUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_QTY_SOLD_FUTURENull()
            Me(Me.tableStockRecord.BUDGET_QTY_SOLD_FUTUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_QTY_SOLD_MTH1Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_QTY_SOLD_MTH1Null()
            Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_QTY_SOLD_MTH10Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_QTY_SOLD_MTH10Null()
            Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_QTY_SOLD_MTH11Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_QTY_SOLD_MTH11Null()
            Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_QTY_SOLD_MTH12Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_QTY_SOLD_MTH12Null()
            Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_QTY_SOLD_MTH2Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_QTY_SOLD_MTH2Null()
            Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_QTY_SOLD_MTH3Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_QTY_SOLD_MTH3Null()
            Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_QTY_SOLD_MTH4Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_QTY_SOLD_MTH4Null()
            Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_QTY_SOLD_MTH5Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_QTY_SOLD_MTH5Null()
            Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_QTY_SOLD_MTH6Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_QTY_SOLD_MTH6Null()
            Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_QTY_SOLD_MTH7Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_QTY_SOLD_MTH7Null()
            Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_QTY_SOLD_MTH8Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_QTY_SOLD_MTH8Null()
            Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_QTY_SOLD_MTH9Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_QTY_SOLD_MTH9Null()
            Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_SALES_BFNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_SALES_BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_SALES_BFNull()
            Me(Me.tableStockRecord.BUDGET_SALES_BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_SALES_FUTURENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_SALES_FUTUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_SALES_FUTURENull()
            Me(Me.tableStockRecord.BUDGET_SALES_FUTUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_SALES_MTH1Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_SALES_MTH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_SALES_MTH1Null()
            Me(Me.tableStockRecord.BUDGET_SALES_MTH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_SALES_MTH10Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_SALES_MTH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_SALES_MTH10Null()
            Me(Me.tableStockRecord.BUDGET_SALES_MTH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_SALES_MTH11Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_SALES_MTH11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_SALES_MTH11Null()
            Me(Me.tableStockRecord.BUDGET_SALES_MTH11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_SALES_MTH12Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_SALES_MTH12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_SALES_MTH12Null()
            Me(Me.tableStockRecord.BUDGET_SALES_MTH12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_SALES_MTH2Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_SALES_MTH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_SALES_MTH2Null()
            Me(Me.tableStockRecord.BUDGET_SALES_MTH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_SALES_MTH3Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_SALES_MTH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_SALES_MTH3Null()
            Me(Me.tableStockRecord.BUDGET_SALES_MTH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_SALES_MTH4Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_SALES_MTH4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_SALES_MTH4Null()
            Me(Me.tableStockRecord.BUDGET_SALES_MTH4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_SALES_MTH5Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_SALES_MTH5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_SALES_MTH5Null()
            Me(Me.tableStockRecord.BUDGET_SALES_MTH5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_SALES_MTH6Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_SALES_MTH6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_SALES_MTH6Null()
            Me(Me.tableStockRecord.BUDGET_SALES_MTH6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_SALES_MTH7Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_SALES_MTH7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_SALES_MTH7Null()
            Me(Me.tableStockRecord.BUDGET_SALES_MTH7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_SALES_MTH8Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_SALES_MTH8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_SALES_MTH8Null()
            Me(Me.tableStockRecord.BUDGET_SALES_MTH8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUDGET_SALES_MTH9Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.BUDGET_SALES_MTH9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUDGET_SALES_MTH9Null()
            Me(Me.tableStockRecord.BUDGET_SALES_MTH9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMMODITY_CODENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMMODITY_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMMODITY_CODENull()
            Me(Me.tableStockRecord.COMMODITY_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_1Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_1Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_2Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_2Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_3Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_3Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_4Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_4Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_5Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_5Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_6Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_6Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_7Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_7Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_8Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_8Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_9Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_9Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_10Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_10Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_11Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_11Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_12Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_12Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_13Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_13Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_14Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_14Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_15Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_15Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_16Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_16Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_17Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_17Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_18Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_18Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_19Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_19Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_20Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_20Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_21Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_21Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_22Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_22Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_23Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_23Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_24Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_24Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_25Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_25Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_26Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_26Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_27Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_27Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_28Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_28Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_29Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_29Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_30Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_30Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_31Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_31Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_31Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_32Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_32Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_32Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_32Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_33Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_33Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_33Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_33Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_34Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_34Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_35Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_35Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_35Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_35Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_36Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_36Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_36Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_36Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_37Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_37Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_37Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_37Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_38Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_38Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_38Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_38Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_39Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_39Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_39Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_39Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_40Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_40Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_41Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_41Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_41Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_41Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_42Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_42Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_43Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_43Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_43Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_43Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_44Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_44Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_44Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_44Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_45Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_45Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_45Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_45Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_46Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_46Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_46Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_46Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_47Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_47Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_47Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_47Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_48Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_48Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_48Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_48Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_49Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_49Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_49Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_49Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_CODE_50Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_CODE_50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_CODE_50Null()
            Me(Me.tableStockRecord.COMPONENT_CODE_50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_1Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_1Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_2Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_2Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_3Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_3Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_4Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_4Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_5Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_5Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_6Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_6Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_7Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_7Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_8Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_8Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_9Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_9Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_10Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_10Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_11Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_11Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_12Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_12Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_13Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_13Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_14Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_14Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_15Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_15Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_16Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_16Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_17Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_17Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_18Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_18Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_19Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_19Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_20Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_20Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_21Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_21Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_22Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_22Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_23Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_23Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_24Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_24Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_25Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_25Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_26Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_26Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_27Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_27Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_28Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_28Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_29Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_29Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_30Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_30Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_31Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_31Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_31Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_32Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_32Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_32Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_32Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_33Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_33Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_33Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_33Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_34Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_34Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_35Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_35Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_35Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_35Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_36Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_36Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_36Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_36Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_37Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_37Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_37Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_37Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_38Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_38Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_38Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_38Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_39Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_39Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_39Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_39Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_40Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_40Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_41Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_41Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_41Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_41Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_42Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_42Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_43Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_43Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_43Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_43Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_44Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_44Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_44Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_44Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_45Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_45Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_45Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_45Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_46Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_46Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_46Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_46Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_47Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_47Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_47Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_47Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_48Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_48Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_48Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_48Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_49Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_49Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_49Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_49Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPONENT_QTY_50Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COMPONENT_QTY_50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPONENT_QTY_50Null()
            Me(Me.tableStockRecord.COMPONENT_QTY_50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_BFNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COST_BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_BFNull()
            Me(Me.tableStockRecord.COST_BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_FUTURENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COST_FUTUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_FUTURENull()
            Me(Me.tableStockRecord.COST_FUTUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_MTH1Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COST_MTH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_MTH1Null()
            Me(Me.tableStockRecord.COST_MTH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_MTH10Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COST_MTH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_MTH10Null()
            Me(Me.tableStockRecord.COST_MTH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_MTH11Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COST_MTH11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_MTH11Null()
            Me(Me.tableStockRecord.COST_MTH11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_MTH12Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COST_MTH12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_MTH12Null()
            Me(Me.tableStockRecord.COST_MTH12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_MTH2Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COST_MTH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_MTH2Null()
            Me(Me.tableStockRecord.COST_MTH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_MTH3Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COST_MTH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_MTH3Null()
            Me(Me.tableStockRecord.COST_MTH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_MTH4Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COST_MTH4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_MTH4Null()
            Me(Me.tableStockRecord.COST_MTH4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_MTH5Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COST_MTH5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_MTH5Null()
            Me(Me.tableStockRecord.COST_MTH5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_MTH6Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COST_MTH6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_MTH6Null()
            Me(Me.tableStockRecord.COST_MTH6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_MTH7Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COST_MTH7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_MTH7Null()
            Me(Me.tableStockRecord.COST_MTH7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_MTH8Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COST_MTH8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_MTH8Null()
            Me(Me.tableStockRecord.COST_MTH8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_MTH9Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.COST_MTH9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_MTH9Null()
            Me(Me.tableStockRecord.COST_MTH9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCUSTOM_1Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.CUSTOM_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCUSTOM_1Null()
            Me(Me.tableStockRecord.CUSTOM_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCUSTOM_2Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.CUSTOM_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCUSTOM_2Null()
            Me(Me.tableStockRecord.CUSTOM_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCUSTOM_3Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.CUSTOM_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCUSTOM_3Null()
            Me(Me.tableStockRecord.CUSTOM_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDELETED_FLAGNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DELETED_FLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDELETED_FLAGNull()
            Me(Me.tableStockRecord.DELETED_FLAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEPT_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DEPT_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEPT_NUMBERNull()
            Me(Me.tableStockRecord.DEPT_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESCRIPTIONNull()
            Me(Me.tableStockRecord.DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_10_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_10_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_10_QTYNull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_10_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_10_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_10_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_10_RATENull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_10_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_1_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_1_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_1_QTYNull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_1_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_1_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_1_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_1_RATENull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_1_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_2_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_2_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_2_QTYNull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_2_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_2_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_2_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_2_RATENull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_2_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_3_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_3_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_3_QTYNull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_3_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_3_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_3_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_3_RATENull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_3_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_4_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_4_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_4_QTYNull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_4_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_4_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_4_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_4_RATENull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_4_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_5_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_5_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_5_QTYNull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_5_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_5_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_5_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_5_RATENull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_5_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_6_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_6_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_6_QTYNull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_6_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_6_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_6_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_6_RATENull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_6_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_7_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_7_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_7_QTYNull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_7_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_7_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_7_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_7_RATENull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_7_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_8_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_8_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_8_QTYNull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_8_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_8_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_8_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_8_RATENull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_8_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_9_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_9_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_9_QTYNull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_9_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_A_LEVEL_9_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_A_LEVEL_9_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_A_LEVEL_9_RATENull()
            Me(Me.tableStockRecord.DISC_A_LEVEL_9_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_10_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_10_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_10_QTYNull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_10_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_10_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_10_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_10_RATENull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_10_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_1_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_1_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_1_QTYNull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_1_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_1_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_1_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_1_RATENull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_1_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_2_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_2_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_2_QTYNull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_2_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_2_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_2_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_2_RATENull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_2_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_3_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_3_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_3_QTYNull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_3_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_3_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_3_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_3_RATENull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_3_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_4_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_4_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_4_QTYNull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_4_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_4_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_4_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_4_RATENull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_4_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_5_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_5_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_5_QTYNull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_5_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_5_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_5_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_5_RATENull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_5_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_6_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_6_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_6_QTYNull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_6_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_6_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_6_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_6_RATENull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_6_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_7_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_7_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_7_QTYNull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_7_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_7_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_7_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_7_RATENull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_7_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_8_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_8_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_8_QTYNull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_8_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_8_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_8_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_8_RATENull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_8_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_9_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_9_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_9_QTYNull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_9_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_B_LEVEL_9_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_B_LEVEL_9_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_B_LEVEL_9_RATENull()
            Me(Me.tableStockRecord.DISC_B_LEVEL_9_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_10_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_10_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_10_QTYNull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_10_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_10_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_10_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_10_RATENull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_10_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_1_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_1_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_1_QTYNull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_1_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_1_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_1_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_1_RATENull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_1_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_2_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_2_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_2_QTYNull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_2_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_2_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_2_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_2_RATENull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_2_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_3_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_3_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_3_QTYNull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_3_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_3_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_3_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_3_RATENull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_3_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_4_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_4_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_4_QTYNull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_4_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_4_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_4_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_4_RATENull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_4_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_5_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_5_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_5_QTYNull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_5_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_5_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_5_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_5_RATENull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_5_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_6_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_6_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_6_QTYNull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_6_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_6_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_6_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_6_RATENull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_6_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_7_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_7_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_7_QTYNull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_7_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_7_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_7_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_7_RATENull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_7_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_8_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_8_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_8_QTYNull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_8_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_8_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_8_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_8_RATENull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_8_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_9_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_9_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_9_QTYNull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_9_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_C_LEVEL_9_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_C_LEVEL_9_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_C_LEVEL_9_RATENull()
            Me(Me.tableStockRecord.DISC_C_LEVEL_9_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_10_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_10_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_10_QTYNull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_10_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_10_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_10_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_10_RATENull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_10_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_1_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_1_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_1_QTYNull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_1_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_1_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_1_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_1_RATENull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_1_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_2_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_2_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_2_QTYNull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_2_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_2_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_2_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_2_RATENull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_2_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_3_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_3_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_3_QTYNull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_3_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_3_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_3_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_3_RATENull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_3_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_4_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_4_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_4_QTYNull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_4_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_4_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_4_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_4_RATENull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_4_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_5_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_5_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_5_QTYNull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_5_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_5_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_5_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_5_RATENull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_5_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_6_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_6_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_6_QTYNull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_6_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_6_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_6_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_6_RATENull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_6_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_7_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_7_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_7_QTYNull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_7_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_7_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_7_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_7_RATENull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_7_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_8_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_8_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_8_QTYNull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_8_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_8_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_8_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_8_RATENull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_8_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_9_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_9_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_9_QTYNull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_9_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_D_LEVEL_9_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_D_LEVEL_9_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_D_LEVEL_9_RATENull()
            Me(Me.tableStockRecord.DISC_D_LEVEL_9_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_10_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_10_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_10_QTYNull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_10_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_10_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_10_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_10_RATENull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_10_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_1_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_1_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_1_QTYNull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_1_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_1_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_1_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_1_RATENull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_1_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_2_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_2_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_2_QTYNull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_2_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_2_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_2_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_2_RATENull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_2_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_3_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_3_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_3_QTYNull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_3_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_3_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_3_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_3_RATENull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_3_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_4_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_4_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_4_QTYNull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_4_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_4_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_4_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_4_RATENull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_4_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_5_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_5_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_5_QTYNull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_5_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_5_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_5_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_5_RATENull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_5_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_6_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_6_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_6_QTYNull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_6_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_6_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_6_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_6_RATENull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_6_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_7_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_7_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_7_QTYNull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_7_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_7_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_7_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_7_RATENull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_7_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_8_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_8_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_8_QTYNull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_8_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_8_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_8_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_8_RATENull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_8_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_9_QTYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_9_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_9_QTYNull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_9_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISC_E_LEVEL_9_RATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.DISC_E_LEVEL_9_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISC_E_LEVEL_9_RATENull()
            Me(Me.tableStockRecord.DISC_E_LEVEL_9_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEXTERNAL_USAGENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.EXTERNAL_USAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEXTERNAL_USAGENull()
            Me(Me.tableStockRecord.EXTERNAL_USAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIRST_TRANNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.FIRST_TRANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIRST_TRANNull()
            Me(Me.tableStockRecord.FIRST_TRANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIGNORE_STK_LVL_FLAGNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.IGNORE_STK_LVL_FLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIGNORE_STK_LVL_FLAGNull()
            Me(Me.tableStockRecord.IGNORE_STK_LVL_FLAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINTRASTAT_COMMODITY_CODENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.INTRASTAT_COMMODITY_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINTRASTAT_COMMODITY_CODENull()
            Me(Me.tableStockRecord.INTRASTAT_COMMODITY_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsITEM_TYPENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.ITEM_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetITEM_TYPENull()
            Me(Me.tableStockRecord.ITEM_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_COST_DISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.LAST_COST_DISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_COST_DISCOUNTNull()
            Me(Me.tableStockRecord.LAST_COST_DISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_ORDER_QUANTITYNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.LAST_ORDER_QUANTITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_ORDER_QUANTITYNull()
            Me(Me.tableStockRecord.LAST_ORDER_QUANTITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_PURCHASE_DATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.LAST_PURCHASE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_PURCHASE_DATENull()
            Me(Me.tableStockRecord.LAST_PURCHASE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_PURCHASE_PRICENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.LAST_PURCHASE_PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_PURCHASE_PRICENull()
            Me(Me.tableStockRecord.LAST_PURCHASE_PRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_SALE_DATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.LAST_SALE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_SALE_DATENull()
            Me(Me.tableStockRecord.LAST_SALE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_TRANNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.LAST_TRANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_TRANNull()
            Me(Me.tableStockRecord.LAST_TRANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_UPDATEDNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.LAST_UPDATEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_UPDATEDNull()
            Me(Me.tableStockRecord.LAST_UPDATEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLINK_LEVELNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.LINK_LEVELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLINK_LEVELNull()
            Me(Me.tableStockRecord.LINK_LEVELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLOCATIONNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.LOCATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOCATIONNull()
            Me(Me.tableStockRecord.LOCATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNO_OF_TRANNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.NO_OF_TRANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNO_OF_TRANNull()
            Me(Me.tableStockRecord.NO_OF_TRANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNOMINAL_CODENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.NOMINAL_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNOMINAL_CODENull()
            Me(Me.tableStockRecord.NOMINAL_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_COST_BFNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_COST_BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_COST_BFNull()
            Me(Me.tableStockRecord.PRIOR_YR_COST_BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_COST_FUTURENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_COST_FUTUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_COST_FUTURENull()
            Me(Me.tableStockRecord.PRIOR_YR_COST_FUTUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_COST_MTH1Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_COST_MTH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_COST_MTH1Null()
            Me(Me.tableStockRecord.PRIOR_YR_COST_MTH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_COST_MTH10Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_COST_MTH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_COST_MTH10Null()
            Me(Me.tableStockRecord.PRIOR_YR_COST_MTH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_COST_MTH11Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_COST_MTH11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_COST_MTH11Null()
            Me(Me.tableStockRecord.PRIOR_YR_COST_MTH11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_COST_MTH12Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_COST_MTH12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_COST_MTH12Null()
            Me(Me.tableStockRecord.PRIOR_YR_COST_MTH12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_COST_MTH2Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_COST_MTH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_COST_MTH2Null()
            Me(Me.tableStockRecord.PRIOR_YR_COST_MTH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_COST_MTH3Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_COST_MTH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_COST_MTH3Null()
            Me(Me.tableStockRecord.PRIOR_YR_COST_MTH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_COST_MTH4Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_COST_MTH4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_COST_MTH4Null()
            Me(Me.tableStockRecord.PRIOR_YR_COST_MTH4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_COST_MTH5Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_COST_MTH5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_ON_ORDERNull()
            Me(Me.tableStockRecord.QTY_ON_ORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_REORDERNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_REORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_REORDERNull()
            Me(Me.tableStockRecord.QTY_REORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_REORDER_LEVELNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_REORDER_LEVELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_REORDER_LEVELNull()
            Me(Me.tableStockRecord.QTY_REORDER_LEVELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_SOLD_BFNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_SOLD_BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_SOLD_BFNull()
            Me(Me.tableStockRecord.QTY_SOLD_BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_SOLD_FUTURENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_SOLD_FUTUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_SOLD_FUTURENull()
            Me(Me.tableStockRecord.QTY_SOLD_FUTUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_SOLD_MTH1Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_SOLD_MTH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_SOLD_MTH1Null()
            Me(Me.tableStockRecord.QTY_SOLD_MTH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_SOLD_MTH10Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_SOLD_MTH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_SOLD_MTH10Null()
            Me(Me.tableStockRecord.QTY_SOLD_MTH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_SOLD_MTH11Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_SOLD_MTH11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_SOLD_MTH11Null()
            Me(Me.tableStockRecord.QTY_SOLD_MTH11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_SOLD_MTH12Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_SOLD_MTH12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_SOLD_MTH12Null()
            Me(Me.tableStockRecord.QTY_SOLD_MTH12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_SOLD_MTH2Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_SOLD_MTH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_SOLD_MTH2Null()
            Me(Me.tableStockRecord.QTY_SOLD_MTH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_SOLD_MTH3Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_SOLD_MTH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_SOLD_MTH3Null()
            Me(Me.tableStockRecord.QTY_SOLD_MTH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_SOLD_MTH4Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_SOLD_MTH4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_SOLD_MTH4Null()
            Me(Me.tableStockRecord.QTY_SOLD_MTH4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_SOLD_MTH5Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_SOLD_MTH5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_SOLD_MTH5Null()
            Me(Me.tableStockRecord.QTY_SOLD_MTH5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_SOLD_MTH6Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_SOLD_MTH6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_SOLD_MTH6Null()
            Me(Me.tableStockRecord.QTY_SOLD_MTH6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_SOLD_MTH7Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_SOLD_MTH7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_SOLD_MTH7Null()
            Me(Me.tableStockRecord.QTY_SOLD_MTH7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_SOLD_MTH8Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_SOLD_MTH8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_SOLD_MTH8Null()
            Me(Me.tableStockRecord.QTY_SOLD_MTH8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_SOLD_MTH9Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.QTY_SOLD_MTH9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_SOLD_MTH9Null()
            Me(Me.tableStockRecord.QTY_SOLD_MTH9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECORD_CREATE_DATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.RECORD_CREATE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECORD_CREATE_DATENull()
            Me(Me.tableStockRecord.RECORD_CREATE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECORD_DELETEDNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.RECORD_DELETEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECORD_DELETEDNull()
            Me(Me.tableStockRecord.RECORD_DELETEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECORD_MODIFY_DATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.RECORD_MODIFY_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECORD_MODIFY_DATENull()
            Me(Me.tableStockRecord.RECORD_MODIFY_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_BFNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_BFNull()
            Me(Me.tableStockRecord.SALES_BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_FUTURENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_FUTUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_FUTURENull()
            Me(Me.tableStockRecord.SALES_FUTUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_MTH1Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_MTH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_MTH1Null()
            Me(Me.tableStockRecord.SALES_MTH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_MTH10Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_MTH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_MTH10Null()
            Me(Me.tableStockRecord.SALES_MTH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_MTH11Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_MTH11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_MTH11Null()
            Me(Me.tableStockRecord.SALES_MTH11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_MTH12Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_MTH12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_MTH12Null()
            Me(Me.tableStockRecord.SALES_MTH12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_MTH2Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_MTH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_MTH2Null()
            Me(Me.tableStockRecord.SALES_MTH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_MTH3Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_MTH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_MTH3Null()
            Me(Me.tableStockRecord.SALES_MTH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_MTH4Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_MTH4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_MTH4Null()
            Me(Me.tableStockRecord.SALES_MTH4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_MTH5Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_MTH5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_MTH5Null()
            Me(Me.tableStockRecord.SALES_MTH5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_MTH6Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_MTH6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_MTH6Null()
            Me(Me.tableStockRecord.SALES_MTH6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_MTH7Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_MTH7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_MTH7Null()
            Me(Me.tableStockRecord.SALES_MTH7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_MTH8Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_MTH8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_MTH8Null()
            Me(Me.tableStockRecord.SALES_MTH8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_MTH9Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_MTH9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_MTH9Null()
            Me(Me.tableStockRecord.SALES_MTH9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_PRICENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SALES_PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_PRICENull()
            Me(Me.tableStockRecord.SALES_PRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTOCK_CATNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.STOCK_CATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTOCK_CATNull()
            Me(Me.tableStockRecord.STOCK_CATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTOCK_TAKE_DATENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.STOCK_TAKE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTOCK_TAKE_DATENull()
            Me(Me.tableStockRecord.STOCK_TAKE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUPPLIER_PART_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.SUPPLIER_PART_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUPPLIER_PART_NUMBERNull()
            Me(Me.tableStockRecord.SUPPLIER_PART_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTAX_CODENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.TAX_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTAX_CODENull()
            Me(Me.tableStockRecord.TAX_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUNIT_OF_SALENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.UNIT_OF_SALEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUNIT_OF_SALENull()
            Me(Me.tableStockRecord.UNIT_OF_SALEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUNIT_WEIGHTNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.UNIT_WEIGHTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUNIT_WEIGHTNull()
            Me(Me.tableStockRecord.UNIT_WEIGHTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWEB_DESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.WEB_DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWEB_DESCRIPTIONNull()
            Me(Me.tableStockRecord.WEB_DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWEB_IMAGENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.WEB_IMAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWEB_IMAGENull()
            Me(Me.tableStockRecord.WEB_IMAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWEB_LONGDESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.WEB_LONGDESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWEB_LONGDESCRIPTIONNull()
            Me(Me.tableStockRecord.WEB_LONGDESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWEB_PUBLISHNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.WEB_PUBLISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWEB_PUBLISHNull()
            Me(Me.tableStockRecord.WEB_PUBLISHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWEB_SPECIAL_OFFERNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.WEB_SPECIAL_OFFERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWEB_SPECIAL_OFFERNull()
            Me(Me.tableStockRecord.WEB_SPECIAL_OFFERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
