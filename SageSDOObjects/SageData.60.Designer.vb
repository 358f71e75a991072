Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PurchaseRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NEXT_CREDIT_REV() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.NEXT_CREDIT_REVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEXT_CREDIT_REV' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.NEXT_CREDIT_REVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NO_OF_HEADER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.NO_OF_HEADERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_OF_HEADER' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.NO_OF_HEADERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OVERRIDE_PRODUCT_NOMINAL() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.OVERRIDE_PRODUCT_NOMINALColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OVERRIDE_PRODUCT_NOMINAL' in table 'PurchaseRecord' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.OVERRIDE_PRODUCT_NOMINALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OVERRIDE_PRODUCT_TAX() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.OVERRIDE_PRODUCT_TAXColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OVERRIDE_PRODUCT_TAX' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.OVERRIDE_PRODUCT_TAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_BF' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_CF() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_CFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_CF' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_CFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_DUE_DAYS() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_DUE_DAYSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_DUE_DAYS' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_DUE_DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH1' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH10' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH11' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH12' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH2' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH3' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH4' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH5' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH6' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH7' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH8' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH9' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_LIST_REF() As String
            Get
                If Me.IsPRICE_LIST_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.PRICE_LIST_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.PRICE_LIST_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YEAR() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PRIOR_YEARColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YEAR' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PRIOR_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIORITY_SUPPLIER() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PRIORITY_SUPPLIERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIORITY_SUPPLIER' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PRIORITY_SUPPLIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_CREATE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.RECORD_CREATE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_CREATE_DATE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.RECORD_CREATE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_DELETED() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.RECORD_DELETEDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_DELETED' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.RECORD_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_MODIFY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.RECORD_MODIFY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_MODIFY_DATE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.RECORD_MODIFY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_REP() As String
            Get
                If Me.IsSALES_REPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.SALES_REPColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.SALES_REPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEND_INVOICES_ELECTRONICALLY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.SEND_INVOICES_ELECTRONICALLYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEND_INVOICES_ELECTRONICALLY' in table 'PurchaseRecord' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.SEND_INVOICES_ELECTRONICALLYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEND_LETTERS_ELECTRONICALLY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.SEND_LETTERS_ELECTRONICALLYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEND_LETTERS_ELECTRONICALLY' in table 'PurchaseRecord' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.SEND_LETTERS_ELECTRONICALLYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLEMENT_DISC_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.SETTLEMENT_DISC_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLEMENT_DISC_RATE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.SETTLEMENT_DISC_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLEMENT_DUE_DAYS() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.SETTLEMENT_DUE_DAYSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLEMENT_DUE_DAYS' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.SETTLEMENT_DUE_DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TELEPHONE() As String
            Get
                If Me.IsTELEPHONENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.TELEPHONEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.TELEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TELEPHONE_2() As String
            Get
                If Me.IsTELEPHONE_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.TELEPHONE_2Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.TELEPHONE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TERMS() As String
            Get
                If Me.IsTERMSNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.TERMSColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.TERMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TERMS_AGREED_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.TERMS_AGREED_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TERMS_AGREED_FLAG' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.TERMS_AGREED_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRADE_CONTACT() As String
            Get
                If Me.IsTRADE_CONTACTNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.TRADE_CONTACTColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.TRADE_CONTACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TURNOVER_MTD() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.TURNOVER_MTDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TURNOVER_MTD' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.TURNOVER_MTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TURNOVER_YTD() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.TURNOVER_YTDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TURNOVER_YTD' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.TURNOVER_YTDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
