Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PurchaseRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of PurchaseRecordRow)
        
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
        
        Private columnINVOICE_MTH10 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH11 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH12 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH2 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH3 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH4 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH5 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH6 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH7 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH8 As Global.System.Data.DataColumn
        
        Private columnINVOICE_MTH9 As Global.System.Data.DataColumn
        
        Private columnLAST_CREDIT_REV As Global.System.Data.DataColumn
        
        Private columnLAST_HEADER As Global.System.Data.DataColumn
        
        Private columnLAST_INV_DATE As Global.System.Data.DataColumn
        
        Private columnLAST_PAY_DATE As Global.System.Data.DataColumn
        
        Private columnLAST_UPDATED As Global.System.Data.DataColumn
        
        Private columnMEMBER_REMINDER_DATE As Global.System.Data.DataColumn
        
        Private columnMEMBER_RENEWAL_DATE As Global.System.Data.DataColumn
        
        Private columnMEMBER_SINCET As Global.System.Data.DataColumn
        
        Private columnMEMO_OFFSET As Global.System.Data.DataColumn
        
        Private columnMEMO_SIZE As Global.System.Data.DataColumn
        
        Private columnMODIFY As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnNEXT_CREDIT_REV As Global.System.Data.DataColumn
        
        Private columnNO_OF_HEADER As Global.System.Data.DataColumn
        
        Private columnOVERRIDE_PRODUCT_NOMINAL As Global.System.Data.DataColumn
        
        Private columnOVERRIDE_PRODUCT_TAX As Global.System.Data.DataColumn
        
        Private columnPAYMENT_BF As Global.System.Data.DataColumn
        
        Private columnPAYMENT_CF As Global.System.Data.DataColumn
        
        Private columnPAYMENT_DUE_DAYS As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH1 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH10 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH11 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH12 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH2 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH3 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH4 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH5 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH6 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH7 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH8 As Global.System.Data.DataColumn
        
        Private columnPAYMENT_MTH9 As Global.System.Data.DataColumn
        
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
            Me.TableName = "PurchaseRecord"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PurchaseRecordRowChanging As PurchaseRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PurchaseRecordRowChanged As PurchaseRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PurchaseRecordRowDeleting As PurchaseRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PurchaseRecordRowDeleted As PurchaseRecordRowChangeEventHandler
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_MTH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_MTH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_POSITIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_POSITION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREDIT_REFERENCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_REFERENCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CURRENCYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURRENCY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DATE_CREDIT_APP_RECEIVEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_CREDIT_APP_RECEIVED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DECLARATION_VALID_FROMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDECLARATION_VALID_FROM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEF_NOM_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEF_NOM_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEF_TAX_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEF_TAX_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEL_ADDRESS_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEL_ADDRESS_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEL_ADDRESS_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEL_ADDRESS_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEL_ADDRESS_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEL_ADDRESS_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEL_ADDRESS_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEL_ADDRESS_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEL_ADDRESS_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEL_ADDRESS_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEL_CONTACT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEL_CONTACT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEL_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEL_FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEL_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEL_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEL_TELEPHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEL_TELEPHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DELETED_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELETED_FLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEPT_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISCOUNT_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISCOUNT_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DUNS_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUNS_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property E_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EC_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEC_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EXTERNAL_USAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTERNAL_USAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIRST_HEADERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_HEADER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIRST_INVOICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_INVOICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GIFT_AID_ENABLEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGIFT_AID_ENABLED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HOLD_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHOLD_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INACTIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINACTIVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_CFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_CF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_MTH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_MTH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_MTH10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_MTH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_MTH11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_MTH11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_MTH12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_MTH12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_MTH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_MTH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_MTH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_MTH3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_MTH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_MTH4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_MTH5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_MTH5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_MTH6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_MTH6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_MTH7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_MTH7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_MTH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_MTH8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_MTH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_MTH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAST_CREDIT_REVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_CREDIT_REV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAST_HEADERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_HEADER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAST_INV_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_INV_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAST_PAY_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_PAY_DATE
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
        Public ReadOnly Property MEMBER_REMINDER_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEMBER_REMINDER_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MEMBER_RENEWAL_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEMBER_RENEWAL_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MEMBER_SINCETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEMBER_SINCET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MEMO_OFFSETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEMO_OFFSET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MEMO_SIZEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEMO_SIZE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MODIFYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMODIFY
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
        Public ReadOnly Property NEXT_CREDIT_REVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEXT_CREDIT_REV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NO_OF_HEADERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_OF_HEADER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OVERRIDE_PRODUCT_NOMINALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOVERRIDE_PRODUCT_NOMINAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OVERRIDE_PRODUCT_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOVERRIDE_PRODUCT_TAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_CFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_CF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_DUE_DAYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_DUE_DAYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_MTH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_MTH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_MTH10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_MTH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_MTH11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_MTH11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_MTH12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_MTH12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_MTH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_MTH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_MTH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_MTH3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_MTH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_MTH4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_MTH5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_MTH5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_MTH6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_MTH6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_MTH7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_MTH7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_MTH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_MTH8
            End Get
        End Property
        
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
            Me.columnINVOICE_MTH10 = MyBase.Columns("INVOICE_MTH10")
            Me.columnINVOICE_MTH11 = MyBase.Columns("INVOICE_MTH11")
            Me.columnINVOICE_MTH12 = MyBase.Columns("INVOICE_MTH12")
            Me.columnINVOICE_MTH2 = MyBase.Columns("INVOICE_MTH2")
            Me.columnINVOICE_MTH3 = MyBase.Columns("INVOICE_MTH3")
            Me.columnINVOICE_MTH4 = MyBase.Columns("INVOICE_MTH4")
            Me.columnINVOICE_MTH5 = MyBase.Columns("INVOICE_MTH5")
            Me.columnINVOICE_MTH6 = MyBase.Columns("INVOICE_MTH6")
            Me.columnINVOICE_MTH7 = MyBase.Columns("INVOICE_MTH7")
            Me.columnINVOICE_MTH8 = MyBase.Columns("INVOICE_MTH8")
            Me.columnINVOICE_MTH9 = MyBase.Columns("INVOICE_MTH9")
            Me.columnLAST_CREDIT_REV = MyBase.Columns("LAST_CREDIT_REV")
            Me.columnLAST_HEADER = MyBase.Columns("LAST_HEADER")
            Me.columnLAST_INV_DATE = MyBase.Columns("LAST_INV_DATE")
            Me.columnLAST_PAY_DATE = MyBase.Columns("LAST_PAY_DATE")
            Me.columnLAST_UPDATED = MyBase.Columns("LAST_UPDATED")
            Me.columnMEMBER_REMINDER_DATE = MyBase.Columns("MEMBER_REMINDER_DATE")
            Me.columnMEMBER_RENEWAL_DATE = MyBase.Columns("MEMBER_RENEWAL_DATE")
            Me.columnMEMBER_SINCET = MyBase.Columns("MEMBER_SINCET")
            Me.columnMEMO_OFFSET = MyBase.Columns("MEMO_OFFSET")
            Me.columnMEMO_SIZE = MyBase.Columns("MEMO_SIZE")
            Me.columnMODIFY = MyBase.Columns("MODIFY")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnNEXT_CREDIT_REV = MyBase.Columns("NEXT_CREDIT_REV")
            Me.columnNO_OF_HEADER = MyBase.Columns("NO_OF_HEADER")
            Me.columnOVERRIDE_PRODUCT_NOMINAL = MyBase.Columns("OVERRIDE_PRODUCT_NOMINAL")
            Me.columnOVERRIDE_PRODUCT_TAX = MyBase.Columns("OVERRIDE_PRODUCT_TAX")
            Me.columnPAYMENT_BF = MyBase.Columns("PAYMENT_BF")
            Me.columnPAYMENT_CF = MyBase.Columns("PAYMENT_CF")
            Me.columnPAYMENT_DUE_DAYS = MyBase.Columns("PAYMENT_DUE_DAYS")
            Me.columnPAYMENT_MTH1 = MyBase.Columns("PAYMENT_MTH1")
            Me.columnPAYMENT_MTH10 = MyBase.Columns("PAYMENT_MTH10")
            Me.columnPAYMENT_MTH11 = MyBase.Columns("PAYMENT_MTH11")
            Me.columnPAYMENT_MTH12 = MyBase.Columns("PAYMENT_MTH12")
            Me.columnPAYMENT_MTH2 = MyBase.Columns("PAYMENT_MTH2")
            Me.columnPAYMENT_MTH3 = MyBase.Columns("PAYMENT_MTH3")
            Me.columnPAYMENT_MTH4 = MyBase.Columns("PAYMENT_MTH4")
            Me.columnPAYMENT_MTH5 = MyBase.Columns("PAYMENT_MTH5")
            Me.columnPAYMENT_MTH6 = MyBase.Columns("PAYMENT_MTH6")
            Me.columnPAYMENT_MTH7 = MyBase.Columns("PAYMENT_MTH7")
            Me.columnPAYMENT_MTH8 = MyBase.Columns("PAYMENT_MTH8")
            Me.columnPAYMENT_MTH9 = MyBase.Columns("PAYMENT_MTH9")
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewPurchaseRecordRow() As PurchaseRecordRow
            Return CType(Me.NewRow,PurchaseRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PurchaseRecordRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PurchaseRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PurchaseRecordRowChangedEvent) Is Nothing) Then
                RaiseEvent PurchaseRecordRowChanged(Me, New PurchaseRecordRowChangeEvent(CType(e.Row,PurchaseRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PurchaseRecordRowChangingEvent) Is Nothing) Then
                RaiseEvent PurchaseRecordRowChanging(Me, New PurchaseRecordRowChangeEvent(CType(e.Row,PurchaseRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PurchaseRecordRowDeletedEvent) Is Nothing) Then
                RaiseEvent PurchaseRecordRowDeleted(Me, New PurchaseRecordRowChangeEvent(CType(e.Row,PurchaseRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PurchaseRecordRowDeletingEvent) Is Nothing) Then
                RaiseEvent PurchaseRecordRowDeleting(Me, New PurchaseRecordRowChangeEvent(CType(e.Row,PurchaseRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovePurchaseRecordRow(ByVal row As PurchaseRecordRow)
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
            attribute2.FixedValue = "PurchaseRecordDataTable"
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
