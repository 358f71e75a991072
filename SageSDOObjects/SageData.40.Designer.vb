Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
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
        
    End Class
    
End Class
