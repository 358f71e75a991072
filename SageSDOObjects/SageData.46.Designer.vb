Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StockRecordRow
        Inherits Global.System.Data.DataRow
        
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
        
    End Class
    
End Class
