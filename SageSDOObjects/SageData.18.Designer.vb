Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PurchaseRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of PurchaseRecordRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnACCOUNT_MANAGER = New Global.System.Data.DataColumn("ACCOUNT_MANAGER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_MANAGER)
            Me.columnACCOUNT_ON_HOLD = New Global.System.Data.DataColumn("ACCOUNT_ON_HOLD", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_ON_HOLD)
            Me.columnACCOUNT_OPENED = New Global.System.Data.DataColumn("ACCOUNT_OPENED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_OPENED)
            Me.columnACCOUNT_REF = New Global.System.Data.DataColumn("ACCOUNT_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_REF)
            Me.columnACCOUNT_STATUS = New Global.System.Data.DataColumn("ACCOUNT_STATUS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_STATUS)
            Me.columnACCOUNT_TYPE = New Global.System.Data.DataColumn("ACCOUNT_TYPE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_TYPE)
            Me.columnACCOUNT_TYPE_CUSTOMER = New Global.System.Data.DataColumn("ACCOUNT_TYPE_CUSTOMER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_TYPE_CUSTOMER)
            Me.columnACCOUNT_TYPE_DONOR = New Global.System.Data.DataColumn("ACCOUNT_TYPE_DONOR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_TYPE_DONOR)
            Me.columnACCOUNT_TYPE_MEMBER = New Global.System.Data.DataColumn("ACCOUNT_TYPE_MEMBER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_TYPE_MEMBER)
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
            Me.columnANALYSIS_1 = New Global.System.Data.DataColumn("ANALYSIS_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANALYSIS_1)
            Me.columnANALYSIS_2 = New Global.System.Data.DataColumn("ANALYSIS_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANALYSIS_2)
            Me.columnANALYSIS_3 = New Global.System.Data.DataColumn("ANALYSIS_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANALYSIS_3)
            Me.columnAVERAGE_PAY_DAYS = New Global.System.Data.DataColumn("AVERAGE_PAY_DAYS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVERAGE_PAY_DAYS)
            Me.columnBACS = New Global.System.Data.DataColumn("BACS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBACS)
            Me.columnBACS_REFERENCE = New Global.System.Data.DataColumn("BACS_REFERENCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBACS_REFERENCE)
            Me.columnBALANCE = New Global.System.Data.DataColumn("BALANCE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBALANCE)
            Me.columnBANK_ACCOUNT_NAME = New Global.System.Data.DataColumn("BANK_ACCOUNT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ACCOUNT_NAME)
            Me.columnBANK_ACCOUNT_NUMBER = New Global.System.Data.DataColumn("BANK_ACCOUNT_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ACCOUNT_NUMBER)
            Me.columnBANK_ADDITIONAL_REF1 = New Global.System.Data.DataColumn("BANK_ADDITIONAL_REF1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ADDITIONAL_REF1)
            Me.columnBANK_ADDITIONAL_REF2 = New Global.System.Data.DataColumn("BANK_ADDITIONAL_REF2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ADDITIONAL_REF2)
            Me.columnBANK_ADDITIONAL_REF3 = New Global.System.Data.DataColumn("BANK_ADDITIONAL_REF3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ADDITIONAL_REF3)
            Me.columnBANK_ADDRESS_1 = New Global.System.Data.DataColumn("BANK_ADDRESS_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ADDRESS_1)
            Me.columnBANK_ADDRESS_2 = New Global.System.Data.DataColumn("BANK_ADDRESS_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ADDRESS_2)
            Me.columnBANK_ADDRESS_3 = New Global.System.Data.DataColumn("BANK_ADDRESS_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ADDRESS_3)
            Me.columnBANK_ADDRESS_4 = New Global.System.Data.DataColumn("BANK_ADDRESS_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ADDRESS_4)
            Me.columnBANK_ADDRESS_5 = New Global.System.Data.DataColumn("BANK_ADDRESS_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ADDRESS_5)
            Me.columnBANK_BICSWIFT = New Global.System.Data.DataColumn("BANK_BICSWIFT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_BICSWIFT)
            Me.columnBANK_IBAN = New Global.System.Data.DataColumn("BANK_IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_IBAN)
            Me.columnBANK_NAME = New Global.System.Data.DataColumn("BANK_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_NAME)
            Me.columnBANK_ROLL_NUMBER = New Global.System.Data.DataColumn("BANK_ROLL_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ROLL_NUMBER)
            Me.columnBANK_SORT_CODE = New Global.System.Data.DataColumn("BANK_SORT_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_SORT_CODE)
            Me.columnBUILD_SOCIETY_REF = New Global.System.Data.DataColumn("BUILD_SOCIETY_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUILD_SOCIETY_REF)
            Me.columnBUILDING_SOCIETY = New Global.System.Data.DataColumn("BUILDING_SOCIETY", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUILDING_SOCIETY)
            Me.columnCAN_APPLY_CHARGES = New Global.System.Data.DataColumn("CAN_APPLY_CHARGES", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAN_APPLY_CHARGES)
            Me.columnCONTACT_NAME = New Global.System.Data.DataColumn("CONTACT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT_NAME)
            Me.columnCOUNTRY_CODE = New Global.System.Data.DataColumn("COUNTRY_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_CODE)
            Me.columnCREDIT_APP_RECEIVED = New Global.System.Data.DataColumn("CREDIT_APP_RECEIVED", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_APP_RECEIVED)
            Me.columnCREDIT_APPLIED_FOR = New Global.System.Data.DataColumn("CREDIT_APPLIED_FOR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_APPLIED_FOR)
            Me.columnCREDIT_BF = New Global.System.Data.DataColumn("CREDIT_BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_BF)
            Me.columnCREDIT_BUREAU = New Global.System.Data.DataColumn("CREDIT_BUREAU", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_BUREAU)
            Me.columnCREDIT_CARD_NO = New Global.System.Data.DataColumn("CREDIT_CARD_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_CARD_NO)
            Me.columnCREDIT_CF = New Global.System.Data.DataColumn("CREDIT_CF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_CF)
            Me.columnCREDIT_LIMIT = New Global.System.Data.DataColumn("CREDIT_LIMIT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_LIMIT)
            Me.columnCREDIT_MTH1 = New Global.System.Data.DataColumn("CREDIT_MTH1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_MTH1)
            Me.columnCREDIT_MTH10 = New Global.System.Data.DataColumn("CREDIT_MTH10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_MTH10)
            Me.columnCREDIT_MTH11 = New Global.System.Data.DataColumn("CREDIT_MTH11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_MTH11)
            Me.columnCREDIT_MTH12 = New Global.System.Data.DataColumn("CREDIT_MTH12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_MTH12)
            Me.columnCREDIT_MTH2 = New Global.System.Data.DataColumn("CREDIT_MTH2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_MTH2)
            Me.columnCREDIT_MTH3 = New Global.System.Data.DataColumn("CREDIT_MTH3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_MTH3)
            Me.columnCREDIT_MTH4 = New Global.System.Data.DataColumn("CREDIT_MTH4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_MTH4)
            Me.columnCREDIT_MTH5 = New Global.System.Data.DataColumn("CREDIT_MTH5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_MTH5)
            Me.columnCREDIT_MTH6 = New Global.System.Data.DataColumn("CREDIT_MTH6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_MTH6)
            Me.columnCREDIT_MTH7 = New Global.System.Data.DataColumn("CREDIT_MTH7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_MTH7)
            Me.columnCREDIT_MTH8 = New Global.System.Data.DataColumn("CREDIT_MTH8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_MTH8)
            Me.columnCREDIT_MTH9 = New Global.System.Data.DataColumn("CREDIT_MTH9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_MTH9)
            Me.columnCREDIT_POSITION = New Global.System.Data.DataColumn("CREDIT_POSITION", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_POSITION)
            Me.columnCREDIT_REFERENCE = New Global.System.Data.DataColumn("CREDIT_REFERENCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_REFERENCE)
            Me.columnCURRENCY = New Global.System.Data.DataColumn("CURRENCY", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURRENCY)
            Me.columnDATE_CREDIT_APP_RECEIVED = New Global.System.Data.DataColumn("DATE_CREDIT_APP_RECEIVED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_CREDIT_APP_RECEIVED)
            Me.columnDECLARATION_VALID_FROM = New Global.System.Data.DataColumn("DECLARATION_VALID_FROM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDECLARATION_VALID_FROM)
            Me.columnDEF_NOM_CODE = New Global.System.Data.DataColumn("DEF_NOM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEF_NOM_CODE)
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
            Me.columnDEL_CONTACT_NAME = New Global.System.Data.DataColumn("DEL_CONTACT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEL_CONTACT_NAME)
            Me.columnDEL_FAX = New Global.System.Data.DataColumn("DEL_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEL_FAX)
            Me.columnDEL_NAME = New Global.System.Data.DataColumn("DEL_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEL_NAME)
            Me.columnDEL_TELEPHONE = New Global.System.Data.DataColumn("DEL_TELEPHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEL_TELEPHONE)
            Me.columnDELETED_FLAG = New Global.System.Data.DataColumn("DELETED_FLAG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELETED_FLAG)
            Me.columnDEPT_NUMBER = New Global.System.Data.DataColumn("DEPT_NUMBER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT_NUMBER)
            Me.columnDISCOUNT_RATE = New Global.System.Data.DataColumn("DISCOUNT_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT_RATE)
            Me.columnDISCOUNT_TYPE = New Global.System.Data.DataColumn("DISCOUNT_TYPE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT_TYPE)
            Me.columnDUNS_NUMBER = New Global.System.Data.DataColumn("DUNS_NUMBER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUNS_NUMBER)
            Me.columnE_MAIL = New Global.System.Data.DataColumn("E_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_MAIL)
            Me.columnEC_CODE = New Global.System.Data.DataColumn("EC_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEC_CODE)
            Me.columnEXTERNAL_USAGE = New Global.System.Data.DataColumn("EXTERNAL_USAGE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTERNAL_USAGE)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnFIRST_HEADER = New Global.System.Data.DataColumn("FIRST_HEADER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_HEADER)
            Me.columnFIRST_INVOICE = New Global.System.Data.DataColumn("FIRST_INVOICE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_INVOICE)
            Me.columnGIFT_AID_ENABLED = New Global.System.Data.DataColumn("GIFT_AID_ENABLED", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGIFT_AID_ENABLED)
            Me.columnHOLD_MAIL = New Global.System.Data.DataColumn("HOLD_MAIL", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHOLD_MAIL)
            Me.columnINACTIVE = New Global.System.Data.DataColumn("INACTIVE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINACTIVE)
            Me.columnINVOICE_BF = New Global.System.Data.DataColumn("INVOICE_BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_BF)
            Me.columnINVOICE_CF = New Global.System.Data.DataColumn("INVOICE_CF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_CF)
            Me.columnINVOICE_MTH1 = New Global.System.Data.DataColumn("INVOICE_MTH1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_MTH1)
            Me.columnINVOICE_MTH10 = New Global.System.Data.DataColumn("INVOICE_MTH10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_MTH10)
            Me.columnINVOICE_MTH11 = New Global.System.Data.DataColumn("INVOICE_MTH11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_MTH11)
            Me.columnINVOICE_MTH12 = New Global.System.Data.DataColumn("INVOICE_MTH12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_MTH12)
            Me.columnINVOICE_MTH2 = New Global.System.Data.DataColumn("INVOICE_MTH2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_MTH2)
            Me.columnINVOICE_MTH3 = New Global.System.Data.DataColumn("INVOICE_MTH3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_MTH3)
            Me.columnINVOICE_MTH4 = New Global.System.Data.DataColumn("INVOICE_MTH4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_MTH4)
            Me.columnINVOICE_MTH5 = New Global.System.Data.DataColumn("INVOICE_MTH5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_MTH5)
            Me.columnINVOICE_MTH6 = New Global.System.Data.DataColumn("INVOICE_MTH6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_MTH6)
            Me.columnINVOICE_MTH7 = New Global.System.Data.DataColumn("INVOICE_MTH7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_MTH7)
            Me.columnINVOICE_MTH8 = New Global.System.Data.DataColumn("INVOICE_MTH8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_MTH8)
            Me.columnINVOICE_MTH9 = New Global.System.Data.DataColumn("INVOICE_MTH9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_MTH9)
            Me.columnLAST_CREDIT_REV = New Global.System.Data.DataColumn("LAST_CREDIT_REV", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_CREDIT_REV)
            Me.columnLAST_HEADER = New Global.System.Data.DataColumn("LAST_HEADER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_HEADER)
            Me.columnLAST_INV_DATE = New Global.System.Data.DataColumn("LAST_INV_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_INV_DATE)
            Me.columnLAST_PAY_DATE = New Global.System.Data.DataColumn("LAST_PAY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_PAY_DATE)
            Me.columnLAST_UPDATED = New Global.System.Data.DataColumn("LAST_UPDATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_UPDATED)
            Me.columnMEMBER_REMINDER_DATE = New Global.System.Data.DataColumn("MEMBER_REMINDER_DATE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMBER_REMINDER_DATE)
            Me.columnMEMBER_RENEWAL_DATE = New Global.System.Data.DataColumn("MEMBER_RENEWAL_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMBER_RENEWAL_DATE)
            Me.columnMEMBER_SINCET = New Global.System.Data.DataColumn("MEMBER_SINCET", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMBER_SINCET)
            Me.columnMEMO_OFFSET = New Global.System.Data.DataColumn("MEMO_OFFSET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMO_OFFSET)
            Me.columnMEMO_SIZE = New Global.System.Data.DataColumn("MEMO_SIZE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMO_SIZE)
            Me.columnMODIFY = New Global.System.Data.DataColumn("MODIFY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMODIFY)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnNEXT_CREDIT_REV = New Global.System.Data.DataColumn("NEXT_CREDIT_REV", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEXT_CREDIT_REV)
            Me.columnNO_OF_HEADER = New Global.System.Data.DataColumn("NO_OF_HEADER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_OF_HEADER)
            Me.columnOVERRIDE_PRODUCT_NOMINAL = New Global.System.Data.DataColumn("OVERRIDE_PRODUCT_NOMINAL", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOVERRIDE_PRODUCT_NOMINAL)
            Me.columnOVERRIDE_PRODUCT_TAX = New Global.System.Data.DataColumn("OVERRIDE_PRODUCT_TAX", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOVERRIDE_PRODUCT_TAX)
            Me.columnPAYMENT_BF = New Global.System.Data.DataColumn("PAYMENT_BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_BF)
            Me.columnPAYMENT_CF = New Global.System.Data.DataColumn("PAYMENT_CF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_CF)
            Me.columnPAYMENT_DUE_DAYS = New Global.System.Data.DataColumn("PAYMENT_DUE_DAYS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_DUE_DAYS)
            Me.columnPAYMENT_MTH1 = New Global.System.Data.DataColumn("PAYMENT_MTH1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_MTH1)
            Me.columnPAYMENT_MTH10 = New Global.System.Data.DataColumn("PAYMENT_MTH10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_MTH10)
            Me.columnPAYMENT_MTH11 = New Global.System.Data.DataColumn("PAYMENT_MTH11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_MTH11)
            Me.columnPAYMENT_MTH12 = New Global.System.Data.DataColumn("PAYMENT_MTH12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_MTH12)
            Me.columnPAYMENT_MTH2 = New Global.System.Data.DataColumn("PAYMENT_MTH2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_MTH2)
            Me.columnPAYMENT_MTH3 = New Global.System.Data.DataColumn("PAYMENT_MTH3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_MTH3)
            Me.columnPAYMENT_MTH4 = New Global.System.Data.DataColumn("PAYMENT_MTH4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_MTH4)
            Me.columnPAYMENT_MTH5 = New Global.System.Data.DataColumn("PAYMENT_MTH5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_MTH5)
            Me.columnPAYMENT_MTH6 = New Global.System.Data.DataColumn("PAYMENT_MTH6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_MTH6)
            Me.columnPAYMENT_MTH7 = New Global.System.Data.DataColumn("PAYMENT_MTH7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_MTH7)
            Me.columnPAYMENT_MTH8 = New Global.System.Data.DataColumn("PAYMENT_MTH8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_MTH8)
            Me.columnPAYMENT_MTH9 = New Global.System.Data.DataColumn("PAYMENT_MTH9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_MTH9)
            Me.columnPRICE_LIST_REF = New Global.System.Data.DataColumn("PRICE_LIST_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_LIST_REF)
            Me.columnPRIOR_YEAR = New Global.System.Data.DataColumn("PRIOR_YEAR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YEAR)
            Me.columnPRIORITY_SUPPLIER = New Global.System.Data.DataColumn("PRIORITY_SUPPLIER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIORITY_SUPPLIER)
            Me.columnRECORD_CREATE_DATE = New Global.System.Data.DataColumn("RECORD_CREATE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECORD_CREATE_DATE)
            Me.columnRECORD_DELETED = New Global.System.Data.DataColumn("RECORD_DELETED", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECORD_DELETED)
            Me.columnRECORD_MODIFY_DATE = New Global.System.Data.DataColumn("RECORD_MODIFY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECORD_MODIFY_DATE)
            Me.columnSALES_REP = New Global.System.Data.DataColumn("SALES_REP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_REP)
            Me.columnSEND_INVOICES_ELECTRONICALLY = New Global.System.Data.DataColumn("SEND_INVOICES_ELECTRONICALLY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEND_INVOICES_ELECTRONICALLY)
            Me.columnSEND_LETTERS_ELECTRONICALLY = New Global.System.Data.DataColumn("SEND_LETTERS_ELECTRONICALLY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEND_LETTERS_ELECTRONICALLY)
            Me.columnSETTLEMENT_DISC_RATE = New Global.System.Data.DataColumn("SETTLEMENT_DISC_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSETTLEMENT_DISC_RATE)
            Me.columnSETTLEMENT_DUE_DAYS = New Global.System.Data.DataColumn("SETTLEMENT_DUE_DAYS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSETTLEMENT_DUE_DAYS)
            Me.columnTELEPHONE = New Global.System.Data.DataColumn("TELEPHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELEPHONE)
            Me.columnTELEPHONE_2 = New Global.System.Data.DataColumn("TELEPHONE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELEPHONE_2)
            Me.columnTERMS = New Global.System.Data.DataColumn("TERMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTERMS)
            Me.columnTERMS_AGREED_FLAG = New Global.System.Data.DataColumn("TERMS_AGREED_FLAG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTERMS_AGREED_FLAG)
            Me.columnTRADE_CONTACT = New Global.System.Data.DataColumn("TRADE_CONTACT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRADE_CONTACT)
            Me.columnTURNOVER_MTD = New Global.System.Data.DataColumn("TURNOVER_MTD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTURNOVER_MTD)
            Me.columnTURNOVER_YTD = New Global.System.Data.DataColumn("TURNOVER_YTD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTURNOVER_YTD)
            Me.columnVAT_REG_NUMBER = New Global.System.Data.DataColumn("VAT_REG_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAT_REG_NUMBER)
            Me.columnWWW = New Global.System.Data.DataColumn("WWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWWW)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnACCOUNT_REF}, true))
            Me.columnACCOUNT_MANAGER.Caption = "Name of Account Manager"
            Me.columnACCOUNT_MANAGER.MaxLength = 60
            Me.columnACCOUNT_ON_HOLD.Caption = "Account On Hold"
            Me.columnACCOUNT_OPENED.Caption = "Date Account Opened"
            Me.columnACCOUNT_REF.AllowDBNull = false
            Me.columnACCOUNT_REF.Unique = true
            Me.columnACCOUNT_REF.Caption = "Account Reference"
            Me.columnACCOUNT_REF.MaxLength = 8
            Me.columnACCOUNT_STATUS.Caption = "Account Status"
            Me.columnACCOUNT_TYPE.Caption = "Account Type"
            Me.columnACCOUNT_TYPE_CUSTOMER.Caption = "Account Type Customer"
            Me.columnACCOUNT_TYPE_DONOR.Caption = "Account Type Donor"
            Me.columnACCOUNT_TYPE_MEMBER.Caption = "Account Type Member"
            Me.columnADDRESS_1.Caption = "Account Address Line 1"
            Me.columnADDRESS_1.MaxLength = 60
            Me.columnADDRESS_2.Caption = "Account Address Line 2"
            Me.columnADDRESS_2.MaxLength = 60
            Me.columnADDRESS_3.Caption = "Account Address Line 3"
            Me.columnADDRESS_3.MaxLength = 60
            Me.columnADDRESS_4.Caption = "Account Address Line 4"
            Me.columnADDRESS_4.MaxLength = 60
            Me.columnADDRESS_5.Caption = "Account Address Line 5"
            Me.columnADDRESS_5.MaxLength = 60
            Me.columnANALYSIS_1.Caption = "Analysis 1"
            Me.columnANALYSIS_1.MaxLength = 30
            Me.columnANALYSIS_2.Caption = "Analysis 2"
            Me.columnANALYSIS_2.MaxLength = 30
            Me.columnANALYSIS_3.Caption = "Analysis 3"
            Me.columnANALYSIS_3.MaxLength = 30
            Me.columnAVERAGE_PAY_DAYS.Caption = "Average Time To Pay"
            Me.columnBACS.Caption = "BACS Online Receipts Flag"
            Me.columnBACS_REFERENCE.Caption = "Reference for BACS Transfer"
            Me.columnBACS_REFERENCE.MaxLength = 60
            Me.columnBALANCE.Caption = "Balance"
            Me.columnBANK_ACCOUNT_NAME.Caption = "Bank Account Name"
            Me.columnBANK_ACCOUNT_NAME.MaxLength = 60
            Me.columnBANK_ACCOUNT_NUMBER.Caption = "Bank Account Number"
            Me.columnBANK_ACCOUNT_NUMBER.MaxLength = 20
            Me.columnBANK_ADDITIONAL_REF1.Caption = "Bank Additional Ref 1"
            Me.columnBANK_ADDITIONAL_REF1.MaxLength = 60
            Me.columnBANK_ADDITIONAL_REF2.Caption = "Bank Additional Ref 2"
            Me.columnBANK_ADDITIONAL_REF2.MaxLength = 60
            Me.columnBANK_ADDITIONAL_REF3.Caption = "Bank Additional Ref 3"
            Me.columnBANK_ADDITIONAL_REF3.MaxLength = 60
            Me.columnBANK_ADDRESS_1.Caption = "Bank Address 1"
            Me.columnBANK_ADDRESS_1.MaxLength = 60
            Me.columnBANK_ADDRESS_2.Caption = "Bank Address 2"
            Me.columnBANK_ADDRESS_2.MaxLength = 60
            Me.columnBANK_ADDRESS_3.Caption = "Bank Address 3"
            Me.columnBANK_ADDRESS_3.MaxLength = 60
            Me.columnBANK_ADDRESS_4.Caption = "Bank Address 4"
            Me.columnBANK_ADDRESS_4.MaxLength = 60
            Me.columnBANK_ADDRESS_5.Caption = "Bank Address 5"
            Me.columnBANK_ADDRESS_5.MaxLength = 60
            Me.columnBANK_BICSWIFT.Caption = "Bank BIC/Swift"
            Me.columnBANK_BICSWIFT.MaxLength = 60
            Me.columnBANK_IBAN.Caption = "Bank IBAN Number"
            Me.columnBANK_IBAN.MaxLength = 60
            Me.columnBANK_NAME.Caption = "Bank Name"
            Me.columnBANK_NAME.MaxLength = 60
            Me.columnBANK_ROLL_NUMBER.Caption = "Bank Roll Number"
            Me.columnBANK_ROLL_NUMBER.MaxLength = 60
            Me.columnBANK_SORT_CODE.Caption = "Bank Sort Code"
            Me.columnBANK_SORT_CODE.MaxLength = 10
            Me.columnBUILD_SOCIETY_REF.Caption = "Reference for Building Society Transfer"
            Me.columnBUILD_SOCIETY_REF.MaxLength = 60
            Me.columnBUILDING_SOCIETY.Caption = "Account uses Building Society"
            Me.columnCAN_APPLY_CHARGES.Caption = "Can Charge Credit"
            Me.columnCONTACT_NAME.Caption = "Contact Name"
            Me.columnCONTACT_NAME.MaxLength = 30
            Me.columnCOUNTRY_CODE.Caption = "Country Code"
            Me.columnCOUNTRY_CODE.MaxLength = 2
            Me.columnCREDIT_APP_RECEIVED.Caption = "True if Credit Application Received"
            Me.columnCREDIT_APPLIED_FOR.Caption = "Date Credit Applied For"
            Me.columnCREDIT_BF.Caption = "Credits Brought Forward"
            Me.columnCREDIT_BUREAU.Caption = "Credit Bureau Used"
            Me.columnCREDIT_CARD_NO.Caption = "Credit Card Number"
            Me.columnCREDIT_CARD_NO.MaxLength = 30
            Me.columnCREDIT_CF.Caption = "Credits Carried Forward"
            Me.columnCREDIT_LIMIT.Caption = "Credit Limit"
            Me.columnCREDIT_MTH1.Caption = "Credit Month 1"
            Me.columnCREDIT_MTH10.Caption = "Credit Month 10"
            Me.columnCREDIT_MTH11.Caption = "Credit Month 11"
            Me.columnCREDIT_MTH12.Caption = "Credit Month 12"
            Me.columnCREDIT_MTH2.Caption = "Credit Month 2"
            Me.columnCREDIT_MTH3.Caption = "Credit Month 3"
            Me.columnCREDIT_MTH4.Caption = "Credit Month 4"
            Me.columnCREDIT_MTH5.Caption = "Credit Month 5"
            Me.columnCREDIT_MTH6.Caption = "Credit Month 6"
            Me.columnCREDIT_MTH7.Caption = "Credit Month 7"
            Me.columnCREDIT_MTH8.Caption = "Credit Month 8"
            Me.columnCREDIT_MTH9.Caption = "Credit Month 9"
            Me.columnCREDIT_POSITION.Caption = "Credit Position"
            Me.columnCREDIT_REFERENCE.Caption = "Credit Bureau Reference"
            Me.columnCREDIT_REFERENCE.MaxLength = 60
            Me.columnCURRENCY.Caption = "Currency"
            Me.columnDATE_CREDIT_APP_RECEIVED.Caption = "Date Credit Application Received"
            Me.columnDECLARATION_VALID_FROM.Caption = "Donor Declaration Valid From"
            Me.columnDEF_NOM_CODE.Caption = "Default Nominal Code"
            Me.columnDEF_NOM_CODE.MaxLength = 8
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
            Me.columnDEL_CONTACT_NAME.Caption = "Delivery Contact Name"
            Me.columnDEL_CONTACT_NAME.MaxLength = 30
            Me.columnDEL_FAX.Caption = "Delivery Fax Number"
            Me.columnDEL_FAX.MaxLength = 30
            Me.columnDEL_NAME.Caption = "Delivery Name"
            Me.columnDEL_NAME.MaxLength = 60
            Me.columnDEL_TELEPHONE.Caption = "Delivery Telephone Number"
            Me.columnDEL_TELEPHONE.MaxLength = 30
            Me.columnDELETED_FLAG.Caption = "Reserved for Future Use"
            Me.columnDEPT_NUMBER.Caption = "Department Number"
            Me.columnDISCOUNT_RATE.Caption = "Discount Rate"
            Me.columnDISCOUNT_TYPE.Caption = "Discount Type - Not Applicable to Supplier Records"
            Me.columnDUNS_NUMBER.Caption = "Duns Number"
            Me.columnE_MAIL.Caption = "EMail Address"
            Me.columnE_MAIL.MaxLength = 255
            Me.columnEC_CODE.Caption = "EC Member Code"
            Me.columnEC_CODE.MaxLength = 3
            Me.columnEXTERNAL_USAGE.Caption = "Number of External Usages for this Record"
            Me.columnFAX.Caption = "Fax Number"
            Me.columnFAX.MaxLength = 30
            Me.columnFIRST_HEADER.Caption = "Record Number of First Transaction"
            Me.columnFIRST_INVOICE.Caption = "First Invoice Date"
            Me.columnGIFT_AID_ENABLED.Caption = "Gift aid is enabled"
            Me.columnHOLD_MAIL.Caption = "Restrict Mail"
            Me.columnINACTIVE.Caption = "Inactive Account"
            Me.columnINVOICE_BF.Caption = "Invoices Brought Forward"
            Me.columnINVOICE_CF.Caption = "Invoices Carry Forward"
            Me.columnINVOICE_MTH1.Caption = "Invoices Month 1"
            Me.columnINVOICE_MTH10.Caption = "Invoices Month 10"
            Me.columnINVOICE_MTH11.Caption = "Invoices Month 11"
            Me.columnINVOICE_MTH12.Caption = "Invoices Month 12"
            Me.columnINVOICE_MTH2.Caption = "Invoices Month 2"
            Me.columnINVOICE_MTH3.Caption = "Invoices Month 3"
            Me.columnINVOICE_MTH4.Caption = "Invoices Month 4"
            Me.columnINVOICE_MTH5.Caption = "Invoices Month 5"
            Me.columnINVOICE_MTH6.Caption = "Invoices Month 6"
            Me.columnINVOICE_MTH7.Caption = "Invoices Month 7"
            Me.columnINVOICE_MTH8.Caption = "Invoices Month 8"
            Me.columnINVOICE_MTH9.Caption = "Invoices Month 9"
            Me.columnLAST_CREDIT_REV.Caption = "Date Last Credit Review"
            Me.columnLAST_HEADER.Caption = "Record Number of Last Transaction"
            Me.columnLAST_INV_DATE.Caption = "Last Invoice Date"
            Me.columnLAST_PAY_DATE.Caption = "Last Payment Date"
            Me.columnLAST_UPDATED.Caption = "Last" & Global.Microsoft.VisualBasic.ChrW(160) & "Updated Date"
            Me.columnMEMBER_REMINDER_DATE.Caption = "Member Reminder Date"
            Me.columnMEMBER_RENEWAL_DATE.Caption = "Member Renewal Date"
            Me.columnMEMBER_SINCET.Caption = "Member Since"
            Me.columnMEMO_OFFSET.Caption = "Offset in Credit Memo File"
            Me.columnMEMO_SIZE.Caption = "Size of Memo in bytes"
            Me.columnMODIFY.Caption = "Modified Count"
            Me.columnNAME.Caption = "Account Name"
            Me.columnNAME.MaxLength = 60
            Me.columnNEXT_CREDIT_REV.Caption = "Date Next Credit Review"
            Me.columnNO_OF_HEADER.Caption = "Number of Transactions"
            Me.columnOVERRIDE_PRODUCT_NOMINAL.Caption = "Override Product Nominal Code in Invoicing"
            Me.columnOVERRIDE_PRODUCT_TAX.Caption = "Override Product Tax Code in Invoicing"
            Me.columnPAYMENT_BF.Caption = "Payments Brought Forward"
            Me.columnPAYMENT_CF.Caption = "Payments Carry Forward"
            Me.columnPAYMENT_DUE_DAYS.Caption = "Payment Due Days"
            Me.columnPAYMENT_MTH1.Caption = "Payments Month 1"
            Me.columnPAYMENT_MTH10.Caption = "Payments Month 10"
            Me.columnPAYMENT_MTH11.Caption = "Payments Month 11"
            Me.columnPAYMENT_MTH12.Caption = "Payments Month 12"
            Me.columnPAYMENT_MTH2.Caption = "Payments Month 2"
            Me.columnPAYMENT_MTH3.Caption = "Payments Month 3"
            Me.columnPAYMENT_MTH4.Caption = "Payments Month 4"
            Me.columnPAYMENT_MTH5.Caption = "Payments Month 5"
            Me.columnPAYMENT_MTH6.Caption = "Payments Month 6"
            Me.columnPAYMENT_MTH7.Caption = "Payments Month 7"
            Me.columnPAYMENT_MTH8.Caption = "Payments Month 8"
            Me.columnPAYMENT_MTH9.Caption = "Payments Month 9"
            Me.columnPRICE_LIST_REF.Caption = "Price List Reference"
            Me.columnPRICE_LIST_REF.MaxLength = 60
            Me.columnPRIOR_YEAR.Caption = "Prior YTD"
            Me.columnPRIORITY_SUPPLIER.Caption = "Priority Supplier"
            Me.columnRECORD_CREATE_DATE.Caption = "Date and time when the record was created"
            Me.columnRECORD_DELETED.Caption = "Flag denoting if the record has been deleted"
            Me.columnRECORD_MODIFY_DATE.Caption = "Date and time when the record was modified"
            Me.columnSALES_REP.Caption = "Name of Sales Representative"
            Me.columnSALES_REP.MaxLength = 60
            Me.columnSEND_INVOICES_ELECTRONICALLY.Caption = "Flag Set If Customer Is to Receive Invoice Via Email"
            Me.columnSEND_LETTERS_ELECTRONICALLY.Caption = "Flag Set If Customer Is to Receive Letters Via Email"
            Me.columnSETTLEMENT_DISC_RATE.Caption = "Settlement Discount Rate"
            Me.columnSETTLEMENT_DUE_DAYS.Caption = "Settlement Due Days"
            Me.columnTELEPHONE.Caption = "Telephone Number"
            Me.columnTELEPHONE.MaxLength = 30
            Me.columnTELEPHONE_2.Caption = "Second Telephone Number"
            Me.columnTELEPHONE_2.MaxLength = 30
            Me.columnTERMS.Caption = "Terms"
            Me.columnTERMS.MaxLength = 30
            Me.columnTERMS_AGREED_FLAG.Caption = "Terms Agreed Flag"
            Me.columnTRADE_CONTACT.Caption = "Name of Trade Contact"
            Me.columnTRADE_CONTACT.MaxLength = 30
            Me.columnTURNOVER_MTD.Caption = "Turnover Month To Date"
            Me.columnTURNOVER_YTD.Caption = "Turnover Year Date"
            Me.columnVAT_REG_NUMBER.Caption = "VAT Registration Number"
            Me.columnVAT_REG_NUMBER.MaxLength = 30
            Me.columnWWW.Caption = "WWW Address"
            Me.columnWWW.MaxLength = 255
        End Sub
        
    End Class
    
End Class
