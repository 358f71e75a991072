Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PopRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of PopRecordRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnACCOUNT_REF = New Global.System.Data.DataColumn("ACCOUNT_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_REF)
            Me.columnADDRESS_1 = New Global.System.Data.DataColumn("ADDRESS_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS_1)
            Me.columnADDRESS_2 = New Global.System.Data.DataColumn("ADDRESS_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS_2)
            Me.columnADDRESS_3 = New Global.System.Data.DataColumn("ADDRESS_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS_3)
            Me.columnADDRESS_4 = New Global.System.Data.DataColumn("ADDRESS_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS_4)
            Me.columnADDRESS_5 = New Global.System.Data.DataColumn("ADDRESS_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS_5)
            Me.columnAMOUNT_PREPAID = New Global.System.Data.DataColumn("AMOUNT_PREPAID", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMOUNT_PREPAID)
            Me.columnBASE_AMOUNT_PAID = New Global.System.Data.DataColumn("BASE_AMOUNT_PAID", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_AMOUNT_PAID)
            Me.columnBASE_CARR_NET = New Global.System.Data.DataColumn("BASE_CARR_NET", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_CARR_NET)
            Me.columnBASE_CARR_TAX = New Global.System.Data.DataColumn("BASE_CARR_TAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_CARR_TAX)
            Me.columnBASE_SETT_DISC_RATE = New Global.System.Data.DataColumn("BASE_SETT_DISC_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_SETT_DISC_RATE)
            Me.columnBASE_TOT_NET = New Global.System.Data.DataColumn("BASE_TOT_NET", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_TOT_NET)
            Me.columnBASE_TOT_TAX = New Global.System.Data.DataColumn("BASE_TOT_TAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_TOT_TAX)
            Me.columnCARR_DEPT_NUMBER = New Global.System.Data.DataColumn("CARR_DEPT_NUMBER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARR_DEPT_NUMBER)
            Me.columnCARR_NET = New Global.System.Data.DataColumn("CARR_NET", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARR_NET)
            Me.columnCARR_NOM_CODE = New Global.System.Data.DataColumn("CARR_NOM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARR_NOM_CODE)
            Me.columnCARR_TAX = New Global.System.Data.DataColumn("CARR_TAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARR_TAX)
            Me.columnCARR_TAX_CODE = New Global.System.Data.DataColumn("CARR_TAX_CODE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARR_TAX_CODE)
            Me.columnCONSIGNMENT_REF = New Global.System.Data.DataColumn("CONSIGNMENT_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONSIGNMENT_REF)
            Me.columnCONTACT_NAME = New Global.System.Data.DataColumn("CONTACT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT_NAME)
            Me.columnCOST_CODE_ID = New Global.System.Data.DataColumn("COST_CODE_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_CODE_ID)
            Me.columnCOURIER = New Global.System.Data.DataColumn("COURIER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURIER)
            Me.columnCURRENCY = New Global.System.Data.DataColumn("CURRENCY", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURRENCY)
            Me.columnCURRENCY_USED = New Global.System.Data.DataColumn("CURRENCY_USED", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURRENCY_USED)
            Me.columnDEL_ADDRESS_1 = New Global.System.Data.DataColumn("DEL_ADDRESS_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEL_ADDRESS_1)
            Me.columnDEL_ADDRESS_2 = New Global.System.Data.DataColumn("DEL_ADDRESS_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEL_ADDRESS_2)
            Me.columnDEL_ADDRESS_3 = New Global.System.Data.DataColumn("DEL_ADDRESS_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEL_ADDRESS_3)
            Me.columnDEL_ADDRESS_4 = New Global.System.Data.DataColumn("DEL_ADDRESS_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEL_ADDRESS_4)
            Me.columnDEL_ADDRESS_5 = New Global.System.Data.DataColumn("DEL_ADDRESS_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEL_ADDRESS_5)
            Me.columnDELETED_FLAG = New Global.System.Data.DataColumn("DELETED_FLAG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELETED_FLAG)
            Me.columnDELIVERY_DATE = New Global.System.Data.DataColumn("DELIVERY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVERY_DATE)
            Me.columnDELIVERY_NAME = New Global.System.Data.DataColumn("DELIVERY_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVERY_NAME)
            Me.columnDISCOUNT_TYPE = New Global.System.Data.DataColumn("DISCOUNT_TYPE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT_TYPE)
            Me.columnDUE_DATE = New Global.System.Data.DataColumn("DUE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUE_DATE)
            Me.columnEURO_GROSS = New Global.System.Data.DataColumn("EURO_GROSS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEURO_GROSS)
            Me.columnEURO_RATE = New Global.System.Data.DataColumn("EURO_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEURO_RATE)
            Me.columnEXTERNAL_USAGE = New Global.System.Data.DataColumn("EXTERNAL_USAGE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTERNAL_USAGE)
            Me.columnFIRST_ITEM = New Global.System.Data.DataColumn("FIRST_ITEM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_ITEM)
            Me.columnFOREIGN_GROSS = New Global.System.Data.DataColumn("FOREIGN_GROSS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOREIGN_GROSS)
            Me.columnFOREIGN_RATE = New Global.System.Data.DataColumn("FOREIGN_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOREIGN_RATE)
            Me.columnGLOBAL_DEPT_NUMBER = New Global.System.Data.DataColumn("GLOBAL_DEPT_NUMBER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLOBAL_DEPT_NUMBER)
            Me.columnINTRASTAT_STATUS = New Global.System.Data.DataColumn("INTRASTAT_STATUS", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINTRASTAT_STATUS)
            Me.columnINVOICE_NUMBER = New Global.System.Data.DataColumn("INVOICE_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_NUMBER)
            Me.columnITEMS_NET = New Global.System.Data.DataColumn("ITEMS_NET", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEMS_NET)
            Me.columnITEMS_TAX = New Global.System.Data.DataColumn("ITEMS_TAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEMS_TAX)
            Me.columnLAST_UPDATED = New Global.System.Data.DataColumn("LAST_UPDATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_UPDATED)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnNOTES_1 = New Global.System.Data.DataColumn("NOTES_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTES_1)
            Me.columnNOTES_2 = New Global.System.Data.DataColumn("NOTES_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTES_2)
            Me.columnNOTES_3 = New Global.System.Data.DataColumn("NOTES_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTES_3)
            Me.columnORDER_DATE = New Global.System.Data.DataColumn("ORDER_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORDER_DATE)
            Me.columnORDER_NUMBER = New Global.System.Data.DataColumn("ORDER_NUMBER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORDER_NUMBER)
            Me.columnORDER_TYPE = New Global.System.Data.DataColumn("ORDER_TYPE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORDER_TYPE)
            Me.columnPAYMENT_REF = New Global.System.Data.DataColumn("PAYMENT_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_REF)
            Me.columnPAYMENT_TYPE = New Global.System.Data.DataColumn("PAYMENT_TYPE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_TYPE)
            Me.columnPOSTED_CODE = New Global.System.Data.DataColumn("POSTED_CODE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSTED_CODE)
            Me.columnPRACTICE_SOLUTIONS_REFN = New Global.System.Data.DataColumn("PRACTICE_SOLUTIONS_REFN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRACTICE_SOLUTIONS_REFN)
            Me.columnPRINTED_CODE = New Global.System.Data.DataColumn("PRINTED_CODE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRINTED_CODE)
            Me.columnPROJECT_ID = New Global.System.Data.DataColumn("PROJECT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJECT_ID)
            Me.columnRECORD_CREATE_DATE = New Global.System.Data.DataColumn("RECORD_CREATE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECORD_CREATE_DATE)
            Me.columnRECORD_DELETED = New Global.System.Data.DataColumn("RECORD_DELETED", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECORD_DELETED)
            Me.columnRECORD_MODIFY_DATE = New Global.System.Data.DataColumn("RECORD_MODIFY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECORD_MODIFY_DATE)
            Me.columnRECURRING_REFERENCE = New Global.System.Data.DataColumn("RECURRING_REFERENCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECURRING_REFERENCE)
            Me.columnSETTLEMENT_DISC_RATE = New Global.System.Data.DataColumn("SETTLEMENT_DISC_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSETTLEMENT_DISC_RATE)
            Me.columnSETTLEMENT_DUE_DAYS = New Global.System.Data.DataColumn("SETTLEMENT_DUE_DAYS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSETTLEMENT_DUE_DAYS)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnSUPP_DISC_RATE = New Global.System.Data.DataColumn("SUPP_DISC_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUPP_DISC_RATE)
            Me.columnSUPP_ORDER_NUMBER = New Global.System.Data.DataColumn("SUPP_ORDER_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUPP_ORDER_NUMBER)
            Me.columnSUPP_TEL_NUMBER = New Global.System.Data.DataColumn("SUPP_TEL_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUPP_TEL_NUMBER)
            Me.columnTAKEN_BY = New Global.System.Data.DataColumn("TAKEN_BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAKEN_BY)
            Me.columnTOTAL_BYTES = New Global.System.Data.DataColumn("TOTAL_BYTES", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_BYTES)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnORDER_NUMBER}, true))
            Me.columnACCOUNT_REF.Caption = "Account Reference"
            Me.columnACCOUNT_REF.MaxLength = 8
            Me.columnADDRESS_1.Caption = "Supplier Address 1"
            Me.columnADDRESS_1.MaxLength = 60
            Me.columnADDRESS_2.Caption = "Supplier Address 2"
            Me.columnADDRESS_2.MaxLength = 60
            Me.columnADDRESS_3.Caption = "Supplier Address 3"
            Me.columnADDRESS_3.MaxLength = 60
            Me.columnADDRESS_4.Caption = "Supplier Address 4"
            Me.columnADDRESS_4.MaxLength = 60
            Me.columnADDRESS_5.Caption = "Supplier Address 5"
            Me.columnADDRESS_5.MaxLength = 60
            Me.columnAMOUNT_PREPAID.Caption = "Amount Prepaid"
            Me.columnBASE_AMOUNT_PAID.Caption = "Base Amount Prepaid"
            Me.columnBASE_CARR_NET.Caption = "Base Carriage Net Amount"
            Me.columnBASE_CARR_TAX.Caption = "Base Carriage Tax Amount"
            Me.columnBASE_SETT_DISC_RATE.Caption = "Base Settlement Discount % Rate"
            Me.columnBASE_TOT_NET.Caption = "Base Net Amount (Goods but not Carriage)"
            Me.columnBASE_TOT_TAX.Caption = "Base Tax Amount (Goods but not Carriage)"
            Me.columnCARR_DEPT_NUMBER.Caption = "Carriage Department Number"
            Me.columnCARR_NET.Caption = "Carriage Net Amount"
            Me.columnCARR_NOM_CODE.Caption = "Carriage Nominal Code"
            Me.columnCARR_NOM_CODE.MaxLength = 8
            Me.columnCARR_TAX.Caption = "Carriage Tax Amount"
            Me.columnCARR_TAX_CODE.Caption = "Carriage Tax Code"
            Me.columnCONSIGNMENT_REF.Caption = "Consignment Reference"
            Me.columnCONSIGNMENT_REF.MaxLength = 30
            Me.columnCONTACT_NAME.Caption = "Supplier Contact Name"
            Me.columnCONTACT_NAME.MaxLength = 30
            Me.columnCOST_CODE_ID.Caption = "Cost Code ID Number"
            Me.columnCOURIER.Caption = "Courier Number"
            Me.columnCURRENCY.Caption = "Currency"
            Me.columnCURRENCY_USED.Caption = "Currency Used"
            Me.columnDEL_ADDRESS_1.Caption = "Delivery Address Line 1"
            Me.columnDEL_ADDRESS_1.MaxLength = 60
            Me.columnDEL_ADDRESS_2.Caption = "Delivery Address Line 2"
            Me.columnDEL_ADDRESS_2.MaxLength = 60
            Me.columnDEL_ADDRESS_3.Caption = "Delivery Address Line 3"
            Me.columnDEL_ADDRESS_3.MaxLength = 60
            Me.columnDEL_ADDRESS_4.Caption = "Delivery Address Line 4"
            Me.columnDEL_ADDRESS_4.MaxLength = 60
            Me.columnDEL_ADDRESS_5.Caption = "Delivery Address Line 5"
            Me.columnDEL_ADDRESS_5.MaxLength = 60
            Me.columnDELETED_FLAG.Caption = "Is Deleted"
            Me.columnDELIVERY_DATE.Caption = "Delivery Date"
            Me.columnDELIVERY_NAME.Caption = "Delivery Address Name"
            Me.columnDELIVERY_NAME.MaxLength = 60
            Me.columnDISCOUNT_TYPE.Caption = "Discount Type"
            Me.columnDUE_DATE.Caption = "Due Date"
            Me.columnEURO_GROSS.Caption = "Euro Gross Amount"
            Me.columnEURO_RATE.Caption = "Euro Rate"
            Me.columnEXTERNAL_USAGE.Caption = "Number of External Usages"
            Me.columnFIRST_ITEM.Caption = "Record Number of First POP Item"
            Me.columnFOREIGN_GROSS.Caption = "Foreign Gross Amount"
            Me.columnFOREIGN_RATE.Caption = "Foreign Rate for Euro Currency"
            Me.columnGLOBAL_DEPT_NUMBER.Caption = "Global Department Number"
            Me.columnINTRASTAT_STATUS.Caption = "Intrastat Reconciled Status"
            Me.columnINVOICE_NUMBER.Caption = "Corresponding Invoice Number"
            Me.columnINVOICE_NUMBER.MaxLength = 7
            Me.columnITEMS_NET.Caption = "Net Amount (Goods but not carriage)"
            Me.columnITEMS_TAX.Caption = "Tax Amount (Goods but not carriage)"
            Me.columnLAST_UPDATED.Caption = "Last" & Global.Microsoft.VisualBasic.ChrW(160) & "Updated Date"
            Me.columnNAME.Caption = "Supplier Account Name"
            Me.columnNAME.MaxLength = 60
            Me.columnNOTES_1.Caption = "Notes 1"
            Me.columnNOTES_1.MaxLength = 60
            Me.columnNOTES_2.Caption = "Notes 2"
            Me.columnNOTES_2.MaxLength = 60
            Me.columnNOTES_3.Caption = "Notes 3"
            Me.columnNOTES_3.MaxLength = 60
            Me.columnORDER_DATE.Caption = "Order Date"
            Me.columnORDER_NUMBER.AllowDBNull = false
            Me.columnORDER_NUMBER.Unique = true
            Me.columnORDER_NUMBER.Caption = "Corresponding Order Number Limited to 7 digits"
            Me.columnORDER_TYPE.Caption = "Order Type Code"
            Me.columnPAYMENT_REF.Caption = "Payment Reference"
            Me.columnPAYMENT_REF.MaxLength = 8
            Me.columnPAYMENT_TYPE.Caption = "Payment Type (SR/SA)"
            Me.columnPOSTED_CODE.Caption = "Posted Flag - Yes/No"
            Me.columnPRACTICE_SOLUTIONS_REFN.Caption = "Sage Practice Solutions Reference"
            Me.columnPRACTICE_SOLUTIONS_REFN.MaxLength = 60
            Me.columnPRINTED_CODE.Caption = "Printed Flag - Yes/No"
            Me.columnPROJECT_ID.Caption = "Project ID Number"
            Me.columnRECORD_CREATE_DATE.Caption = "Date and time when the record was created"
            Me.columnRECORD_DELETED.Caption = "Flag denoting if the record has been deleted"
            Me.columnRECORD_MODIFY_DATE.Caption = "Date and time when the record was modified"
            Me.columnRECURRING_REFERENCE.Caption = "Recurring Reference"
            Me.columnRECURRING_REFERENCE.MaxLength = 11
            Me.columnSETTLEMENT_DISC_RATE.Caption = "Settlement Discount % Rate"
            Me.columnSETTLEMENT_DUE_DAYS.Caption = "Settlement Days"
            Me.columnSTATUS.Caption = "Order Status Code"
            Me.columnSUPP_DISC_RATE.Caption = "Supplier Discount"
            Me.columnSUPP_ORDER_NUMBER.Caption = "Supplier's Order Number"
            Me.columnSUPP_ORDER_NUMBER.MaxLength = 30
            Me.columnSUPP_TEL_NUMBER.Caption = "Supplier's Telephone Number"
            Me.columnSUPP_TEL_NUMBER.MaxLength = 30
            Me.columnTAKEN_BY.Caption = "Order Taken By"
            Me.columnTAKEN_BY.MaxLength = 60
            Me.columnTOTAL_BYTES.Caption = ""
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewPopRecordRow() As PopRecordRow
            Return CType(Me.NewRow,PopRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PopRecordRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PopRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PopRecordRowChangedEvent) Is Nothing) Then
                RaiseEvent PopRecordRowChanged(Me, New PopRecordRowChangeEvent(CType(e.Row,PopRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PopRecordRowChangingEvent) Is Nothing) Then
                RaiseEvent PopRecordRowChanging(Me, New PopRecordRowChangeEvent(CType(e.Row,PopRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PopRecordRowDeletedEvent) Is Nothing) Then
                RaiseEvent PopRecordRowDeleted(Me, New PopRecordRowChangeEvent(CType(e.Row,PopRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PopRecordRowDeletingEvent) Is Nothing) Then
                RaiseEvent PopRecordRowDeleting(Me, New PopRecordRowChangeEvent(CType(e.Row,PopRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovePopRecordRow(ByVal row As PopRecordRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SageData = New SageData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PopRecordDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
