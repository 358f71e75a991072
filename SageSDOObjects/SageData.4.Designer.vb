Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalesRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalesRecordRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SalesRecordRow
            Get
                Return CType(Me.Rows(index),SalesRecordRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSalesRecordRow(ByVal row As SalesRecordRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSalesRecordRow( _
                    ByVal ACCOUNT_MANAGER As String,  _
                    ByVal ACCOUNT_ON_HOLD As Byte,  _
                    ByVal ACCOUNT_OPENED As Date,  _
                    ByVal ACCOUNT_REF As String,  _
                    ByVal ACCOUNT_STATUS As Short,  _
                    ByVal ACCOUNT_TYPE As Short,  _
                    ByVal ACCOUNT_TYPE_CUSTOMER As Short,  _
                    ByVal ACCOUNT_TYPE_DONOR As Short,  _
                    ByVal ACCOUNT_TYPE_MEMBER As Short,  _
                    ByVal ADDRESS_1 As String,  _
                    ByVal ADDRESS_2 As String,  _
                    ByVal ADDRESS_3 As String,  _
                    ByVal ADDRESS_4 As String,  _
                    ByVal ADDRESS_5 As String,  _
                    ByVal ANALYSIS_1 As String,  _
                    ByVal ANALYSIS_2 As String,  _
                    ByVal ANALYSIS_3 As String,  _
                    ByVal AVERAGE_PAY_DAYS As Double,  _
                    ByVal BACS As Short,  _
                    ByVal BACS_REFERENCE As String,  _
                    ByVal BALANCE As Double,  _
                    ByVal BANK_ACCOUNT_NAME As String,  _
                    ByVal BANK_ACCOUNT_NUMBER As String,  _
                    ByVal BANK_ADDITIONAL_REF1 As String,  _
                    ByVal BANK_ADDITIONAL_REF2 As String,  _
                    ByVal BANK_ADDITIONAL_REF3 As String,  _
                    ByVal BANK_ADDRESS_1 As String,  _
                    ByVal BANK_ADDRESS_2 As String,  _
                    ByVal BANK_ADDRESS_3 As String,  _
                    ByVal BANK_ADDRESS_4 As String,  _
                    ByVal BANK_ADDRESS_5 As String,  _
                    ByVal BANK_BICSWIFT As String,  _
                    ByVal BANK_IBAN As String,  _
                    ByVal BANK_NAME As String,  _
                    ByVal BANK_ROLL_NUMBER As String,  _
                    ByVal BANK_SORT_CODE As String,  _
                    ByVal BUILD_SOCIETY_REF As String,  _
                    ByVal BUILDING_SOCIETY As Short,  _
                    ByVal CAN_APPLY_CHARGES As Short,  _
                    ByVal CONTACT_NAME As String,  _
                    ByVal COUNTRY_CODE As String,  _
                    ByVal CREDIT_APP_RECEIVED As Short,  _
                    ByVal CREDIT_APPLIED_FOR As Date,  _
                    ByVal CREDIT_BF As Double,  _
                    ByVal CREDIT_BUREAU As Short,  _
                    ByVal CREDIT_CARD_NO As String,  _
                    ByVal CREDIT_CF As Double,  _
                    ByVal CREDIT_LIMIT As Double,  _
                    ByVal CREDIT_MTH1 As Double,  _
                    ByVal CREDIT_MTH10 As Double,  _
                    ByVal CREDIT_MTH11 As Double,  _
                    ByVal CREDIT_MTH12 As Double,  _
                    ByVal CREDIT_MTH2 As Double,  _
                    ByVal CREDIT_MTH3 As Double,  _
                    ByVal CREDIT_MTH4 As Double,  _
                    ByVal CREDIT_MTH5 As Double,  _
                    ByVal CREDIT_MTH6 As Double,  _
                    ByVal CREDIT_MTH7 As Double,  _
                    ByVal CREDIT_MTH8 As Double,  _
                    ByVal CREDIT_MTH9 As Double,  _
                    ByVal CREDIT_POSITION As Short,  _
                    ByVal CREDIT_REFERENCE As String,  _
                    ByVal CURRENCY As Byte,  _
                    ByVal DATE_CREDIT_APP_RECEIVED As Date,  _
                    ByVal DECLARATION_VALID_FROM As Date,  _
                    ByVal DEF_NOM_CODE As String,  _
                    ByVal DEF_TAX_CODE As Short,  _
                    ByVal DEL_ADDRESS_1 As String,  _
                    ByVal DEL_ADDRESS_2 As String,  _
                    ByVal DEL_ADDRESS_3 As String,  _
                    ByVal DEL_ADDRESS_4 As String,  _
                    ByVal DEL_ADDRESS_5 As String,  _
                    ByVal DEL_CONTACT_NAME As String,  _
                    ByVal DEL_FAX As String,  _
                    ByVal DEL_NAME As String,  _
                    ByVal DEL_TELEPHONE As String,  _
                    ByVal DELETED_FLAG As Short,  _
                    ByVal DEPT_NUMBER As Short,  _
                    ByVal DISCOUNT_RATE As Double,  _
                    ByVal DISCOUNT_TYPE As Byte,  _
                    ByVal DUNS_NUMBER As Double,  _
                    ByVal E_MAIL As String,  _
                    ByVal EC_CODE As String,  _
                    ByVal EXTERNAL_USAGE As Integer,  _
                    ByVal FAX As String,  _
                    ByVal FIRST_HEADER As Integer,  _
                    ByVal FIRST_INVOICE As Date,  _
                    ByVal GIFT_AID_ENABLED As Short,  _
                    ByVal HOLD_MAIL As Short,  _
                    ByVal INACTIVE As Short,  _
                    ByVal INVOICE_BF As Double,  _
                    ByVal INVOICE_CF As Double,  _
                    ByVal INVOICE_MTH1 As Double,  _
                    ByVal INVOICE_MTH2 As Double,  _
                    ByVal INVOICE_MTH3 As Double,  _
                    ByVal INVOICE_MTH4 As Double,  _
                    ByVal INVOICE_MTH5 As Double,  _
                    ByVal INVOICE_MTH6 As Double,  _
                    ByVal INVOICE_MTH7 As Double,  _
                    ByVal INVOICE_MTH8 As Double,  _
                    ByVal INVOICE_MTH9 As Double,  _
                    ByVal INVOICE_MTH10 As Double,  _
                    ByVal INVOICE_MTH11 As Double,  _
                    ByVal INVOICE_MTH12 As Double,  _
                    ByVal LAST_CREDIT_REV As Date,  _
                    ByVal LAST_HEADER As Integer,  _
                    ByVal LAST_INV_DATE As Date,  _
                    ByVal LAST_PAY_DATE As Date,  _
                    ByVal LAST_UPDATED As Date,  _
                    ByVal MEMBER_REMINDER_DATE As Integer,  _
                    ByVal MEMBER_RENEWAL_DATE As Date,  _
                    ByVal MEMBER_SINCE As Date,  _
                    ByVal MEMO_OFFSET As Integer,  _
                    ByVal MEMO_SIZE As Integer,  _
                    ByVal MODIFY As Integer,  _
                    ByVal NAME As String,  _
                    ByVal NEXT_CREDIT_REV As Date,  _
                    ByVal NO_OF_HEADER As Integer,  _
                    ByVal OVERRIDE_PRODUCT_TAX As Byte,  _
                    ByVal OVERRIDE_PRODUCT_NOMINAL As Byte,  _
                    ByVal PAYMENT_BF As Double,  _
                    ByVal PAYMENT_CF As Double,  _
                    ByVal PAYMENT_DUE_DAYS As Short,  _
                    ByVal PAYMENT_MTH1 As Double,  _
                    ByVal PAYMENT_MTH2 As Double,  _
                    ByVal PAYMENT_MTH3 As Double,  _
                    ByVal PAYMENT_MTH4 As Double,  _
                    ByVal PAYMENT_MTH5 As Double,  _
                    ByVal PAYMENT_MTH6 As Double,  _
                    ByVal PAYMENT_MTH7 As Double,  _
                    ByVal PAYMENT_MTH8 As Double,  _
                    ByVal PAYMENT_MTH9 As Double,  _
                    ByVal PAYMENT_MTH10 As Double,  _
                    ByVal PAYMENT_MTH11 As Double,  _
                    ByVal PAYMENT_MTH12 As Double,  _
                    ByVal PRICE_LIST_REF As String,  _
                    ByVal PRIOR_YEAR As Double,  _
                    ByVal PRIORITY_SUPPLIER As Short,  _
                    ByVal RECORD_CREATE_DATE As Date,  _
                    ByVal RECORD_DELETED As Short,  _
                    ByVal RECORD_MODIFY_DATE As Date,  _
                    ByVal SALES_REP As String,  _
                    ByVal SEND_INVOICES_ELECTRONICALLY As Short,  _
                    ByVal SEND_LETTERS_ELECTRONICALLY As Short,  _
                    ByVal SETTLEMENT_DISC_RATE As Double,  _
                    ByVal SETTLEMENT_DUE_DAYS As Short,  _
                    ByVal TELEPHONE As String,  _
                    ByVal TELEPHONE_2 As String,  _
                    ByVal TERMS As String,  _
                    ByVal TERMS_AGREED_FLAG As Short,  _
                    ByVal TRADE_CONTACT As String,  _
                    ByVal TURNOVER_MTD As Double,  _
                    ByVal TURNOVER_YTD As Double,  _
                    ByVal VAT_REG_NUMBER As String,  _
                    ByVal WWW As String) As SalesRecordRow
            Dim rowSalesRecordRow As SalesRecordRow = CType(Me.NewRow,SalesRecordRow)
            Dim columnValuesArray() As Object = New Object() {ACCOUNT_MANAGER, ACCOUNT_ON_HOLD, ACCOUNT_OPENED, ACCOUNT_REF, ACCOUNT_STATUS, ACCOUNT_TYPE, ACCOUNT_TYPE_CUSTOMER, ACCOUNT_TYPE_DONOR, ACCOUNT_TYPE_MEMBER, ADDRESS_1, ADDRESS_2, ADDRESS_3, ADDRESS_4, ADDRESS_5, ANALYSIS_1, ANALYSIS_2, ANALYSIS_3, AVERAGE_PAY_DAYS, BACS, BACS_REFERENCE, BALANCE, BANK_ACCOUNT_NAME, BANK_ACCOUNT_NUMBER, BANK_ADDITIONAL_REF1, BANK_ADDITIONAL_REF2, BANK_ADDITIONAL_REF3, BANK_ADDRESS_1, BANK_ADDRESS_2, BANK_ADDRESS_3, BANK_ADDRESS_4, BANK_ADDRESS_5, BANK_BICSWIFT, BANK_IBAN, BANK_NAME, BANK_ROLL_NUMBER, BANK_SORT_CODE, BUILD_SOCIETY_REF, BUILDING_SOCIETY, CAN_APPLY_CHARGES, CONTACT_NAME, COUNTRY_CODE, CREDIT_APP_RECEIVED, CREDIT_APPLIED_FOR, CREDIT_BF, CREDIT_BUREAU, CREDIT_CARD_NO, CREDIT_CF, CREDIT_LIMIT, CREDIT_MTH1, CREDIT_MTH10, CREDIT_MTH11, CREDIT_MTH12, CREDIT_MTH2, CREDIT_MTH3, CREDIT_MTH4, CREDIT_MTH5, CREDIT_MTH6, CREDIT_MTH7, CREDIT_MTH8, CREDIT_MTH9, CREDIT_POSITION, CREDIT_REFERENCE, CURRENCY, DATE_CREDIT_APP_RECEIVED, DECLARATION_VALID_FROM, DEF_NOM_CODE, DEF_TAX_CODE, DEL_ADDRESS_1, DEL_ADDRESS_2, DEL_ADDRESS_3, DEL_ADDRESS_4, DEL_ADDRESS_5, DEL_CONTACT_NAME, DEL_FAX, DEL_NAME, DEL_TELEPHONE, DELETED_FLAG, DEPT_NUMBER, DISCOUNT_RATE, DISCOUNT_TYPE, DUNS_NUMBER, E_MAIL, EC_CODE, EXTERNAL_USAGE, FAX, FIRST_HEADER, FIRST_INVOICE, GIFT_AID_ENABLED, HOLD_MAIL, INACTIVE, INVOICE_BF, INVOICE_CF, INVOICE_MTH1, INVOICE_MTH2, INVOICE_MTH3, INVOICE_MTH4, INVOICE_MTH5, INVOICE_MTH6, INVOICE_MTH7, INVOICE_MTH8, INVOICE_MTH9, INVOICE_MTH10, INVOICE_MTH11, INVOICE_MTH12, LAST_CREDIT_REV, LAST_HEADER, LAST_INV_DATE, LAST_PAY_DATE, LAST_UPDATED, MEMBER_REMINDER_DATE, MEMBER_RENEWAL_DATE, MEMBER_SINCE, MEMO_OFFSET, MEMO_SIZE, MODIFY, NAME, NEXT_CREDIT_REV, NO_OF_HEADER, OVERRIDE_PRODUCT_TAX, OVERRIDE_PRODUCT_NOMINAL, PAYMENT_BF, PAYMENT_CF, PAYMENT_DUE_DAYS, PAYMENT_MTH1, PAYMENT_MTH2, PAYMENT_MTH3, PAYMENT_MTH4, PAYMENT_MTH5, PAYMENT_MTH6, PAYMENT_MTH7, PAYMENT_MTH8, PAYMENT_MTH9, PAYMENT_MTH10, PAYMENT_MTH11, PAYMENT_MTH12, PRICE_LIST_REF, PRIOR_YEAR, PRIORITY_SUPPLIER, RECORD_CREATE_DATE, RECORD_DELETED, RECORD_MODIFY_DATE, SALES_REP, SEND_INVOICES_ELECTRONICALLY, SEND_LETTERS_ELECTRONICALLY, SETTLEMENT_DISC_RATE, SETTLEMENT_DUE_DAYS, TELEPHONE, TELEPHONE_2, TERMS, TERMS_AGREED_FLAG, TRADE_CONTACT, TURNOVER_MTD, TURNOVER_YTD, VAT_REG_NUMBER, WWW}
            rowSalesRecordRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSalesRecordRow)
            Return rowSalesRecordRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByACCOUNT_REF(ByVal ACCOUNT_REF As String) As SalesRecordRow
            Return CType(Me.Rows.Find(New Object() {ACCOUNT_REF}),SalesRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SalesRecordDataTable = CType(MyBase.Clone,SalesRecordDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SalesRecordDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnACCOUNT_MANAGER = MyBase.Columns("ACCOUNT_MANAGER")
            Me.columnACCOUNT_ON_HOLD = MyBase.Columns("ACCOUNT_ON_HOLD")
            Me.columnACCOUNT_OPENED = MyBase.Columns("ACCOUNT_OPENED")
            Me.columnACCOUNT_REF = MyBase.Columns("ACCOUNT_REF")
            Me.columnACCOUNT_STATUS = MyBase.Columns("ACCOUNT_STATUS")
            Me.columnACCOUNT_TYPE = MyBase.Columns("ACCOUNT_TYPE")
            Me.columnACCOUNT_TYPE_CUSTOMER = MyBase.Columns("ACCOUNT_TYPE_CUSTOMER")
            Me.columnACCOUNT_TYPE_DONOR = MyBase.Columns("ACCOUNT_TYPE_DONOR")
            Me.columnACCOUNT_TYPE_MEMBER = MyBase.Columns("ACCOUNT_TYPE_MEMBER")
            Me.columnADDRESS_1 = MyBase.Columns("ADDRESS_1")
            Me.columnADDRESS_2 = MyBase.Columns("ADDRESS_2")
            Me.columnADDRESS_3 = MyBase.Columns("ADDRESS_3")
            Me.columnADDRESS_4 = MyBase.Columns("ADDRESS_4")
            Me.columnADDRESS_5 = MyBase.Columns("ADDRESS_5")
            Me.columnANALYSIS_1 = MyBase.Columns("ANALYSIS_1")
            Me.columnANALYSIS_2 = MyBase.Columns("ANALYSIS_2")
            Me.columnANALYSIS_3 = MyBase.Columns("ANALYSIS_3")
            Me.columnAVERAGE_PAY_DAYS = MyBase.Columns("AVERAGE_PAY_DAYS")
            Me.columnBACS = MyBase.Columns("BACS")
            Me.columnBACS_REFERENCE = MyBase.Columns("BACS_REFERENCE")
            Me.columnBALANCE = MyBase.Columns("BALANCE")
            Me.columnBANK_ACCOUNT_NAME = MyBase.Columns("BANK_ACCOUNT_NAME")
            Me.columnBANK_ACCOUNT_NUMBER = MyBase.Columns("BANK_ACCOUNT_NUMBER")
            Me.columnBANK_ADDITIONAL_REF1 = MyBase.Columns("BANK_ADDITIONAL_REF1")
            Me.columnBANK_ADDITIONAL_REF2 = MyBase.Columns("BANK_ADDITIONAL_REF2")
            Me.columnBANK_ADDITIONAL_REF3 = MyBase.Columns("BANK_ADDITIONAL_REF3")
            Me.columnBANK_ADDRESS_1 = MyBase.Columns("BANK_ADDRESS_1")
            Me.columnBANK_ADDRESS_2 = MyBase.Columns("BANK_ADDRESS_2")
            Me.columnBANK_ADDRESS_3 = MyBase.Columns("BANK_ADDRESS_3")
            Me.columnBANK_ADDRESS_4 = MyBase.Columns("BANK_ADDRESS_4")
            Me.columnBANK_ADDRESS_5 = MyBase.Columns("BANK_ADDRESS_5")
            Me.columnBANK_BICSWIFT = MyBase.Columns("BANK_BICSWIFT")
            Me.columnBANK_IBAN = MyBase.Columns("BANK_IBAN")
            Me.columnBANK_NAME = MyBase.Columns("BANK_NAME")
            Me.columnBANK_ROLL_NUMBER = MyBase.Columns("BANK_ROLL_NUMBER")
            Me.columnBANK_SORT_CODE = MyBase.Columns("BANK_SORT_CODE")
            Me.columnBUILD_SOCIETY_REF = MyBase.Columns("BUILD_SOCIETY_REF")
            Me.columnBUILDING_SOCIETY = MyBase.Columns("BUILDING_SOCIETY")
            Me.columnCAN_APPLY_CHARGES = MyBase.Columns("CAN_APPLY_CHARGES")
            Me.columnCONTACT_NAME = MyBase.Columns("CONTACT_NAME")
            Me.columnCOUNTRY_CODE = MyBase.Columns("COUNTRY_CODE")
            Me.columnCREDIT_APP_RECEIVED = MyBase.Columns("CREDIT_APP_RECEIVED")
            Me.columnCREDIT_APPLIED_FOR = MyBase.Columns("CREDIT_APPLIED_FOR")
            Me.columnCREDIT_BF = MyBase.Columns("CREDIT_BF")
            Me.columnCREDIT_BUREAU = MyBase.Columns("CREDIT_BUREAU")
            Me.columnCREDIT_CARD_NO = MyBase.Columns("CREDIT_CARD_NO")
            Me.columnCREDIT_CF = MyBase.Columns("CREDIT_CF")
            Me.columnCREDIT_LIMIT = MyBase.Columns("CREDIT_LIMIT")
            Me.columnCREDIT_MTH1 = MyBase.Columns("CREDIT_MTH1")
            Me.columnCREDIT_MTH10 = MyBase.Columns("CREDIT_MTH10")
            Me.columnCREDIT_MTH11 = MyBase.Columns("CREDIT_MTH11")
            Me.columnCREDIT_MTH12 = MyBase.Columns("CREDIT_MTH12")
            Me.columnCREDIT_MTH2 = MyBase.Columns("CREDIT_MTH2")
            Me.columnCREDIT_MTH3 = MyBase.Columns("CREDIT_MTH3")
            Me.columnCREDIT_MTH4 = MyBase.Columns("CREDIT_MTH4")
            Me.columnCREDIT_MTH5 = MyBase.Columns("CREDIT_MTH5")
            Me.columnCREDIT_MTH6 = MyBase.Columns("CREDIT_MTH6")
            Me.columnCREDIT_MTH7 = MyBase.Columns("CREDIT_MTH7")
            Me.columnCREDIT_MTH8 = MyBase.Columns("CREDIT_MTH8")
            Me.columnCREDIT_MTH9 = MyBase.Columns("CREDIT_MTH9")
            Me.columnCREDIT_POSITION = MyBase.Columns("CREDIT_POSITION")
            Me.columnCREDIT_REFERENCE = MyBase.Columns("CREDIT_REFERENCE")
            Me.columnCURRENCY = MyBase.Columns("CURRENCY")
            Me.columnDATE_CREDIT_APP_RECEIVED = MyBase.Columns("DATE_CREDIT_APP_RECEIVED")
            Me.columnDECLARATION_VALID_FROM = MyBase.Columns("DECLARATION_VALID_FROM")
            Me.columnDEF_NOM_CODE = MyBase.Columns("DEF_NOM_CODE")
            Me.columnDEF_TAX_CODE = MyBase.Columns("DEF_TAX_CODE")
            Me.columnDEL_ADDRESS_1 = MyBase.Columns("DEL_ADDRESS_1")
            Me.columnDEL_ADDRESS_2 = MyBase.Columns("DEL_ADDRESS_2")
            Me.columnDEL_ADDRESS_3 = MyBase.Columns("DEL_ADDRESS_3")
            Me.columnDEL_ADDRESS_4 = MyBase.Columns("DEL_ADDRESS_4")
            Me.columnDEL_ADDRESS_5 = MyBase.Columns("DEL_ADDRESS_5")
            Me.columnDEL_CONTACT_NAME = MyBase.Columns("DEL_CONTACT_NAME")
            Me.columnDEL_FAX = MyBase.Columns("DEL_FAX")
            Me.columnDEL_NAME = MyBase.Columns("DEL_NAME")
            Me.columnDEL_TELEPHONE = MyBase.Columns("DEL_TELEPHONE")
            Me.columnDELETED_FLAG = MyBase.Columns("DELETED_FLAG")
            Me.columnDEPT_NUMBER = MyBase.Columns("DEPT_NUMBER")
            Me.columnDISCOUNT_RATE = MyBase.Columns("DISCOUNT_RATE")
            Me.columnDISCOUNT_TYPE = MyBase.Columns("DISCOUNT_TYPE")
            Me.columnDUNS_NUMBER = MyBase.Columns("DUNS_NUMBER")
            Me.columnE_MAIL = MyBase.Columns("E_MAIL")
            Me.columnEC_CODE = MyBase.Columns("EC_CODE")
            Me.columnEXTERNAL_USAGE = MyBase.Columns("EXTERNAL_USAGE")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnFIRST_HEADER = MyBase.Columns("FIRST_HEADER")
            Me.columnFIRST_INVOICE = MyBase.Columns("FIRST_INVOICE")
            Me.columnGIFT_AID_ENABLED = MyBase.Columns("GIFT_AID_ENABLED")
            Me.columnHOLD_MAIL = MyBase.Columns("HOLD_MAIL")
            Me.columnINACTIVE = MyBase.Columns("INACTIVE")
            Me.columnINVOICE_BF = MyBase.Columns("INVOICE_BF")
            Me.columnINVOICE_CF = MyBase.Columns("INVOICE_CF")
            Me.columnINVOICE_MTH1 = MyBase.Columns("INVOICE_MTH1")
            Me.columnINVOICE_MTH2 = MyBase.Columns("INVOICE_MTH2")
            Me.columnINVOICE_MTH3 = MyBase.Columns("INVOICE_MTH3")
            Me.columnINVOICE_MTH4 = MyBase.Columns("INVOICE_MTH4")
            Me.columnINVOICE_MTH5 = MyBase.Columns("INVOICE_MTH5")
            Me.columnINVOICE_MTH6 = MyBase.Columns("INVOICE_MTH6")
            Me.columnINVOICE_MTH7 = MyBase.Columns("INVOICE_MTH7")
            Me.columnINVOICE_MTH8 = MyBase.Columns("INVOICE_MTH8")
            Me.columnINVOICE_MTH9 = MyBase.Columns("INVOICE_MTH9")
            Me.columnINVOICE_MTH10 = MyBase.Columns("INVOICE_MTH10")
            Me.columnINVOICE_MTH11 = MyBase.Columns("INVOICE_MTH11")
            Me.columnINVOICE_MTH12 = MyBase.Columns("INVOICE_MTH12")
            Me.columnLAST_CREDIT_REV = MyBase.Columns("LAST_CREDIT_REV")
            Me.columnLAST_HEADER = MyBase.Columns("LAST_HEADER")
            Me.columnLAST_INV_DATE = MyBase.Columns("LAST_INV_DATE")
            Me.columnLAST_PAY_DATE = MyBase.Columns("LAST_PAY_DATE")
            Me.columnLAST_UPDATED = MyBase.Columns("LAST_UPDATED")
            Me.columnMEMBER_REMINDER_DATE = MyBase.Columns("MEMBER_REMINDER_DATE")
            Me.columnMEMBER_RENEWAL_DATE = MyBase.Columns("MEMBER_RENEWAL_DATE")
            Me.columnMEMBER_SINCE = MyBase.Columns("MEMBER_SINCE")
            Me.columnMEMO_OFFSET = MyBase.Columns("MEMO_OFFSET")
            Me.columnMEMO_SIZE = MyBase.Columns("MEMO_SIZE")
            Me.columnMODIFY = MyBase.Columns("MODIFY")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnNEXT_CREDIT_REV = MyBase.Columns("NEXT_CREDIT_REV")
            Me.columnNO_OF_HEADER = MyBase.Columns("NO_OF_HEADER")
            Me.columnOVERRIDE_PRODUCT_TAX = MyBase.Columns("OVERRIDE_PRODUCT_TAX")
            Me.columnOVERRIDE_PRODUCT_NOMINAL = MyBase.Columns("OVERRIDE_PRODUCT_NOMINAL")
            Me.columnPAYMENT_BF = MyBase.Columns("PAYMENT_BF")
            Me.columnPAYMENT_CF = MyBase.Columns("PAYMENT_CF")
            Me.columnPAYMENT_DUE_DAYS = MyBase.Columns("PAYMENT_DUE_DAYS")
            Me.columnPAYMENT_MTH1 = MyBase.Columns("PAYMENT_MTH1")
            Me.columnPAYMENT_MTH2 = MyBase.Columns("PAYMENT_MTH2")
            Me.columnPAYMENT_MTH3 = MyBase.Columns("PAYMENT_MTH3")
            Me.columnPAYMENT_MTH4 = MyBase.Columns("PAYMENT_MTH4")
            Me.columnPAYMENT_MTH5 = MyBase.Columns("PAYMENT_MTH5")
            Me.columnPAYMENT_MTH6 = MyBase.Columns("PAYMENT_MTH6")
            Me.columnPAYMENT_MTH7 = MyBase.Columns("PAYMENT_MTH7")
            Me.columnPAYMENT_MTH8 = MyBase.Columns("PAYMENT_MTH8")
            Me.columnPAYMENT_MTH9 = MyBase.Columns("PAYMENT_MTH9")
            Me.columnPAYMENT_MTH10 = MyBase.Columns("PAYMENT_MTH10")
            Me.columnPAYMENT_MTH11 = MyBase.Columns("PAYMENT_MTH11")
            Me.columnPAYMENT_MTH12 = MyBase.Columns("PAYMENT_MTH12")
            Me.columnPRICE_LIST_REF = MyBase.Columns("PRICE_LIST_REF")
            Me.columnPRIOR_YEAR = MyBase.Columns("PRIOR_YEAR")
            Me.columnPRIORITY_SUPPLIER = MyBase.Columns("PRIORITY_SUPPLIER")
            Me.columnRECORD_CREATE_DATE = MyBase.Columns("RECORD_CREATE_DATE")
            Me.columnRECORD_DELETED = MyBase.Columns("RECORD_DELETED")
            Me.columnRECORD_MODIFY_DATE = MyBase.Columns("RECORD_MODIFY_DATE")
            Me.columnSALES_REP = MyBase.Columns("SALES_REP")
            Me.columnSEND_INVOICES_ELECTRONICALLY = MyBase.Columns("SEND_INVOICES_ELECTRONICALLY")
            Me.columnSEND_LETTERS_ELECTRONICALLY = MyBase.Columns("SEND_LETTERS_ELECTRONICALLY")
            Me.columnSETTLEMENT_DISC_RATE = MyBase.Columns("SETTLEMENT_DISC_RATE")
            Me.columnSETTLEMENT_DUE_DAYS = MyBase.Columns("SETTLEMENT_DUE_DAYS")
            Me.columnTELEPHONE = MyBase.Columns("TELEPHONE")
            Me.columnTELEPHONE_2 = MyBase.Columns("TELEPHONE_2")
            Me.columnTERMS = MyBase.Columns("TERMS")
            Me.columnTERMS_AGREED_FLAG = MyBase.Columns("TERMS_AGREED_FLAG")
            Me.columnTRADE_CONTACT = MyBase.Columns("TRADE_CONTACT")
            Me.columnTURNOVER_MTD = MyBase.Columns("TURNOVER_MTD")
            Me.columnTURNOVER_YTD = MyBase.Columns("TURNOVER_YTD")
            Me.columnVAT_REG_NUMBER = MyBase.Columns("VAT_REG_NUMBER")
            Me.columnWWW = MyBase.Columns("WWW")
        End Sub
        
    End Class
    
End Class
