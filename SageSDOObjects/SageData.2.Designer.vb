Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SalesRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalesRecordRow)
        
        Private columnACCOUNT_MANAGER As Global.System.Data.DataColumn
        
        Private columnACCOUNT_ON_HOLD As Global.System.Data.DataColumn
        
        Private columnACCOUNT_OPENED As Global.System.Data.DataColumn
        
        Private columnACCOUNT_REF As Global.System.Data.DataColumn
        
        Private columnACCOUNT_STATUS As Global.System.Data.DataColumn
        
        Private columnACCOUNT_TYPE As Global.System.Data.DataColumn
        
        Private columnACCOUNT_TYPE_CUSTOMER As Global.System.Data.DataColumn
        
        Private columnACCOUNT_TYPE_DONOR As Global.System.Data.DataColumn
        
        Private columnACCOUNT_TYPE_MEMBER As Global.System.Data.DataColumn
        
        Private columnADDRESS_1 As Global.System.Data.DataColumn
        
        Private columnADDRESS_2 As Global.System.Data.DataColumn
        
        Private columnADDRESS_3 As Global.System.Data.DataColumn
        
        Private columnADDRESS_4 As Global.System.Data.DataColumn
        
        Private columnADDRESS_5 As Global.System.Data.DataColumn
        
        Private columnANALYSIS_1 As Global.System.Data.DataColumn
        
        Private columnANALYSIS_2 As Global.System.Data.DataColumn
        
        Private columnANALYSIS_3 As Global.System.Data.DataColumn
        
        Private columnAVERAGE_PAY_DAYS As Global.System.Data.DataColumn
        
        Private columnBACS As Global.System.Data.DataColumn
        
        Private columnBACS_REFERENCE As Global.System.Data.DataColumn
        
        Private columnBALANCE As Global.System.Data.DataColumn
        
        Private columnBANK_ACCOUNT_NAME As Global.System.Data.DataColumn
        
        Private columnBANK_ACCOUNT_NUMBER As Global.System.Data.DataColumn
        
        Private columnBANK_ADDITIONAL_REF1 As Global.System.Data.DataColumn
        
        Private columnBANK_ADDITIONAL_REF2 As Global.System.Data.DataColumn
        
        Private columnBANK_ADDITIONAL_REF3 As Global.System.Data.DataColumn
        
        Private columnBANK_ADDRESS_1 As Global.System.Data.DataColumn
        
        Private columnBANK_ADDRESS_2 As Global.System.Data.DataColumn
        
        Private columnBANK_ADDRESS_3 As Global.System.Data.DataColumn
        
        Private columnBANK_ADDRESS_4 As Global.System.Data.DataColumn
        
        Private columnBANK_ADDRESS_5 As Global.System.Data.DataColumn
        
        Private columnBANK_BICSWIFT As Global.System.Data.DataColumn
        
        Private columnBANK_IBAN As Global.System.Data.DataColumn
        
        Private columnBANK_NAME As Global.System.Data.DataColumn
        
        Private columnBANK_ROLL_NUMBER As Global.System.Data.DataColumn
        
        Private columnBANK_SORT_CODE As Global.System.Data.DataColumn
        
        Private columnBUILD_SOCIETY_REF As Global.System.Data.DataColumn
        
        Private columnBUILDING_SOCIETY As Global.System.Data.DataColumn
        
        Private columnCAN_APPLY_CHARGES As Global.System.Data.DataColumn
        
        Private columnCONTACT_NAME As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_CODE As Global.System.Data.DataColumn
        
        Private columnCREDIT_APP_RECEIVED As Global.System.Data.DataColumn
        
        Private columnCREDIT_APPLIED_FOR As Global.System.Data.DataColumn
        
        Private columnCREDIT_BF As Global.System.Data.DataColumn
        
        Private columnCREDIT_BUREAU As Global.System.Data.DataColumn
        
        Private columnCREDIT_CARD_NO As Global.System.Data.DataColumn
        
        Private columnCREDIT_CF As Global.System.Data.DataColumn
        
        Private columnCREDIT_LIMIT As Global.System.Data.DataColumn
        
        Private columnCREDIT_MTH1 As Global.System.Data.DataColumn
        
        Private columnCREDIT_MTH10 As Global.System.Data.DataColumn
        
        Private columnCREDIT_MTH11 As Global.System.Data.DataColumn
        
        Private columnCREDIT_MTH12 As Global.System.Data.DataColumn
        
        Private columnCREDIT_MTH2 As Global.System.Data.DataColumn
        
        Private columnCREDIT_MTH3 As Global.System.Data.DataColumn
        
        Private columnCREDIT_MTH4 As Global.System.Data.DataColumn
        
        Private columnCREDIT_MTH5 As Global.System.Data.DataColumn
        
        Private columnCREDIT_MTH6 As Global.System.Data.DataColumn
        
        Private columnCREDIT_MTH7 As Global.System.Data.DataColumn
        
        Private columnCREDIT_MTH8 As Global.System.Data.DataColumn
        
        Private columnCREDIT_MTH9 As Global.System.Data.DataColumn
        
        Private columnCREDIT_POSITION As Global.System.Data.DataColumn
        
        Private columnCREDIT_REFERENCE As Global.System.Data.DataColumn
        
        Private columnCURRENCY As Global.System.Data.DataColumn
        
        Private columnDATE_CREDIT_APP_RECEIVED As Global.System.Data.DataColumn
        
        Private columnDECLARATION_VALID_FROM As Global.System.Data.DataColumn
        
        Private columnDEF_NOM_CODE As Global.System.Data.DataColumn
        
        Private columnDEF_TAX_CODE As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_1 As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_2 As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_3 As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_4 As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_5 As Global.System.Data.DataColumn
        
        Private columnDEL_CONTACT_NAME As Global.System.Data.DataColumn
        
        Private columnDEL_FAX As Global.System.Data.DataColumn
        
        Private columnDEL_NAME As Global.System.Data.DataColumn
        
        Private columnDEL_TELEPHONE As Global.System.Data.DataColumn
        
        Private columnDELETED_FLAG As Global.System.Data.DataColumn
        
        Private columnDEPT_NUMBER As Global.System.Data.DataColumn
        
        Private columnDISCOUNT_RATE As Global.System.Data.DataColumn
        
        Private columnDISCOUNT_TYPE As Global.System.Data.DataColumn
        
        Private columnDUNS_NUMBER As Global.System.Data.DataColumn
        
        Private columnE_MAIL As Global.System.Data.DataColumn
        
        Private columnEC_CODE As Global.System.Data.DataColumn
        
        Private columnEXTERNAL_USAGE As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnFIRST_HEADER As Global.System.Data.DataColumn
        
        Private columnFIRST_INVOICE As Global.System.Data.DataColumn
        
        Private columnGIFT_AID_ENABLED As Global.System.Data.DataColumn
        
        Private columnHOLD_MAIL As Global.System.Data.DataColumn
        
        Private columnINACTIVE As Global.System.Data.DataColumn
        
        Private columnINVOICE_BF As Global.System.Data.DataColumn
        
        Private columnINVOICE_CF As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH1 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH2 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH3 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH4 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH5 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH6 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH7 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH8 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH9 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH10 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH11 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH12 As Global.System.Data.DataColumn
        
        Private columnLAST_CREDIT_REV As Global.System.Data.DataColumn
        
        Private columnLAST_HEADER As Global.System.Data.DataColumn
        
        Private columnLAST_INV_DATE As Global.System.Data.DataColumn
        
        Private columnLAST_PAY_DATE As Global.System.Data.DataColumn
        
        Private columnLAST_UPDATED As Global.System.Data.DataColumn
        
        Private columnMEMBER_REMINDER_DATE As Global.System.Data.DataColumn
        
        Private columnMEMBER_RENEWAL_DATE As Global.System.Data.DataColumn
        
        Private columnMEMBER_SINCE As Global.System.Data.DataColumn
        
        Private columnMEMO_OFFSET As Global.System.Data.DataColumn
        
        Private columnMEMO_SIZE As Global.System.Data.DataColumn
        
        Private columnMODIFY As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnNEXT_CREDIT_REV As Global.System.Data.DataColumn
        
        Private columnNO_OF_HEADER As Global.System.Data.DataColumn
        
        Private columnOVERRIDE_PRODUCT_TAX As Global.System.Data.DataColumn
        
        Private columnOVERRIDE_PRODUCT_NOMINAL As Global.System.Data.DataColumn
        
        Private columnPAYMENT_BF As Global.System.Data.DataColumn
        
        Private columnPAYMENT_CF As Global.System.Data.DataColumn
        
        Private columnPAYMENT_DUE_DAYS As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH1 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH2 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH3 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH4 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH5 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH6 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH7 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH8 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH9 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH10 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH11 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH12 As Global.System.Data.DataColumn
        
        Private columnPRICE_LIST_REF As Global.System.Data.DataColumn
        
        Private columnPRIOR_YEAR As Global.System.Data.DataColumn
        
        Private columnPRIORITY_SUPPLIER As Global.System.Data.DataColumn
        
        Private columnRECORD_CREATE_DATE As Global.System.Data.DataColumn
        
        Private columnRECORD_DELETED As Global.System.Data.DataColumn
        
        Private columnRECORD_MODIFY_DATE As Global.System.Data.DataColumn
        
        Private columnSALES_REP As Global.System.Data.DataColumn
        
        Private columnSEND_INVOICES_ELECTRONICALLY As Global.System.Data.DataColumn
        
        Private columnSEND_LETTERS_ELECTRONICALLY As Global.System.Data.DataColumn
        
        Private columnSETTLEMENT_DISC_RATE As Global.System.Data.DataColumn
        
        Private columnSETTLEMENT_DUE_DAYS As Global.System.Data.DataColumn
        
        Private columnTELEPHONE As Global.System.Data.DataColumn
        
        Private columnTELEPHONE_2 As Global.System.Data.DataColumn
        
        Private columnTERMS As Global.System.Data.DataColumn
        
        Private columnTERMS_AGREED_FLAG As Global.System.Data.DataColumn
        
        Private columnTRADE_CONTACT As Global.System.Data.DataColumn
        
        Private columnTURNOVER_MTD As Global.System.Data.DataColumn
        
        Private columnTURNOVER_YTD As Global.System.Data.DataColumn
        
        Private columnVAT_REG_NUMBER As Global.System.Data.DataColumn
        
        Private columnWWW As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SalesRecord"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_MANAGERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_MANAGER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_ON_HOLDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_ON_HOLD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_OPENEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_OPENED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_STATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_TYPE_CUSTOMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_TYPE_CUSTOMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_TYPE_DONORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_TYPE_DONOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_TYPE_MEMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_TYPE_MEMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADDRESS_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADDRESS_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADDRESS_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADDRESS_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADDRESS_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ANALYSIS_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnANALYSIS_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ANALYSIS_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnANALYSIS_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ANALYSIS_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnANALYSIS_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AVERAGE_PAY_DAYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVERAGE_PAY_DAYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BACSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBACS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BACS_REFERENCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBACS_REFERENCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BALANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBALANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_ACCOUNT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ACCOUNT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_ACCOUNT_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ACCOUNT_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_ADDITIONAL_REF1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ADDITIONAL_REF1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_ADDITIONAL_REF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ADDITIONAL_REF2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_ADDITIONAL_REF3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ADDITIONAL_REF3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_ADDRESS_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ADDRESS_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_ADDRESS_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ADDRESS_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_ADDRESS_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ADDRESS_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_ADDRESS_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ADDRESS_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_ADDRESS_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ADDRESS_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_BICSWIFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_BICSWIFT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_IBAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_ROLL_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ROLL_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_SORT_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_SORT_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUILD_SOCIETY_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUILD_SOCIETY_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUILDING_SOCIETYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUILDING_SOCIETY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CAN_APPLY_CHARGESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAN_APPLY_CHARGES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CONTACT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COUNTRY_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_APP_RECEIVEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_APP_RECEIVED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_APPLIED_FORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_APPLIED_FOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_BUREAUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_BUREAU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_CARD_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_CARD_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_CFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_CF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_LIMITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_LIMIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_MTH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_MTH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_MTH10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_MTH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_MTH11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_MTH11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_MTH12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_MTH12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_MTH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_MTH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_MTH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_MTH3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_MTH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_MTH4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_MTH5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_MTH5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_MTH6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_MTH6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_MTH7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_MTH7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_MTH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_MTH8
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SalesRecordRowChanging As SalesRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SalesRecordRowChanged As SalesRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SalesRecordRowDeleting As SalesRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SalesRecordRowDeleted As SalesRecordRowChangeEventHandler
        
    End Class
    
End Class
