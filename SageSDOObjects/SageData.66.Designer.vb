Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvoiceRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLOBAL_TAX_CODE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.GLOBAL_TAX_CODEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLOBAL_TAX_CODE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.GLOBAL_TAX_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.INVOICE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_DATE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.INVOICE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_NUMBER() As Integer
            Get
                Return CType(Me(Me.tableInvoiceRecord.INVOICE_NUMBERColumn),Integer)
            End Get
            Set
                Me(Me.tableInvoiceRecord.INVOICE_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_TYPE_CODE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.INVOICE_TYPE_CODEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_TYPE_CODE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.INVOICE_TYPE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEMS_NET() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.ITEMS_NETColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEMS_NET' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.ITEMS_NETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEMS_TAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.ITEMS_TAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEMS_TAX' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.ITEMS_TAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_NETVALUE_DISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.LAST_NETVALUE_DISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_NETVALUE_DISCOUNT' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.LAST_NETVALUE_DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_UPDATED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.LAST_UPDATEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_UPDATED' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.LAST_UPDATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAME() As String
            Get
                If Me.IsNAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NETVALUE_DESCRIPTION() As String
            Get
                If Me.IsNETVALUE_DESCRIPTIONNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.NETVALUE_DESCRIPTIONColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.NETVALUE_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NETVALUE_DISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.NETVALUE_DISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETVALUE_DISCOUNT' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.NETVALUE_DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NETVALUE_DISCOUNT_PERCENT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.NETVALUE_DISCOUNT_PERCENTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETVALUE_DISCOUNT_PERCENT' in table 'InvoiceRecord' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.NETVALUE_DISCOUNT_PERCENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NOTES_1() As String
            Get
                If Me.IsNOTES_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.NOTES_1Column),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.NOTES_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NOTES_2() As String
            Get
                If Me.IsNOTES_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.NOTES_2Column),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.NOTES_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NOTES_3() As String
            Get
                If Me.IsNOTES_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.NOTES_3Column),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.NOTES_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ORDER_NUMBER() As String
            Get
                If Me.IsORDER_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.ORDER_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.ORDER_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_REF() As String
            Get
                If Me.IsPAYMENT_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.PAYMENT_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.PAYMENT_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_TAX_CODE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.PAYMENT_TAX_CODEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_TAX_CODE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.PAYMENT_TAX_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.PAYMENT_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_TYPE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.PAYMENT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSTED_CODE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.POSTED_CODEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSTED_CODE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.POSTED_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRACTICE_SOLUTIONS_REFN() As String
            Get
                If Me.IsPRACTICE_SOLUTIONS_REFNNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.PRACTICE_SOLUTIONS_REFNColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.PRACTICE_SOLUTIONS_REFNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRINTED_CODE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.PRINTED_CODEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRINTED_CODE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.PRINTED_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QUOTE_EXPIRY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.QUOTE_EXPIRYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUOTE_EXPIRY' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.QUOTE_EXPIRYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QUOTE_STATUS() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.QUOTE_STATUSColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUOTE_STATUS' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.QUOTE_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_CREATE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.RECORD_CREATE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_CREATE_DATE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.RECORD_CREATE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_DELETED() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.RECORD_DELETEDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_DELETED' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.RECORD_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_MODIFY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.RECORD_MODIFY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_MODIFY_DATE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.RECORD_MODIFY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECURRING_REFERENCE() As String
            Get
                If Me.IsRECURRING_REFERENCENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.RECURRING_REFERENCEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.RECURRING_REFERENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEND_VIA_EMAIL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.SEND_VIA_EMAILColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEND_VIA_EMAIL' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.SEND_VIA_EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLEMENT_DISC_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.SETTLEMENT_DISC_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLEMENT_DISC_RATE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.SETTLEMENT_DISC_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLEMENT_DUE_DAYS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.SETTLEMENT_DUE_DAYSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLEMENT_DUE_DAYS' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.SETTLEMENT_DUE_DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STATUS() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.STATUSColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATUS' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TAKEN_BY() As String
            Get
                If Me.IsTAKEN_BYNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.TAKEN_BYColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.TAKEN_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTAL_BYTES() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.TOTAL_BYTESColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_BYTES' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.TOTAL_BYTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UNALLOCATED_NETVALUE_DISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.UNALLOCATED_NETVALUE_DISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNALLOCATED_NETVALUE_DISCOUNT' in table 'InvoiceRecord' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.UNALLOCATED_NETVALUE_DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesRecordRow() As SalesRecordRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SalesRecord_InvoiceRecord")),SalesRecordRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SalesRecord_InvoiceRecord"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_REFNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRecord.ACCOUNT_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_REFNull()
            Me(Me.tableInvoiceRecord.ACCOUNT_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_1Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceRecord.ADDRESS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_1Null()
            Me(Me.tableInvoiceRecord.ADDRESS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_2Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceRecord.ADDRESS_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_2Null()
            Me(Me.tableInvoiceRecord.ADDRESS_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_3Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceRecord.ADDRESS_3Column)
        End Function
        
    End Class
    
End Class
