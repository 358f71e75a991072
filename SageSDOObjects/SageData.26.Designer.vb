Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SopRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of SopRecordRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SopRecordRow
            Get
                Return CType(Me.Rows(index),SopRecordRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSopRecordRow(ByVal row As SopRecordRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSopRecordRow( _
                    ByVal parentSalesRecordRowByFK_SalesRecord_SopRecord As SalesRecordRow,  _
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
                    ByVal DESPATCH_DATE As Date,  _
                    ByVal DISCOUNT_COMMENT1 As String,  _
                    ByVal DISCOUNT_COMMENT2 As String,  _
                    ByVal DISCOUNT_TYPE As Byte,  _
                    ByVal DUNS_NUMBER As String,  _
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
                    ByVal INTRASTAT_STATUS As Byte,  _
                    ByVal INVOICE_NUMBER As String,  _
                    ByVal ITEMS_NET As Double,  _
                    ByVal LAST_NETVALUE_DISCOUNT As Double,  _
                    ByVal ITEMS_TAX As Double,  _
                    ByVal LAST_UPDATED As Date,  _
                    ByVal NAME As String,  _
                    ByVal NETVALUE_DESCRIPTION As String,  _
                    ByVal NETVALUE_DISCOUNT As Double,  _
                    ByVal NETVALUE_DISCOUNT_PERCENT As Double,  _
                    ByVal NOTES_1 As String,  _
                    ByVal NOTES_2 As String,  _
                    ByVal NOTES_3 As String,  _
                    ByVal ORDER_DATE As Date,  _
                    ByVal ORDER_NUMBER As Integer,  _
                    ByVal ORDER_TYPE As Byte,  _
                    ByVal PAYMENT_REF As String,  _
                    ByVal PAYMENT_TAX_CODE As Short,  _
                    ByVal PAYMENT_TYPE As Byte,  _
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
                    ByVal UNALLOCATED_NETVALUE_DISCOUNT As Double) As SopRecordRow
            Dim rowSopRecordRow As SopRecordRow = CType(Me.NewRow,SopRecordRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ADDRESS_1, ADDRESS_2, ADDRESS_3, ADDRESS_4, ADDRESS_5, AMOUNT_PREPAID, BANK_CODE, BASE_AMOUNT_PAID, BASE_CARR_NET, BASE_CARR_TAX, BASE_NETVALUE_DISCOUNT, BASE_SETT_DISC_RATE, BASE_TOT_NET, BASE_TOT_TAX, CARR_DEPT_NUMBER, CARR_NET, CARR_NOM_CODE, CARR_TAX, CARR_TAX_CODE, CONSIGNMENT_REF, CONTACT_NAME, COURIER, CURRENCY, CURRENCY_USED, CUST_DISC_RATE, CUST_ORDER_NUMBER, CUST_TEL_NUMBER, DEF_TAX_CODE, DEL_ADDRESS_1, DEL_ADDRESS_2, DEL_ADDRESS_3, DEL_ADDRESS_4, DEL_ADDRESS_5, DELETED_FLAG, DELIVERY_NAME, DESPATCH_DATE, DISCOUNT_COMMENT1, DISCOUNT_COMMENT2, DISCOUNT_TYPE, DUNS_NUMBER, EURO_GROSS, EURO_RATE, EXTERNAL_USAGE, FIRST_ITEM, FOREIGN_GROSS, FOREIGN_RATE, GLOBAL_DEPT_NUMBER, GLOBAL_DETAILS, GLOBAL_NOM_CODE, GLOBAL_TAX_CODE, INTRASTAT_STATUS, INVOICE_NUMBER, ITEMS_NET, LAST_NETVALUE_DISCOUNT, ITEMS_TAX, LAST_UPDATED, NAME, NETVALUE_DESCRIPTION, NETVALUE_DISCOUNT, NETVALUE_DISCOUNT_PERCENT, NOTES_1, NOTES_2, NOTES_3, ORDER_DATE, ORDER_NUMBER, ORDER_TYPE, PAYMENT_REF, PAYMENT_TAX_CODE, PAYMENT_TYPE, PRACTICE_SOLUTIONS_REFN, PRINTED_CODE, QUOTE_EXPIRY, QUOTE_STATUS, RECORD_CREATE_DATE, RECORD_DELETED, RECORD_MODIFY_DATE, RECURRING_REFERENCE, SEND_VIA_EMAIL, SETTLEMENT_DISC_RATE, SETTLEMENT_DUE_DAYS, STATUS, TAKEN_BY, TOTAL_BYTES, UNALLOCATED_NETVALUE_DISCOUNT}
            If (Not (parentSalesRecordRowByFK_SalesRecord_SopRecord) Is Nothing) Then
                columnValuesArray(0) = parentSalesRecordRowByFK_SalesRecord_SopRecord(3)
            End If
            rowSopRecordRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSopRecordRow)
            Return rowSopRecordRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByORDER_NUMBER(ByVal ORDER_NUMBER As Integer) As SopRecordRow
            Return CType(Me.Rows.Find(New Object() {ORDER_NUMBER}),SopRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SopRecordDataTable = CType(MyBase.Clone,SopRecordDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SopRecordDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnACCOUNT_REF = MyBase.Columns("ACCOUNT_REF")
            Me.columnADDRESS_1 = MyBase.Columns("ADDRESS_1")
            Me.columnADDRESS_2 = MyBase.Columns("ADDRESS_2")
            Me.columnADDRESS_3 = MyBase.Columns("ADDRESS_3")
            Me.columnADDRESS_4 = MyBase.Columns("ADDRESS_4")
            Me.columnADDRESS_5 = MyBase.Columns("ADDRESS_5")
            Me.columnAMOUNT_PREPAID = MyBase.Columns("AMOUNT_PREPAID")
            Me.columnBANK_CODE = MyBase.Columns("BANK_CODE")
            Me.columnBASE_AMOUNT_PAID = MyBase.Columns("BASE_AMOUNT_PAID")
            Me.columnBASE_CARR_NET = MyBase.Columns("BASE_CARR_NET")
            Me.columnBASE_CARR_TAX = MyBase.Columns("BASE_CARR_TAX")
            Me.columnBASE_NETVALUE_DISCOUNT = MyBase.Columns("BASE_NETVALUE_DISCOUNT")
            Me.columnBASE_SETT_DISC_RATE = MyBase.Columns("BASE_SETT_DISC_RATE")
            Me.columnBASE_TOT_NET = MyBase.Columns("BASE_TOT_NET")
            Me.columnBASE_TOT_TAX = MyBase.Columns("BASE_TOT_TAX")
            Me.columnCARR_DEPT_NUMBER = MyBase.Columns("CARR_DEPT_NUMBER")
            Me.columnCARR_NET = MyBase.Columns("CARR_NET")
            Me.columnCARR_NOM_CODE = MyBase.Columns("CARR_NOM_CODE")
            Me.columnCARR_TAX = MyBase.Columns("CARR_TAX")
            Me.columnCARR_TAX_CODE = MyBase.Columns("CARR_TAX_CODE")
            Me.columnCONSIGNMENT_REF = MyBase.Columns("CONSIGNMENT_REF")
            Me.columnCONTACT_NAME = MyBase.Columns("CONTACT_NAME")
            Me.columnCOURIER = MyBase.Columns("COURIER")
            Me.columnCURRENCY = MyBase.Columns("CURRENCY")
            Me.columnCURRENCY_USED = MyBase.Columns("CURRENCY_USED")
            Me.columnCUST_DISC_RATE = MyBase.Columns("CUST_DISC_RATE")
            Me.columnCUST_ORDER_NUMBER = MyBase.Columns("CUST_ORDER_NUMBER")
            Me.columnCUST_TEL_NUMBER = MyBase.Columns("CUST_TEL_NUMBER")
            Me.columnDEF_TAX_CODE = MyBase.Columns("DEF_TAX_CODE")
            Me.columnDEL_ADDRESS_1 = MyBase.Columns("DEL_ADDRESS_1")
            Me.columnDEL_ADDRESS_2 = MyBase.Columns("DEL_ADDRESS_2")
            Me.columnDEL_ADDRESS_3 = MyBase.Columns("DEL_ADDRESS_3")
            Me.columnDEL_ADDRESS_4 = MyBase.Columns("DEL_ADDRESS_4")
            Me.columnDEL_ADDRESS_5 = MyBase.Columns("DEL_ADDRESS_5")
            Me.columnDELETED_FLAG = MyBase.Columns("DELETED_FLAG")
            Me.columnDELIVERY_NAME = MyBase.Columns("DELIVERY_NAME")
            Me.columnDESPATCH_DATE = MyBase.Columns("DESPATCH_DATE")
            Me.columnDISCOUNT_COMMENT1 = MyBase.Columns("DISCOUNT_COMMENT1")
            Me.columnDISCOUNT_COMMENT2 = MyBase.Columns("DISCOUNT_COMMENT2")
            Me.columnDISCOUNT_TYPE = MyBase.Columns("DISCOUNT_TYPE")
            Me.columnDUNS_NUMBER = MyBase.Columns("DUNS_NUMBER")
            Me.columnEURO_GROSS = MyBase.Columns("EURO_GROSS")
            Me.columnEURO_RATE = MyBase.Columns("EURO_RATE")
            Me.columnEXTERNAL_USAGE = MyBase.Columns("EXTERNAL_USAGE")
            Me.columnFIRST_ITEM = MyBase.Columns("FIRST_ITEM")
            Me.columnFOREIGN_GROSS = MyBase.Columns("FOREIGN_GROSS")
            Me.columnFOREIGN_RATE = MyBase.Columns("FOREIGN_RATE")
            Me.columnGLOBAL_DEPT_NUMBER = MyBase.Columns("GLOBAL_DEPT_NUMBER")
            Me.columnGLOBAL_DETAILS = MyBase.Columns("GLOBAL_DETAILS")
            Me.columnGLOBAL_NOM_CODE = MyBase.Columns("GLOBAL_NOM_CODE")
            Me.columnGLOBAL_TAX_CODE = MyBase.Columns("GLOBAL_TAX_CODE")
            Me.columnINTRASTAT_STATUS = MyBase.Columns("INTRASTAT_STATUS")
            Me.columnINVOICE_NUMBER = MyBase.Columns("INVOICE_NUMBER")
            Me.columnITEMS_NET = MyBase.Columns("ITEMS_NET")
            Me.columnLAST_NETVALUE_DISCOUNT = MyBase.Columns("LAST_NETVALUE_DISCOUNT")
            Me.columnITEMS_TAX = MyBase.Columns("ITEMS_TAX")
            Me.columnLAST_UPDATED = MyBase.Columns("LAST_UPDATED")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnNETVALUE_DESCRIPTION = MyBase.Columns("NETVALUE_DESCRIPTION")
            Me.columnNETVALUE_DISCOUNT = MyBase.Columns("NETVALUE_DISCOUNT")
            Me.columnNETVALUE_DISCOUNT_PERCENT = MyBase.Columns("NETVALUE_DISCOUNT_PERCENT")
            Me.columnNOTES_1 = MyBase.Columns("NOTES_1")
            Me.columnNOTES_2 = MyBase.Columns("NOTES_2")
            Me.columnNOTES_3 = MyBase.Columns("NOTES_3")
            Me.columnORDER_DATE = MyBase.Columns("ORDER_DATE")
            Me.columnORDER_NUMBER = MyBase.Columns("ORDER_NUMBER")
            Me.columnORDER_TYPE = MyBase.Columns("ORDER_TYPE")
            Me.columnPAYMENT_REF = MyBase.Columns("PAYMENT_REF")
            Me.columnPAYMENT_TAX_CODE = MyBase.Columns("PAYMENT_TAX_CODE")
            Me.columnPAYMENT_TYPE = MyBase.Columns("PAYMENT_TYPE")
            Me.columnPRACTICE_SOLUTIONS_REFN = MyBase.Columns("PRACTICE_SOLUTIONS_REFN")
            Me.columnPRINTED_CODE = MyBase.Columns("PRINTED_CODE")
            Me.columnQUOTE_EXPIRY = MyBase.Columns("QUOTE_EXPIRY")
            Me.columnQUOTE_STATUS = MyBase.Columns("QUOTE_STATUS")
            Me.columnRECORD_CREATE_DATE = MyBase.Columns("RECORD_CREATE_DATE")
            Me.columnRECORD_DELETED = MyBase.Columns("RECORD_DELETED")
            Me.columnRECORD_MODIFY_DATE = MyBase.Columns("RECORD_MODIFY_DATE")
            Me.columnRECURRING_REFERENCE = MyBase.Columns("RECURRING_REFERENCE")
            Me.columnSEND_VIA_EMAIL = MyBase.Columns("SEND_VIA_EMAIL")
            Me.columnSETTLEMENT_DISC_RATE = MyBase.Columns("SETTLEMENT_DISC_RATE")
            Me.columnSETTLEMENT_DUE_DAYS = MyBase.Columns("SETTLEMENT_DUE_DAYS")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnTAKEN_BY = MyBase.Columns("TAKEN_BY")
            Me.columnTOTAL_BYTES = MyBase.Columns("TOTAL_BYTES")
            Me.columnUNALLOCATED_NETVALUE_DISCOUNT = MyBase.Columns("UNALLOCATED_NETVALUE_DISCOUNT")
        End Sub
        
    End Class
    
End Class
