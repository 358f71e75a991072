Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SopRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of SopRecordRow)
        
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
            Me.columnBANK_CODE = New Global.System.Data.DataColumn("BANK_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_CODE)
            Me.columnBASE_AMOUNT_PAID = New Global.System.Data.DataColumn("BASE_AMOUNT_PAID", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_AMOUNT_PAID)
            Me.columnBASE_CARR_NET = New Global.System.Data.DataColumn("BASE_CARR_NET", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_CARR_NET)
            Me.columnBASE_CARR_TAX = New Global.System.Data.DataColumn("BASE_CARR_TAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_CARR_TAX)
            Me.columnBASE_NETVALUE_DISCOUNT = New Global.System.Data.DataColumn("BASE_NETVALUE_DISCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_NETVALUE_DISCOUNT)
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
            Me.columnCOURIER = New Global.System.Data.DataColumn("COURIER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURIER)
            Me.columnCURRENCY = New Global.System.Data.DataColumn("CURRENCY", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURRENCY)
            Me.columnCURRENCY_USED = New Global.System.Data.DataColumn("CURRENCY_USED", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURRENCY_USED)
            Me.columnCUST_DISC_RATE = New Global.System.Data.DataColumn("CUST_DISC_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_DISC_RATE)
            Me.columnCUST_ORDER_NUMBER = New Global.System.Data.DataColumn("CUST_ORDER_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_ORDER_NUMBER)
            Me.columnCUST_TEL_NUMBER = New Global.System.Data.DataColumn("CUST_TEL_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_TEL_NUMBER)
            Me.columnDEF_TAX_CODE = New Global.System.Data.DataColumn("DEF_TAX_CODE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEF_TAX_CODE)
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
            Me.columnDELIVERY_NAME = New Global.System.Data.DataColumn("DELIVERY_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVERY_NAME)
            Me.columnDESPATCH_DATE = New Global.System.Data.DataColumn("DESPATCH_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPATCH_DATE)
            Me.columnDISCOUNT_COMMENT1 = New Global.System.Data.DataColumn("DISCOUNT_COMMENT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT_COMMENT1)
            Me.columnDISCOUNT_COMMENT2 = New Global.System.Data.DataColumn("DISCOUNT_COMMENT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT_COMMENT2)
            Me.columnDISCOUNT_TYPE = New Global.System.Data.DataColumn("DISCOUNT_TYPE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT_TYPE)
            Me.columnDUNS_NUMBER = New Global.System.Data.DataColumn("DUNS_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUNS_NUMBER)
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
            Me.columnGLOBAL_DETAILS = New Global.System.Data.DataColumn("GLOBAL_DETAILS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLOBAL_DETAILS)
            Me.columnGLOBAL_NOM_CODE = New Global.System.Data.DataColumn("GLOBAL_NOM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLOBAL_NOM_CODE)
            Me.columnGLOBAL_TAX_CODE = New Global.System.Data.DataColumn("GLOBAL_TAX_CODE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLOBAL_TAX_CODE)
            Me.columnINTRASTAT_STATUS = New Global.System.Data.DataColumn("INTRASTAT_STATUS", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINTRASTAT_STATUS)
            Me.columnINVOICE_NUMBER = New Global.System.Data.DataColumn("INVOICE_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_NUMBER)
            Me.columnITEMS_NET = New Global.System.Data.DataColumn("ITEMS_NET", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEMS_NET)
            Me.columnLAST_NETVALUE_DISCOUNT = New Global.System.Data.DataColumn("LAST_NETVALUE_DISCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_NETVALUE_DISCOUNT)
            Me.columnITEMS_TAX = New Global.System.Data.DataColumn("ITEMS_TAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEMS_TAX)
            Me.columnLAST_UPDATED = New Global.System.Data.DataColumn("LAST_UPDATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_UPDATED)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnNETVALUE_DESCRIPTION = New Global.System.Data.DataColumn("NETVALUE_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETVALUE_DESCRIPTION)
            Me.columnNETVALUE_DISCOUNT = New Global.System.Data.DataColumn("NETVALUE_DISCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETVALUE_DISCOUNT)
            Me.columnNETVALUE_DISCOUNT_PERCENT = New Global.System.Data.DataColumn("NETVALUE_DISCOUNT_PERCENT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETVALUE_DISCOUNT_PERCENT)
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
            Me.columnPAYMENT_TAX_CODE = New Global.System.Data.DataColumn("PAYMENT_TAX_CODE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_TAX_CODE)
            Me.columnPAYMENT_TYPE = New Global.System.Data.DataColumn("PAYMENT_TYPE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_TYPE)
            Me.columnPRACTICE_SOLUTIONS_REFN = New Global.System.Data.DataColumn("PRACTICE_SOLUTIONS_REFN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRACTICE_SOLUTIONS_REFN)
            Me.columnPRINTED_CODE = New Global.System.Data.DataColumn("PRINTED_CODE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRINTED_CODE)
            Me.columnQUOTE_EXPIRY = New Global.System.Data.DataColumn("QUOTE_EXPIRY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUOTE_EXPIRY)
            Me.columnQUOTE_STATUS = New Global.System.Data.DataColumn("QUOTE_STATUS", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUOTE_STATUS)
            Me.columnRECORD_CREATE_DATE = New Global.System.Data.DataColumn("RECORD_CREATE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECORD_CREATE_DATE)
            Me.columnRECORD_DELETED = New Global.System.Data.DataColumn("RECORD_DELETED", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECORD_DELETED)
            Me.columnRECORD_MODIFY_DATE = New Global.System.Data.DataColumn("RECORD_MODIFY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECORD_MODIFY_DATE)
            Me.columnRECURRING_REFERENCE = New Global.System.Data.DataColumn("RECURRING_REFERENCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECURRING_REFERENCE)
            Me.columnSEND_VIA_EMAIL = New Global.System.Data.DataColumn("SEND_VIA_EMAIL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEND_VIA_EMAIL)
            Me.columnSETTLEMENT_DISC_RATE = New Global.System.Data.DataColumn("SETTLEMENT_DISC_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSETTLEMENT_DISC_RATE)
            Me.columnSETTLEMENT_DUE_DAYS = New Global.System.Data.DataColumn("SETTLEMENT_DUE_DAYS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSETTLEMENT_DUE_DAYS)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnTAKEN_BY = New Global.System.Data.DataColumn("TAKEN_BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAKEN_BY)
            Me.columnTOTAL_BYTES = New Global.System.Data.DataColumn("TOTAL_BYTES", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_BYTES)
            Me.columnUNALLOCATED_NETVALUE_DISCOUNT = New Global.System.Data.DataColumn("UNALLOCATED_NETVALUE_DISCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNALLOCATED_NETVALUE_DISCOUNT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnORDER_NUMBER}, true))
            Me.columnACCOUNT_REF.Caption = "Account Reference"
            Me.columnACCOUNT_REF.MaxLength = 8
            Me.columnADDRESS_1.Caption = "Customer Address 1"
            Me.columnADDRESS_1.MaxLength = 60
            Me.columnADDRESS_2.Caption = "Customer Address 2"
            Me.columnADDRESS_2.MaxLength = 60
            Me.columnADDRESS_3.Caption = "Customer Address 3"
            Me.columnADDRESS_3.MaxLength = 60
            Me.columnADDRESS_4.Caption = "Customer Address 4"
            Me.columnADDRESS_4.MaxLength = 60
            Me.columnADDRESS_5.Caption = "Customer Address 5"
            Me.columnADDRESS_5.MaxLength = 60
            Me.columnAMOUNT_PREPAID.Caption = "Amount Prepaid"
            Me.columnBANK_CODE.Caption = "Bank Posting Code"
            Me.columnBANK_CODE.MaxLength = 8
            Me.columnBASE_AMOUNT_PAID.Caption = "Base Amount Prepaid"
            Me.columnBASE_CARR_NET.Caption = "Base Carriage Net Amount"
            Me.columnBASE_CARR_TAX.Caption = "Base Carriage Tax Amount"
            Me.columnBASE_NETVALUE_DISCOUNT.Caption = "Base Net Value Discount Amount"
            Me.columnBASE_SETT_DISC_RATE.Caption = "Base Settlement Discount % Rate"
            Me.columnBASE_TOT_NET.Caption = "Base Net Amount (Goods but not carriage)"
            Me.columnBASE_TOT_TAX.Caption = "Base Tax Amount (Goods but not carriage)"
            Me.columnCARR_DEPT_NUMBER.Caption = "Carriage Department Number"
            Me.columnCARR_NET.Caption = "Carriage Net Amount"
            Me.columnCARR_NOM_CODE.Caption = "Carriage Nominal Code"
            Me.columnCARR_NOM_CODE.MaxLength = 8
            Me.columnCARR_TAX.Caption = "Carriage Tax Amount"
            Me.columnCARR_TAX_CODE.Caption = "Carriage Tax Code"
            Me.columnCONSIGNMENT_REF.Caption = "Consignment Reference"
            Me.columnCONSIGNMENT_REF.MaxLength = 30
            Me.columnCONTACT_NAME.Caption = "Customer Contact Name"
            Me.columnCONTACT_NAME.MaxLength = 30
            Me.columnCOURIER.Caption = "Courier Number"
            Me.columnCURRENCY.Caption = "Currency"
            Me.columnCURRENCY_USED.Caption = "Currency Used"
            Me.columnCUST_DISC_RATE.Caption = "Customer Discount"
            Me.columnCUST_ORDER_NUMBER.Caption = "Customer's Order Number"
            Me.columnCUST_ORDER_NUMBER.MaxLength = 30
            Me.columnCUST_TEL_NUMBER.Caption = "Customer's Telephone Number"
            Me.columnCUST_TEL_NUMBER.MaxLength = 30
            Me.columnDEF_TAX_CODE.Caption = "Default Tax Code"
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
            Me.columnDELIVERY_NAME.Caption = "Delivery Address Name"
            Me.columnDELIVERY_NAME.MaxLength = 60
            Me.columnDESPATCH_DATE.Caption = "Despatch Date"
            Me.columnDISCOUNT_COMMENT1.Caption = "Text Field For Additional Comments"
            Me.columnDISCOUNT_COMMENT1.MaxLength = 8
            Me.columnDISCOUNT_COMMENT2.Caption = "Text Field For Additional Comments"
            Me.columnDISCOUNT_COMMENT2.MaxLength = 8
            Me.columnDISCOUNT_TYPE.Caption = "Discount Type"
            Me.columnDUNS_NUMBER.Caption = "Duns Credit Reference Number"
            Me.columnDUNS_NUMBER.MaxLength = 9
            Me.columnEURO_GROSS.Caption = "Euro Gross Amount"
            Me.columnEURO_RATE.Caption = "Euro Rate"
            Me.columnEXTERNAL_USAGE.Caption = "Number of External Usages"
            Me.columnFIRST_ITEM.Caption = "Record Number of First SOP Item"
            Me.columnFOREIGN_GROSS.Caption = "Foreign Gross Amount"
            Me.columnFOREIGN_RATE.Caption = "Foreign Rate for Euro Currency"
            Me.columnGLOBAL_DEPT_NUMBER.Caption = "Global Department Number"
            Me.columnGLOBAL_DETAILS.Caption = "Global Details"
            Me.columnGLOBAL_DETAILS.MaxLength = 60
            Me.columnGLOBAL_NOM_CODE.Caption = "Global Nominal Code"
            Me.columnGLOBAL_NOM_CODE.MaxLength = 8
            Me.columnGLOBAL_TAX_CODE.Caption = "Global Tax Code"
            Me.columnINTRASTAT_STATUS.Caption = "Intrastat Reconciled Status"
            Me.columnINVOICE_NUMBER.Caption = "Invoice Number"
            Me.columnINVOICE_NUMBER.MaxLength = 4
            Me.columnITEMS_NET.Caption = "Net Amount (Goods but not carriage)"
            Me.columnLAST_NETVALUE_DISCOUNT.Caption = "Last Net Value Discount amount"
            Me.columnITEMS_TAX.Caption = "Tax Amount (Goods but not carriage)"
            Me.columnLAST_UPDATED.Caption = "Last" & Global.Microsoft.VisualBasic.ChrW(160) & "Updated Date"
            Me.columnNAME.Caption = "Customer Account Name"
            Me.columnNAME.MaxLength = 60
            Me.columnNETVALUE_DESCRIPTION.Caption = "Net Value Discount Description"
            Me.columnNETVALUE_DESCRIPTION.MaxLength = 60
            Me.columnNETVALUE_DISCOUNT.Caption = "Net Value Discount Amount"
            Me.columnNETVALUE_DISCOUNT_PERCENT.Caption = "Net Value Discount Percentage"
            Me.columnNOTES_1.Caption = "Notes 1"
            Me.columnNOTES_1.MaxLength = 60
            Me.columnNOTES_2.Caption = "Notes 2"
            Me.columnNOTES_2.MaxLength = 60
            Me.columnNOTES_3.Caption = "Notes 3"
            Me.columnNOTES_3.MaxLength = 60
            Me.columnORDER_DATE.Caption = "Order Date"
            Me.columnORDER_NUMBER.AllowDBNull = false
            Me.columnORDER_NUMBER.Unique = true
            Me.columnORDER_NUMBER.Caption = "Order Number Limited to 7 digits"
            Me.columnORDER_TYPE.Caption = "Order Type Code"
            Me.columnPAYMENT_REF.Caption = "Payment Reference"
            Me.columnPAYMENT_REF.MaxLength = 8
            Me.columnPAYMENT_TAX_CODE.Caption = "Payment Tax Code"
            Me.columnPAYMENT_TYPE.Caption = "Payment Type (SR/SA)"
            Me.columnPRACTICE_SOLUTIONS_REFN.Caption = "Sage Practice Solutions Reference"
            Me.columnPRACTICE_SOLUTIONS_REFN.MaxLength = 60
            Me.columnPRINTED_CODE.Caption = "Printed Flag - Yes/No"
            Me.columnQUOTE_EXPIRY.Caption = "The expiry date of the quotation"
            Me.columnQUOTE_STATUS.Caption = "The status of the quotation"
            Me.columnRECORD_CREATE_DATE.Caption = "Date and time when the record was created"
            Me.columnRECORD_DELETED.Caption = "Flag denoting if the record has been deleted"
            Me.columnRECORD_MODIFY_DATE.Caption = "Date and time when the record was modified"
            Me.columnRECURRING_REFERENCE.Caption = "Recurring Reference"
            Me.columnRECURRING_REFERENCE.MaxLength = 11
            Me.columnSEND_VIA_EMAIL.Caption = "Flag To Set Sop Output To Email"
            Me.columnSETTLEMENT_DISC_RATE.Caption = "Settlement Discount % Rate"
            Me.columnSETTLEMENT_DUE_DAYS.Caption = "Settlement Days"
            Me.columnSTATUS.Caption = "Order Status Code"
            Me.columnTAKEN_BY.Caption = "Order Taken By"
            Me.columnTAKEN_BY.MaxLength = 60
            Me.columnTOTAL_BYTES.Caption = ""
            Me.columnUNALLOCATED_NETVALUE_DISCOUNT.Caption = "Unallocated Net Value Discount amount"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSopRecordRow() As SopRecordRow
            Return CType(Me.NewRow,SopRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SopRecordRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SopRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SopRecordRowChangedEvent) Is Nothing) Then
                RaiseEvent SopRecordRowChanged(Me, New SopRecordRowChangeEvent(CType(e.Row,SopRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SopRecordRowChangingEvent) Is Nothing) Then
                RaiseEvent SopRecordRowChanging(Me, New SopRecordRowChangeEvent(CType(e.Row,SopRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SopRecordRowDeletedEvent) Is Nothing) Then
                RaiseEvent SopRecordRowDeleted(Me, New SopRecordRowChangeEvent(CType(e.Row,SopRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SopRecordRowDeletingEvent) Is Nothing) Then
                RaiseEvent SopRecordRowDeleting(Me, New SopRecordRowChangeEvent(CType(e.Row,SopRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSopRecordRow(ByVal row As SopRecordRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
