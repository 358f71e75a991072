Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvoiceRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of InvoiceRecordRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLOBAL_TAX_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLOBAL_TAX_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_TYPE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_TYPE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITEMS_NETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEMS_NET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITEMS_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEMS_TAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAST_NETVALUE_DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_NETVALUE_DISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAST_UPDATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_UPDATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NETVALUE_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNETVALUE_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NETVALUE_DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNETVALUE_DISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NETVALUE_DISCOUNT_PERCENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNETVALUE_DISCOUNT_PERCENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NOTES_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTES_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NOTES_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTES_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NOTES_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTES_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ORDER_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDER_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_TAX_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_TAX_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property POSTED_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSTED_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRACTICE_SOLUTIONS_REFNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRACTICE_SOLUTIONS_REFN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRINTED_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRINTED_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QUOTE_EXPIRYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUOTE_EXPIRY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QUOTE_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUOTE_STATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RECORD_CREATE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECORD_CREATE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RECORD_DELETEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECORD_DELETED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RECORD_MODIFY_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECORD_MODIFY_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RECURRING_REFERENCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECURRING_REFERENCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEND_VIA_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEND_VIA_EMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SETTLEMENT_DISC_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSETTLEMENT_DISC_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SETTLEMENT_DUE_DAYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSETTLEMENT_DUE_DAYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TAKEN_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAKEN_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTAL_BYTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_BYTES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNALLOCATED_NETVALUE_DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNALLOCATED_NETVALUE_DISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As InvoiceRecordRow
            Get
                Return CType(Me.Rows(index),InvoiceRecordRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddInvoiceRecordRow(ByVal row As InvoiceRecordRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddInvoiceRecordRow( _
                    ByVal parentSalesRecordRowByFK_SalesRecord_InvoiceRecord As SalesRecordRow,  _
                    ByVal ADDRESS_1 As String,  _
                    ByVal ADDRESS_2 As String,  _
                    ByVal ADDRESS_3 As String,  _
                    ByVal ADDRESS_4 As String,  _
                    ByVal ADDRESS_5 As String,  _
                    ByVal AMOUNT_PREPAID As Double,  _
                    ByVal BANK_CODE As String,  _
                    ByVal BASE_AMOUNT_PAID As Double,  _
                    ByVal BASE_CARR_NET As Double,  _
                    ByVal BASE_CARR_TAX As Double,  _
                    ByVal BASE_NETVALUE_DISCOUNT As Double,  _
                    ByVal BASE_SETT_DISC_RATE As Double,  _
                    ByVal BASE_TOT_NET As Double,  _
                    ByVal BASE_TOT_TAX As Double,  _
                    ByVal CARR_DEPT_NUMBER As Short,  _
                    ByVal CARR_NET As Double,  _
                    ByVal CARR_NOM_CODE As String,  _
                    ByVal CARR_TAX As Double,  _
                    ByVal CARR_TAX_CODE As Short,  _
                    ByVal CONSIGNMENT_REF As String,  _
                    ByVal CONTACT_NAME As String,  _
                    ByVal COURIER As Short,  _
                    ByVal CURRENCY As Byte,  _
                    ByVal CURRENCY_USED As Byte,  _
                    ByVal CUST_DISC_RATE As Double,  _
                    ByVal CUST_ORDER_NUMBER As String,  _
                    ByVal CUST_TEL_NUMBER As String,  _
                    ByVal DEF_TAX_CODE As Short,  _
                    ByVal DEL_ADDRESS_1 As String,  _
                    ByVal DEL_ADDRESS_2 As String,  _
                    ByVal DEL_ADDRESS_3 As String,  _
                    ByVal DEL_ADDRESS_4 As String,  _
                    ByVal DEL_ADDRESS_5 As String,  _
                    ByVal DELETED_FLAG As Short,  _
                    ByVal DELIVERY_NAME As String,  _
                    ByVal DISCOUNT_COMMENT1 As String,  _
                    ByVal DISCOUNT_COMMENT2 As String,  _
                    ByVal DISCOUNT_TYPE As Byte,  _
                    ByVal DUNS_NUMBER As Double,  _
                    ByVal EURO_GROSS As Double,  _
                    ByVal EURO_RATE As Double,  _
                    ByVal EXTERNAL_USAGE As Integer,  _
                    ByVal FIRST_ITEM As Integer,  _
                    ByVal FOREIGN_GROSS As Double,  _
                    ByVal FOREIGN_RATE As Double,  _
                    ByVal GLOBAL_DEPT_NUMBER As Short,  _
                    ByVal GLOBAL_DETAILS As String,  _
                    ByVal GLOBAL_NOM_CODE As String,  _
                    ByVal GLOBAL_TAX_CODE As Short,  _
                    ByVal INVOICE_DATE As Date,  _
                    ByVal INVOICE_NUMBER As Integer,  _
                    ByVal INVOICE_TYPE_CODE As Byte,  _
                    ByVal ITEMS_NET As Double,  _
                    ByVal ITEMS_TAX As Double,  _
                    ByVal LAST_NETVALUE_DISCOUNT As Double,  _
                    ByVal LAST_UPDATED As Date,  _
                    ByVal NAME As String,  _
                    ByVal NETVALUE_DESCRIPTION As String,  _
                    ByVal NETVALUE_DISCOUNT As Double,  _
                    ByVal NETVALUE_DISCOUNT_PERCENT As Double,  _
                    ByVal NOTES_1 As String,  _
                    ByVal NOTES_2 As String,  _
                    ByVal NOTES_3 As String,  _
                    ByVal ORDER_NUMBER As String,  _
                    ByVal PAYMENT_REF As String,  _
                    ByVal PAYMENT_TAX_CODE As Short,  _
                    ByVal PAYMENT_TYPE As Byte,  _
                    ByVal POSTED_CODE As Byte,  _
                    ByVal PRACTICE_SOLUTIONS_REFN As String,  _
                    ByVal PRINTED_CODE As Byte,  _
                    ByVal QUOTE_EXPIRY As Date,  _
                    ByVal QUOTE_STATUS As Byte,  _
                    ByVal RECORD_CREATE_DATE As Date,  _
                    ByVal RECORD_DELETED As Short,  _
                    ByVal RECORD_MODIFY_DATE As Date,  _
                    ByVal RECURRING_REFERENCE As String,  _
                    ByVal SEND_VIA_EMAIL As Boolean,  _
                    ByVal SETTLEMENT_DISC_RATE As Double,  _
                    ByVal SETTLEMENT_DUE_DAYS As Short,  _
                    ByVal STATUS As Byte,  _
                    ByVal TAKEN_BY As String,  _
                    ByVal TOTAL_BYTES As Integer,  _
                    ByVal UNALLOCATED_NETVALUE_DISCOUNT As Double) As InvoiceRecordRow
            Dim rowInvoiceRecordRow As InvoiceRecordRow = CType(Me.NewRow,InvoiceRecordRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ADDRESS_1, ADDRESS_2, ADDRESS_3, ADDRESS_4, ADDRESS_5, AMOUNT_PREPAID, BANK_CODE, BASE_AMOUNT_PAID, BASE_CARR_NET, BASE_CARR_TAX, BASE_NETVALUE_DISCOUNT, BASE_SETT_DISC_RATE, BASE_TOT_NET, BASE_TOT_TAX, CARR_DEPT_NUMBER, CARR_NET, CARR_NOM_CODE, CARR_TAX, CARR_TAX_CODE, CONSIGNMENT_REF, CONTACT_NAME, COURIER, CURRENCY, CURRENCY_USED, CUST_DISC_RATE, CUST_ORDER_NUMBER, CUST_TEL_NUMBER, DEF_TAX_CODE, DEL_ADDRESS_1, DEL_ADDRESS_2, DEL_ADDRESS_3, DEL_ADDRESS_4, DEL_ADDRESS_5, DELETED_FLAG, DELIVERY_NAME, DISCOUNT_COMMENT1, DISCOUNT_COMMENT2, DISCOUNT_TYPE, DUNS_NUMBER, EURO_GROSS, EURO_RATE, EXTERNAL_USAGE, FIRST_ITEM, FOREIGN_GROSS, FOREIGN_RATE, GLOBAL_DEPT_NUMBER, GLOBAL_DETAILS, GLOBAL_NOM_CODE, GLOBAL_TAX_CODE, INVOICE_DATE, INVOICE_NUMBER, INVOICE_TYPE_CODE, ITEMS_NET, ITEMS_TAX, LAST_NETVALUE_DISCOUNT, LAST_UPDATED, NAME, NETVALUE_DESCRIPTION, NETVALUE_DISCOUNT, NETVALUE_DISCOUNT_PERCENT, NOTES_1, NOTES_2, NOTES_3, ORDER_NUMBER, PAYMENT_REF, PAYMENT_TAX_CODE, PAYMENT_TYPE, POSTED_CODE, PRACTICE_SOLUTIONS_REFN, PRINTED_CODE, QUOTE_EXPIRY, QUOTE_STATUS, RECORD_CREATE_DATE, RECORD_DELETED, RECORD_MODIFY_DATE, RECURRING_REFERENCE, SEND_VIA_EMAIL, SETTLEMENT_DISC_RATE, SETTLEMENT_DUE_DAYS, STATUS, TAKEN_BY, TOTAL_BYTES, UNALLOCATED_NETVALUE_DISCOUNT}
            If (Not (parentSalesRecordRowByFK_SalesRecord_InvoiceRecord) Is Nothing) Then
                columnValuesArray(0) = parentSalesRecordRowByFK_SalesRecord_InvoiceRecord(3)
            End If
            rowInvoiceRecordRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInvoiceRecordRow)
            Return rowInvoiceRecordRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByINVOICE_NUMBER(ByVal INVOICE_NUMBER As Integer) As InvoiceRecordRow
            Return CType(Me.Rows.Find(New Object() {INVOICE_NUMBER}),InvoiceRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvoiceRecordDataTable = CType(MyBase.Clone,InvoiceRecordDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvoiceRecordDataTable()
        End Function
        
    End Class
    
End Class
