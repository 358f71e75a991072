Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PurchaseRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of PurchaseRecordRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_MTH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_MTH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_LIST_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_LIST_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YEAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIORITY_SUPPLIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIORITY_SUPPLIER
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
        Public ReadOnly Property SALES_REPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_REP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEND_INVOICES_ELECTRONICALLYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEND_INVOICES_ELECTRONICALLY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEND_LETTERS_ELECTRONICALLYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEND_LETTERS_ELECTRONICALLY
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
        Public ReadOnly Property TELEPHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTELEPHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TELEPHONE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTELEPHONE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TERMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTERMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TERMS_AGREED_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTERMS_AGREED_FLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRADE_CONTACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRADE_CONTACT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TURNOVER_MTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTURNOVER_MTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TURNOVER_YTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTURNOVER_YTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VAT_REG_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAT_REG_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WWWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWWW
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PurchaseRecordRow
            Get
                Return CType(Me.Rows(index),PurchaseRecordRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPurchaseRecordRow(ByVal row As PurchaseRecordRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPurchaseRecordRow( _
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
                    ByVal CREDIT_POSITION As Byte,  _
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
                    ByVal INVOICE_MTH10 As Double,  _
                    ByVal INVOICE_MTH11 As Double,  _
                    ByVal INVOICE_MTH12 As Double,  _
                    ByVal INVOICE_MTH2 As Double,  _
                    ByVal INVOICE_MTH3 As Double,  _
                    ByVal INVOICE_MTH4 As Double,  _
                    ByVal INVOICE_MTH5 As Double,  _
                    ByVal INVOICE_MTH6 As Double,  _
                    ByVal INVOICE_MTH7 As Double,  _
                    ByVal INVOICE_MTH8 As Double,  _
                    ByVal INVOICE_MTH9 As Double,  _
                    ByVal LAST_CREDIT_REV As Date,  _
                    ByVal LAST_HEADER As Integer,  _
                    ByVal LAST_INV_DATE As Date,  _
                    ByVal LAST_PAY_DATE As Date,  _
                    ByVal LAST_UPDATED As Date,  _
                    ByVal MEMBER_REMINDER_DATE As Integer,  _
                    ByVal MEMBER_RENEWAL_DATE As Date,  _
                    ByVal MEMBER_SINCET As Date,  _
                    ByVal MEMO_OFFSET As Integer,  _
                    ByVal MEMO_SIZE As Integer,  _
                    ByVal MODIFY As Integer,  _
                    ByVal NAME As String,  _
                    ByVal NEXT_CREDIT_REV As Date,  _
                    ByVal NO_OF_HEADER As Integer,  _
                    ByVal OVERRIDE_PRODUCT_NOMINAL As Byte,  _
                    ByVal OVERRIDE_PRODUCT_TAX As Byte,  _
                    ByVal PAYMENT_BF As Double,  _
                    ByVal PAYMENT_CF As Double,  _
                    ByVal PAYMENT_DUE_DAYS As Short,  _
                    ByVal PAYMENT_MTH1 As Double,  _
                    ByVal PAYMENT_MTH10 As Double,  _
                    ByVal PAYMENT_MTH11 As Double,  _
                    ByVal PAYMENT_MTH12 As Double,  _
                    ByVal PAYMENT_MTH2 As Double,  _
                    ByVal PAYMENT_MTH3 As Double,  _
                    ByVal PAYMENT_MTH4 As Double,  _
                    ByVal PAYMENT_MTH5 As Double,  _
                    ByVal PAYMENT_MTH6 As Double,  _
                    ByVal PAYMENT_MTH7 As Double,  _
                    ByVal PAYMENT_MTH8 As Double,  _
                    ByVal PAYMENT_MTH9 As Double,  _
                    ByVal PRICE_LIST_REF As String,  _
                    ByVal PRIOR_YEAR As Double,  _
                    ByVal PRIORITY_SUPPLIER As Short,  _
                    ByVal RECORD_CREATE_DATE As Date,  _
                    ByVal RECORD_DELETED As Short,  _
                    ByVal RECORD_MODIFY_DATE As Date,  _
                    ByVal SALES_REP As String,  _
                    ByVal SEND_INVOICES_ELECTRONICALLY As Boolean,  _
                    ByVal SEND_LETTERS_ELECTRONICALLY As Boolean,  _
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
                    ByVal WWW As String) As PurchaseRecordRow
            Dim rowPurchaseRecordRow As PurchaseRecordRow = CType(Me.NewRow,PurchaseRecordRow)
            Dim columnValuesArray() As Object = New Object() {ACCOUNT_MANAGER, ACCOUNT_ON_HOLD, ACCOUNT_OPENED, ACCOUNT_REF, ACCOUNT_STATUS, ACCOUNT_TYPE, ACCOUNT_TYPE_CUSTOMER, ACCOUNT_TYPE_DONOR, ACCOUNT_TYPE_MEMBER, ADDRESS_1, ADDRESS_2, ADDRESS_3, ADDRESS_4, ADDRESS_5, ANALYSIS_1, ANALYSIS_2, ANALYSIS_3, AVERAGE_PAY_DAYS, BACS, BACS_REFERENCE, BALANCE, BANK_ACCOUNT_NAME, BANK_ACCOUNT_NUMBER, BANK_ADDITIONAL_REF1, BANK_ADDITIONAL_REF2, BANK_ADDITIONAL_REF3, BANK_ADDRESS_1, BANK_ADDRESS_2, BANK_ADDRESS_3, BANK_ADDRESS_4, BANK_ADDRESS_5, BANK_BICSWIFT, BANK_IBAN, BANK_NAME, BANK_ROLL_NUMBER, BANK_SORT_CODE, BUILD_SOCIETY_REF, BUILDING_SOCIETY, CAN_APPLY_CHARGES, CONTACT_NAME, COUNTRY_CODE, CREDIT_APP_RECEIVED, CREDIT_APPLIED_FOR, CREDIT_BF, CREDIT_BUREAU, CREDIT_CARD_NO, CREDIT_CF, CREDIT_LIMIT, CREDIT_MTH1, CREDIT_MTH10, CREDIT_MTH11, CREDIT_MTH12, CREDIT_MTH2, CREDIT_MTH3, CREDIT_MTH4, CREDIT_MTH5, CREDIT_MTH6, CREDIT_MTH7, CREDIT_MTH8, CREDIT_MTH9, CREDIT_POSITION, CREDIT_REFERENCE, CURRENCY, DATE_CREDIT_APP_RECEIVED, DECLARATION_VALID_FROM, DEF_NOM_CODE, DEF_TAX_CODE, DEL_ADDRESS_1, DEL_ADDRESS_2, DEL_ADDRESS_3, DEL_ADDRESS_4, DEL_ADDRESS_5, DEL_CONTACT_NAME, DEL_FAX, DEL_NAME, DEL_TELEPHONE, DELETED_FLAG, DEPT_NUMBER, DISCOUNT_RATE, DISCOUNT_TYPE, DUNS_NUMBER, E_MAIL, EC_CODE, EXTERNAL_USAGE, FAX, FIRST_HEADER, FIRST_INVOICE, GIFT_AID_ENABLED, HOLD_MAIL, INACTIVE, INVOICE_BF, INVOICE_CF, INVOICE_MTH1, INVOICE_MTH10, INVOICE_MTH11, INVOICE_MTH12, INVOICE_MTH2, INVOICE_MTH3, INVOICE_MTH4, INVOICE_MTH5, INVOICE_MTH6, INVOICE_MTH7, INVOICE_MTH8, INVOICE_MTH9, LAST_CREDIT_REV, LAST_HEADER, LAST_INV_DATE, LAST_PAY_DATE, LAST_UPDATED, MEMBER_REMINDER_DATE, MEMBER_RENEWAL_DATE, MEMBER_SINCET, MEMO_OFFSET, MEMO_SIZE, MODIFY, NAME, NEXT_CREDIT_REV, NO_OF_HEADER, OVERRIDE_PRODUCT_NOMINAL, OVERRIDE_PRODUCT_TAX, PAYMENT_BF, PAYMENT_CF, PAYMENT_DUE_DAYS, PAYMENT_MTH1, PAYMENT_MTH10, PAYMENT_MTH11, PAYMENT_MTH12, PAYMENT_MTH2, PAYMENT_MTH3, PAYMENT_MTH4, PAYMENT_MTH5, PAYMENT_MTH6, PAYMENT_MTH7, PAYMENT_MTH8, PAYMENT_MTH9, PRICE_LIST_REF, PRIOR_YEAR, PRIORITY_SUPPLIER, RECORD_CREATE_DATE, RECORD_DELETED, RECORD_MODIFY_DATE, SALES_REP, SEND_INVOICES_ELECTRONICALLY, SEND_LETTERS_ELECTRONICALLY, SETTLEMENT_DISC_RATE, SETTLEMENT_DUE_DAYS, TELEPHONE, TELEPHONE_2, TERMS, TERMS_AGREED_FLAG, TRADE_CONTACT, TURNOVER_MTD, TURNOVER_YTD, VAT_REG_NUMBER, WWW}
            rowPurchaseRecordRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPurchaseRecordRow)
            Return rowPurchaseRecordRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByACCOUNT_REF(ByVal ACCOUNT_REF As String) As PurchaseRecordRow
            Return CType(Me.Rows.Find(New Object() {ACCOUNT_REF}),PurchaseRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PurchaseRecordDataTable = CType(MyBase.Clone,PurchaseRecordDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PurchaseRecordDataTable()
        End Function
        
    End Class
    
End Class
