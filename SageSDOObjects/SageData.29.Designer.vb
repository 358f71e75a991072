Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PopRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of PopRecordRow)
        
        Private columnACCOUNT_REF As Global.System.Data.DataColumn
        
        Private columnADDRESS_1 As Global.System.Data.DataColumn
        
        Private columnADDRESS_2 As Global.System.Data.DataColumn
        
        Private columnADDRESS_3 As Global.System.Data.DataColumn
        
        Private columnADDRESS_4 As Global.System.Data.DataColumn
        
        Private columnADDRESS_5 As Global.System.Data.DataColumn
        
        Private columnAMOUNT_PREPAID As Global.System.Data.DataColumn
        
        Private columnBASE_AMOUNT_PAID As Global.System.Data.DataColumn
        
        Private columnBASE_CARR_NET As Global.System.Data.DataColumn
        
        Private columnBASE_CARR_TAX As Global.System.Data.DataColumn
        
        Private columnBASE_SETT_DISC_RATE As Global.System.Data.DataColumn
        
        Private columnBASE_TOT_NET As Global.System.Data.DataColumn
        
        Private columnBASE_TOT_TAX As Global.System.Data.DataColumn
        
        Private columnCARR_DEPT_NUMBER As Global.System.Data.DataColumn
        
        Private columnCARR_NET As Global.System.Data.DataColumn
        
        Private columnCARR_NOM_CODE As Global.System.Data.DataColumn
        
        Private columnCARR_TAX As Global.System.Data.DataColumn
        
        Private columnCARR_TAX_CODE As Global.System.Data.DataColumn
        
        Private columnCONSIGNMENT_REF As Global.System.Data.DataColumn
        
        Private columnCONTACT_NAME As Global.System.Data.DataColumn
        
        Private columnCOST_CODE_ID As Global.System.Data.DataColumn
        
        Private columnCOURIER As Global.System.Data.DataColumn
        
        Private columnCURRENCY As Global.System.Data.DataColumn
        
        Private columnCURRENCY_USED As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_1 As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_2 As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_3 As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_4 As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_5 As Global.System.Data.DataColumn
        
        Private columnDELETED_FLAG As Global.System.Data.DataColumn
        
        Private columnDELIVERY_DATE As Global.System.Data.DataColumn
        
        Private columnDELIVERY_NAME As Global.System.Data.DataColumn
        
        Private columnDISCOUNT_TYPE As Global.System.Data.DataColumn
        
        Private columnDUE_DATE As Global.System.Data.DataColumn
        
        Private columnEURO_GROSS As Global.System.Data.DataColumn
        
        Private columnEURO_RATE As Global.System.Data.DataColumn
        
        Private columnEXTERNAL_USAGE As Global.System.Data.DataColumn
        
        Private columnFIRST_ITEM As Global.System.Data.DataColumn
        
        Private columnFOREIGN_GROSS As Global.System.Data.DataColumn
        
        Private columnFOREIGN_RATE As Global.System.Data.DataColumn
        
        Private columnGLOBAL_DEPT_NUMBER As Global.System.Data.DataColumn
        
        Private columnINTRASTAT_STATUS As Global.System.Data.DataColumn
        
        Private columnINVOICE_NUMBER As Global.System.Data.DataColumn
        
        Private columnITEMS_NET As Global.System.Data.DataColumn
        
        Private columnITEMS_TAX As Global.System.Data.DataColumn
        
        Private columnLAST_UPDATED As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnNOTES_1 As Global.System.Data.DataColumn
        
        Private columnNOTES_2 As Global.System.Data.DataColumn
        
        Private columnNOTES_3 As Global.System.Data.DataColumn
        
        Private columnORDER_DATE As Global.System.Data.DataColumn
        
        Private columnORDER_NUMBER As Global.System.Data.DataColumn
        
        Private columnORDER_TYPE As Global.System.Data.DataColumn
        
        Private columnPAYMENT_REF As Global.System.Data.DataColumn
        
        Private columnPAYMENT_TYPE As Global.System.Data.DataColumn
        
        Private columnPOSTED_CODE As Global.System.Data.DataColumn
        
        Private columnPRACTICE_SOLUTIONS_REFN As Global.System.Data.DataColumn
        
        Private columnPRINTED_CODE As Global.System.Data.DataColumn
        
        Private columnPROJECT_ID As Global.System.Data.DataColumn
        
        Private columnRECORD_CREATE_DATE As Global.System.Data.DataColumn
        
        Private columnRECORD_DELETED As Global.System.Data.DataColumn
        
        Private columnRECORD_MODIFY_DATE As Global.System.Data.DataColumn
        
        Private columnRECURRING_REFERENCE As Global.System.Data.DataColumn
        
        Private columnSETTLEMENT_DISC_RATE As Global.System.Data.DataColumn
        
        Private columnSETTLEMENT_DUE_DAYS As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnSUPP_DISC_RATE As Global.System.Data.DataColumn
        
        Private columnSUPP_ORDER_NUMBER As Global.System.Data.DataColumn
        
        Private columnSUPP_TEL_NUMBER As Global.System.Data.DataColumn
        
        Private columnTAKEN_BY As Global.System.Data.DataColumn
        
        Private columnTOTAL_BYTES As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PopRecordRowChanging As PopRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PopRecordRowChanged As PopRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PopRecordRowDeleting As PopRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PopRecordRowDeleted As PopRecordRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPopRecordRow(ByVal row As PopRecordRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPopRecordRow( _
                    ByVal parentPurchaseRecordRowByFK_PurchaseRecord_PopRecord As PurchaseRecordRow,  _
                    ByVal ADDRESS_1 As String,  _
                    ByVal ADDRESS_2 As String,  _
                    ByVal ADDRESS_3 As String,  _
                    ByVal ADDRESS_4 As String,  _
                    ByVal ADDRESS_5 As String,  _
                    ByVal AMOUNT_PREPAID As Double,  _
                    ByVal BASE_AMOUNT_PAID As Double,  _
                    ByVal BASE_CARR_NET As Double,  _
                    ByVal BASE_CARR_TAX As Double,  _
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
                    ByVal COST_CODE_ID As Integer,  _
                    ByVal COURIER As Short,  _
                    ByVal CURRENCY As Byte,  _
                    ByVal CURRENCY_USED As Byte,  _
                    ByVal DEL_ADDRESS_1 As String,  _
                    ByVal DEL_ADDRESS_2 As String,  _
                    ByVal DEL_ADDRESS_3 As String,  _
                    ByVal DEL_ADDRESS_4 As String,  _
                    ByVal DEL_ADDRESS_5 As String,  _
                    ByVal DELETED_FLAG As Short,  _
                    ByVal DELIVERY_DATE As Date,  _
                    ByVal DELIVERY_NAME As String,  _
                    ByVal DISCOUNT_TYPE As Byte,  _
                    ByVal DUE_DATE As Date,  _
                    ByVal EURO_GROSS As Double,  _
                    ByVal EURO_RATE As Double,  _
                    ByVal EXTERNAL_USAGE As Integer,  _
                    ByVal FIRST_ITEM As Integer,  _
                    ByVal FOREIGN_GROSS As Double,  _
                    ByVal FOREIGN_RATE As Double,  _
                    ByVal GLOBAL_DEPT_NUMBER As Short,  _
                    ByVal INTRASTAT_STATUS As Byte,  _
                    ByVal INVOICE_NUMBER As String,  _
                    ByVal ITEMS_NET As Double,  _
                    ByVal ITEMS_TAX As Double,  _
                    ByVal LAST_UPDATED As Date,  _
                    ByVal NAME As String,  _
                    ByVal NOTES_1 As String,  _
                    ByVal NOTES_2 As String,  _
                    ByVal NOTES_3 As String,  _
                    ByVal ORDER_DATE As Date,  _
                    ByVal ORDER_NUMBER As Integer,  _
                    ByVal ORDER_TYPE As Byte,  _
                    ByVal PAYMENT_REF As String,  _
                    ByVal PAYMENT_TYPE As Byte,  _
                    ByVal POSTED_CODE As Byte,  _
                    ByVal PRACTICE_SOLUTIONS_REFN As String,  _
                    ByVal PRINTED_CODE As Byte,  _
                    ByVal PROJECT_ID As Integer,  _
                    ByVal RECORD_CREATE_DATE As Date,  _
                    ByVal RECORD_DELETED As Short,  _
                    ByVal RECORD_MODIFY_DATE As Date,  _
                    ByVal RECURRING_REFERENCE As String,  _
                    ByVal SETTLEMENT_DISC_RATE As Double,  _
                    ByVal SETTLEMENT_DUE_DAYS As Short,  _
                    ByVal STATUS As Byte,  _
                    ByVal SUPP_DISC_RATE As Double,  _
                    ByVal SUPP_ORDER_NUMBER As String,  _
                    ByVal SUPP_TEL_NUMBER As String,  _
                    ByVal TAKEN_BY As String,  _
                    ByVal TOTAL_BYTES As Integer) As PopRecordRow
            Dim rowPopRecordRow As PopRecordRow = CType(Me.NewRow,PopRecordRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ADDRESS_1, ADDRESS_2, ADDRESS_3, ADDRESS_4, ADDRESS_5, AMOUNT_PREPAID, BASE_AMOUNT_PAID, BASE_CARR_NET, BASE_CARR_TAX, BASE_SETT_DISC_RATE, BASE_TOT_NET, BASE_TOT_TAX, CARR_DEPT_NUMBER, CARR_NET, CARR_NOM_CODE, CARR_TAX, CARR_TAX_CODE, CONSIGNMENT_REF, CONTACT_NAME, COST_CODE_ID, COURIER, CURRENCY, CURRENCY_USED, DEL_ADDRESS_1, DEL_ADDRESS_2, DEL_ADDRESS_3, DEL_ADDRESS_4, DEL_ADDRESS_5, DELETED_FLAG, DELIVERY_DATE, DELIVERY_NAME, DISCOUNT_TYPE, DUE_DATE, EURO_GROSS, EURO_RATE, EXTERNAL_USAGE, FIRST_ITEM, FOREIGN_GROSS, FOREIGN_RATE, GLOBAL_DEPT_NUMBER, INTRASTAT_STATUS, INVOICE_NUMBER, ITEMS_NET, ITEMS_TAX, LAST_UPDATED, NAME, NOTES_1, NOTES_2, NOTES_3, ORDER_DATE, ORDER_NUMBER, ORDER_TYPE, PAYMENT_REF, PAYMENT_TYPE, POSTED_CODE, PRACTICE_SOLUTIONS_REFN, PRINTED_CODE, PROJECT_ID, RECORD_CREATE_DATE, RECORD_DELETED, RECORD_MODIFY_DATE, RECURRING_REFERENCE, SETTLEMENT_DISC_RATE, SETTLEMENT_DUE_DAYS, STATUS, SUPP_DISC_RATE, SUPP_ORDER_NUMBER, SUPP_TEL_NUMBER, TAKEN_BY, TOTAL_BYTES}
            If (Not (parentPurchaseRecordRowByFK_PurchaseRecord_PopRecord) Is Nothing) Then
                columnValuesArray(0) = parentPurchaseRecordRowByFK_PurchaseRecord_PopRecord(3)
            End If
            rowPopRecordRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPopRecordRow)
            Return rowPopRecordRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByORDER_NUMBER(ByVal ORDER_NUMBER As Integer) As PopRecordRow
            Return CType(Me.Rows.Find(New Object() {ORDER_NUMBER}),PopRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PopRecordDataTable = CType(MyBase.Clone,PopRecordDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PopRecordDataTable()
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
            Me.columnBASE_AMOUNT_PAID = MyBase.Columns("BASE_AMOUNT_PAID")
            Me.columnBASE_CARR_NET = MyBase.Columns("BASE_CARR_NET")
            Me.columnBASE_CARR_TAX = MyBase.Columns("BASE_CARR_TAX")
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
            Me.columnCOST_CODE_ID = MyBase.Columns("COST_CODE_ID")
            Me.columnCOURIER = MyBase.Columns("COURIER")
            Me.columnCURRENCY = MyBase.Columns("CURRENCY")
            Me.columnCURRENCY_USED = MyBase.Columns("CURRENCY_USED")
            Me.columnDEL_ADDRESS_1 = MyBase.Columns("DEL_ADDRESS_1")
            Me.columnDEL_ADDRESS_2 = MyBase.Columns("DEL_ADDRESS_2")
            Me.columnDEL_ADDRESS_3 = MyBase.Columns("DEL_ADDRESS_3")
            Me.columnDEL_ADDRESS_4 = MyBase.Columns("DEL_ADDRESS_4")
            Me.columnDEL_ADDRESS_5 = MyBase.Columns("DEL_ADDRESS_5")
            Me.columnDELETED_FLAG = MyBase.Columns("DELETED_FLAG")
            Me.columnDELIVERY_DATE = MyBase.Columns("DELIVERY_DATE")
            Me.columnDELIVERY_NAME = MyBase.Columns("DELIVERY_NAME")
            Me.columnDISCOUNT_TYPE = MyBase.Columns("DISCOUNT_TYPE")
            Me.columnDUE_DATE = MyBase.Columns("DUE_DATE")
            Me.columnEURO_GROSS = MyBase.Columns("EURO_GROSS")
            Me.columnEURO_RATE = MyBase.Columns("EURO_RATE")
            Me.columnEXTERNAL_USAGE = MyBase.Columns("EXTERNAL_USAGE")
            Me.columnFIRST_ITEM = MyBase.Columns("FIRST_ITEM")
            Me.columnFOREIGN_GROSS = MyBase.Columns("FOREIGN_GROSS")
            Me.columnFOREIGN_RATE = MyBase.Columns("FOREIGN_RATE")
            Me.columnGLOBAL_DEPT_NUMBER = MyBase.Columns("GLOBAL_DEPT_NUMBER")
            Me.columnINTRASTAT_STATUS = MyBase.Columns("INTRASTAT_STATUS")
            Me.columnINVOICE_NUMBER = MyBase.Columns("INVOICE_NUMBER")
            Me.columnITEMS_NET = MyBase.Columns("ITEMS_NET")
            Me.columnITEMS_TAX = MyBase.Columns("ITEMS_TAX")
            Me.columnLAST_UPDATED = MyBase.Columns("LAST_UPDATED")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnNOTES_1 = MyBase.Columns("NOTES_1")
            Me.columnNOTES_2 = MyBase.Columns("NOTES_2")
            Me.columnNOTES_3 = MyBase.Columns("NOTES_3")
            Me.columnORDER_DATE = MyBase.Columns("ORDER_DATE")
            Me.columnORDER_NUMBER = MyBase.Columns("ORDER_NUMBER")
            Me.columnORDER_TYPE = MyBase.Columns("ORDER_TYPE")
            Me.columnPAYMENT_REF = MyBase.Columns("PAYMENT_REF")
            Me.columnPAYMENT_TYPE = MyBase.Columns("PAYMENT_TYPE")
            Me.columnPOSTED_CODE = MyBase.Columns("POSTED_CODE")
            Me.columnPRACTICE_SOLUTIONS_REFN = MyBase.Columns("PRACTICE_SOLUTIONS_REFN")
            Me.columnPRINTED_CODE = MyBase.Columns("PRINTED_CODE")
            Me.columnPROJECT_ID = MyBase.Columns("PROJECT_ID")
            Me.columnRECORD_CREATE_DATE = MyBase.Columns("RECORD_CREATE_DATE")
            Me.columnRECORD_DELETED = MyBase.Columns("RECORD_DELETED")
            Me.columnRECORD_MODIFY_DATE = MyBase.Columns("RECORD_MODIFY_DATE")
            Me.columnRECURRING_REFERENCE = MyBase.Columns("RECURRING_REFERENCE")
            Me.columnSETTLEMENT_DISC_RATE = MyBase.Columns("SETTLEMENT_DISC_RATE")
            Me.columnSETTLEMENT_DUE_DAYS = MyBase.Columns("SETTLEMENT_DUE_DAYS")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnSUPP_DISC_RATE = MyBase.Columns("SUPP_DISC_RATE")
            Me.columnSUPP_ORDER_NUMBER = MyBase.Columns("SUPP_ORDER_NUMBER")
            Me.columnSUPP_TEL_NUMBER = MyBase.Columns("SUPP_TEL_NUMBER")
            Me.columnTAKEN_BY = MyBase.Columns("TAKEN_BY")
            Me.columnTOTAL_BYTES = MyBase.Columns("TOTAL_BYTES")
        End Sub
        
    End Class
    
End Class
