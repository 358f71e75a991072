Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalesRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH5' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH6' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH7' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH8' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH9' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH10' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH11' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH12' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_LIST_REF() As String
            Get
                If Me.IsPRICE_LIST_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.PRICE_LIST_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.PRICE_LIST_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YEAR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PRIOR_YEARColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YEAR' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PRIOR_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIORITY_SUPPLIER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PRIORITY_SUPPLIERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIORITY_SUPPLIER' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PRIORITY_SUPPLIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_CREATE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.RECORD_CREATE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_CREATE_DATE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.RECORD_CREATE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_DELETED() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.RECORD_DELETEDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_DELETED' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.RECORD_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_MODIFY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.RECORD_MODIFY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_MODIFY_DATE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.RECORD_MODIFY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_REP() As String
            Get
                If Me.IsSALES_REPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.SALES_REPColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.SALES_REPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEND_INVOICES_ELECTRONICALLY() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.SEND_INVOICES_ELECTRONICALLYColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEND_INVOICES_ELECTRONICALLY' in table 'SalesRecord' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.SEND_INVOICES_ELECTRONICALLYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEND_LETTERS_ELECTRONICALLY() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.SEND_LETTERS_ELECTRONICALLYColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEND_LETTERS_ELECTRONICALLY' in table 'SalesRecord' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.SEND_LETTERS_ELECTRONICALLYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLEMENT_DISC_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.SETTLEMENT_DISC_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLEMENT_DISC_RATE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.SETTLEMENT_DISC_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLEMENT_DUE_DAYS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.SETTLEMENT_DUE_DAYSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLEMENT_DUE_DAYS' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.SETTLEMENT_DUE_DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TELEPHONE() As String
            Get
                If Me.IsTELEPHONENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.TELEPHONEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.TELEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TELEPHONE_2() As String
            Get
                If Me.IsTELEPHONE_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.TELEPHONE_2Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.TELEPHONE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TERMS() As String
            Get
                If Me.IsTERMSNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.TERMSColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.TERMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TERMS_AGREED_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.TERMS_AGREED_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TERMS_AGREED_FLAG' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.TERMS_AGREED_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRADE_CONTACT() As String
            Get
                If Me.IsTRADE_CONTACTNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.TRADE_CONTACTColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.TRADE_CONTACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TURNOVER_MTD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.TURNOVER_MTDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TURNOVER_MTD' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.TURNOVER_MTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TURNOVER_YTD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.TURNOVER_YTDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TURNOVER_YTD' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.TURNOVER_YTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VAT_REG_NUMBER() As String
            Get
                If Me.IsVAT_REG_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.VAT_REG_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.VAT_REG_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WWW() As String
            Get
                If Me.IsWWWNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.WWWColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.WWWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_MANAGERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_MANAGERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_MANAGERNull()
            Me(Me.tableSalesRecord.ACCOUNT_MANAGERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_ON_HOLDNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_ON_HOLDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_ON_HOLDNull()
            Me(Me.tableSalesRecord.ACCOUNT_ON_HOLDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_OPENEDNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_OPENEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_OPENEDNull()
            Me(Me.tableSalesRecord.ACCOUNT_OPENEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_STATUSNull()
            Me(Me.tableSalesRecord.ACCOUNT_STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_TYPENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_TYPENull()
            Me(Me.tableSalesRecord.ACCOUNT_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_TYPE_CUSTOMERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_TYPE_CUSTOMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_TYPE_CUSTOMERNull()
            Me(Me.tableSalesRecord.ACCOUNT_TYPE_CUSTOMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_TYPE_DONORNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_TYPE_DONORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_TYPE_DONORNull()
            Me(Me.tableSalesRecord.ACCOUNT_TYPE_DONORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_TYPE_MEMBERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_TYPE_MEMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_TYPE_MEMBERNull()
            Me(Me.tableSalesRecord.ACCOUNT_TYPE_MEMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_1Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ADDRESS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_1Null()
            Me(Me.tableSalesRecord.ADDRESS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_2Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ADDRESS_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_2Null()
            Me(Me.tableSalesRecord.ADDRESS_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_3Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ADDRESS_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_3Null()
            Me(Me.tableSalesRecord.ADDRESS_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_4Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ADDRESS_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_4Null()
            Me(Me.tableSalesRecord.ADDRESS_4Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
