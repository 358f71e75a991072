Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class InvoiceRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of InvoiceRecordRow)
        
        Private columnACCOUNT_REF As Global.System.Data.DataColumn
        
        Private columnADDRESS_1 As Global.System.Data.DataColumn
        
        Private columnADDRESS_2 As Global.System.Data.DataColumn
        
        Private columnADDRESS_3 As Global.System.Data.DataColumn
        
        Private columnADDRESS_4 As Global.System.Data.DataColumn
        
        Private columnADDRESS_5 As Global.System.Data.DataColumn
        
        Private columnAMOUNT_PREPAID As Global.System.Data.DataColumn
        
        Private columnBANK_CODE As Global.System.Data.DataColumn
        
        Private columnBASE_AMOUNT_PAID As Global.System.Data.DataColumn
        
        Private columnBASE_CARR_NET As Global.System.Data.DataColumn
        
        Private columnBASE_CARR_TAX As Global.System.Data.DataColumn
        
        Private columnBASE_NETVALUE_DISCOUNT As Global.System.Data.DataColumn
        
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
        
        Private columnCOURIER As Global.System.Data.DataColumn
        
        Private columnCURRENCY As Global.System.Data.DataColumn
        
        Private columnCURRENCY_USED As Global.System.Data.DataColumn
        
        Private columnCUST_DISC_RATE As Global.System.Data.DataColumn
        
        Private columnCUST_ORDER_NUMBER As Global.System.Data.DataColumn
        
        Private columnCUST_TEL_NUMBER As Global.System.Data.DataColumn
        
        Private columnDEF_TAX_CODE As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_1 As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_2 As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_3 As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_4 As Global.System.Data.DataColumn
        
        Private columnDEL_ADDRESS_5 As Global.System.Data.DataColumn
        
        Private columnDELETED_FLAG As Global.System.Data.DataColumn
        
        Private columnDELIVERY_NAME As Global.System.Data.DataColumn
        
        Private columnDISCOUNT_COMMENT1 As Global.System.Data.DataColumn
        
        Private columnDISCOUNT_COMMENT2 As Global.System.Data.DataColumn
        
        Private columnDISCOUNT_TYPE As Global.System.Data.DataColumn
        
        Private columnDUNS_NUMBER As Global.System.Data.DataColumn
        
        Private columnEURO_GROSS As Global.System.Data.DataColumn
        
        Private columnEURO_RATE As Global.System.Data.DataColumn
        
        Private columnEXTERNAL_USAGE As Global.System.Data.DataColumn
        
        Private columnFIRST_ITEM As Global.System.Data.DataColumn
        
        Private columnFOREIGN_GROSS As Global.System.Data.DataColumn
        
        Private columnFOREIGN_RATE As Global.System.Data.DataColumn
        
        Private columnGLOBAL_DEPT_NUMBER As Global.System.Data.DataColumn
        
        Private columnGLOBAL_DETAILS As Global.System.Data.DataColumn
        
        Private columnGLOBAL_NOM_CODE As Global.System.Data.DataColumn
        
        Private columnGLOBAL_TAX_CODE As Global.System.Data.DataColumn
        
        Private columnINVOICE_DATE As Global.System.Data.DataColumn
        
        Private columnINVOICE_NUMBER As Global.System.Data.DataColumn
        
        Private columnINVOICE_TYPE_CODE As Global.System.Data.DataColumn
        
        Private columnITEMS_NET As Global.System.Data.DataColumn
        
        Private columnITEMS_TAX As Global.System.Data.DataColumn
        
        Private columnLAST_NETVALUE_DISCOUNT As Global.System.Data.DataColumn
        
        Private columnLAST_UPDATED As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnNETVALUE_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnNETVALUE_DISCOUNT As Global.System.Data.DataColumn
        
        Private columnNETVALUE_DISCOUNT_PERCENT As Global.System.Data.DataColumn
        
        Private columnNOTES_1 As Global.System.Data.DataColumn
        
        Private columnNOTES_2 As Global.System.Data.DataColumn
        
        Private columnNOTES_3 As Global.System.Data.DataColumn
        
        Private columnORDER_NUMBER As Global.System.Data.DataColumn
        
        Private columnPAYMENT_REF As Global.System.Data.DataColumn
        
        Private columnPAYMENT_TAX_CODE As Global.System.Data.DataColumn
        
        Private columnPAYMENT_TYPE As Global.System.Data.DataColumn
        
        Private columnPOSTED_CODE As Global.System.Data.DataColumn
        
        Private columnPRACTICE_SOLUTIONS_REFN As Global.System.Data.DataColumn
        
        Private columnPRINTED_CODE As Global.System.Data.DataColumn
        
        Private columnQUOTE_EXPIRY As Global.System.Data.DataColumn
        
        Private columnQUOTE_STATUS As Global.System.Data.DataColumn
        
        Private columnRECORD_CREATE_DATE As Global.System.Data.DataColumn
        
        Private columnRECORD_DELETED As Global.System.Data.DataColumn
        
        Private columnRECORD_MODIFY_DATE As Global.System.Data.DataColumn
        
        Private columnRECURRING_REFERENCE As Global.System.Data.DataColumn
        
        Private columnSEND_VIA_EMAIL As Global.System.Data.DataColumn
        
        Private columnSETTLEMENT_DISC_RATE As Global.System.Data.DataColumn
        
        Private columnSETTLEMENT_DUE_DAYS As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnTAKEN_BY As Global.System.Data.DataColumn
        
        Private columnTOTAL_BYTES As Global.System.Data.DataColumn
        
        Private columnUNALLOCATED_NETVALUE_DISCOUNT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InvoiceRecord"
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
        Public ReadOnly Property ACCOUNT_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_REF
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
        Public ReadOnly Property AMOUNT_PREPAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMOUNT_PREPAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BASE_AMOUNT_PAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_AMOUNT_PAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BASE_CARR_NETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_CARR_NET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BASE_CARR_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_CARR_TAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BASE_NETVALUE_DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_NETVALUE_DISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BASE_SETT_DISC_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_SETT_DISC_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BASE_TOT_NETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_TOT_NET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BASE_TOT_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_TOT_TAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CARR_DEPT_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARR_DEPT_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CARR_NETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARR_NET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CARR_NOM_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARR_NOM_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CARR_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARR_TAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CARR_TAX_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARR_TAX_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CONSIGNMENT_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONSIGNMENT_REF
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
        Public ReadOnly Property COURIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURIER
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
        Public ReadOnly Property CURRENCY_USEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURRENCY_USED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CUST_DISC_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUST_DISC_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CUST_ORDER_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUST_ORDER_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CUST_TEL_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUST_TEL_NUMBER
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
        Public ReadOnly Property DELETED_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELETED_FLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DELIVERY_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVERY_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISCOUNT_COMMENT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT_COMMENT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISCOUNT_COMMENT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT_COMMENT2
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
        Public ReadOnly Property EURO_GROSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEURO_GROSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EURO_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEURO_RATE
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
        Public ReadOnly Property FIRST_ITEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_ITEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOREIGN_GROSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOREIGN_GROSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOREIGN_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOREIGN_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLOBAL_DEPT_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLOBAL_DEPT_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLOBAL_DETAILSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLOBAL_DETAILS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLOBAL_NOM_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLOBAL_NOM_CODE
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InvoiceRecordRowChanging As InvoiceRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InvoiceRecordRowChanged As InvoiceRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InvoiceRecordRowDeleting As InvoiceRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InvoiceRecordRowDeleted As InvoiceRecordRowChangeEventHandler
        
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
            Me.columnINVOICE_DATE = MyBase.Columns("INVOICE_DATE")
            Me.columnINVOICE_NUMBER = MyBase.Columns("INVOICE_NUMBER")
            Me.columnINVOICE_TYPE_CODE = MyBase.Columns("INVOICE_TYPE_CODE")
            Me.columnITEMS_NET = MyBase.Columns("ITEMS_NET")
            Me.columnITEMS_TAX = MyBase.Columns("ITEMS_TAX")
            Me.columnLAST_NETVALUE_DISCOUNT = MyBase.Columns("LAST_NETVALUE_DISCOUNT")
            Me.columnLAST_UPDATED = MyBase.Columns("LAST_UPDATED")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnNETVALUE_DESCRIPTION = MyBase.Columns("NETVALUE_DESCRIPTION")
            Me.columnNETVALUE_DISCOUNT = MyBase.Columns("NETVALUE_DISCOUNT")
            Me.columnNETVALUE_DISCOUNT_PERCENT = MyBase.Columns("NETVALUE_DISCOUNT_PERCENT")
            Me.columnNOTES_1 = MyBase.Columns("NOTES_1")
            Me.columnNOTES_2 = MyBase.Columns("NOTES_2")
            Me.columnNOTES_3 = MyBase.Columns("NOTES_3")
            Me.columnORDER_NUMBER = MyBase.Columns("ORDER_NUMBER")
            Me.columnPAYMENT_REF = MyBase.Columns("PAYMENT_REF")
            Me.columnPAYMENT_TAX_CODE = MyBase.Columns("PAYMENT_TAX_CODE")
            Me.columnPAYMENT_TYPE = MyBase.Columns("PAYMENT_TYPE")
            Me.columnPOSTED_CODE = MyBase.Columns("POSTED_CODE")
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
            Me.columnDISCOUNT_COMMENT1 = New Global.System.Data.DataColumn("DISCOUNT_COMMENT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT_COMMENT1)
            Me.columnDISCOUNT_COMMENT2 = New Global.System.Data.DataColumn("DISCOUNT_COMMENT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT_COMMENT2)
            Me.columnDISCOUNT_TYPE = New Global.System.Data.DataColumn("DISCOUNT_TYPE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT_TYPE)
            Me.columnDUNS_NUMBER = New Global.System.Data.DataColumn("DUNS_NUMBER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnINVOICE_DATE = New Global.System.Data.DataColumn("INVOICE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_DATE)
            Me.columnINVOICE_NUMBER = New Global.System.Data.DataColumn("INVOICE_NUMBER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_NUMBER)
            Me.columnINVOICE_TYPE_CODE = New Global.System.Data.DataColumn("INVOICE_TYPE_CODE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_TYPE_CODE)
            Me.columnITEMS_NET = New Global.System.Data.DataColumn("ITEMS_NET", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEMS_NET)
            Me.columnITEMS_TAX = New Global.System.Data.DataColumn("ITEMS_TAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEMS_TAX)
            Me.columnLAST_NETVALUE_DISCOUNT = New Global.System.Data.DataColumn("LAST_NETVALUE_DISCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_NETVALUE_DISCOUNT)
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
            Me.columnORDER_NUMBER = New Global.System.Data.DataColumn("ORDER_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORDER_NUMBER)
            Me.columnPAYMENT_REF = New Global.System.Data.DataColumn("PAYMENT_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_REF)
            Me.columnPAYMENT_TAX_CODE = New Global.System.Data.DataColumn("PAYMENT_TAX_CODE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_TAX_CODE)
            Me.columnPAYMENT_TYPE = New Global.System.Data.DataColumn("PAYMENT_TYPE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_TYPE)
            Me.columnPOSTED_CODE = New Global.System.Data.DataColumn("POSTED_CODE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSTED_CODE)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnINVOICE_NUMBER}, true))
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
            Me.columnBASE_NETVALUE_DISCOUNT.Caption = "Net Value Discount Amount In base Currency"
            Me.columnBASE_SETT_DISC_RATE.Caption = "Base Settlement Discount % Rate"
            Me.columnBASE_TOT_NET.Caption = "Base Net Amount(goods no carriage)"
            Me.columnBASE_TOT_TAX.Caption = "Base Tax Amount(goods no carriage)"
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
            Me.columnDISCOUNT_COMMENT1.Caption = "Text For Discount Comment"
            Me.columnDISCOUNT_COMMENT1.MaxLength = 8
            Me.columnDISCOUNT_COMMENT2.Caption = "Text For Discount Comment"
            Me.columnDISCOUNT_COMMENT2.MaxLength = 8
            Me.columnDISCOUNT_TYPE.Caption = "Discount Type"
            Me.columnDUNS_NUMBER.Caption = "Duns Number"
            Me.columnEURO_GROSS.Caption = "Euro Gross Amount"
            Me.columnEURO_RATE.Caption = "Euro Rate"
            Me.columnEXTERNAL_USAGE.Caption = "Number of External Usages"
            Me.columnFIRST_ITEM.Caption = "Record Number of First Invoice Item"
            Me.columnFOREIGN_GROSS.Caption = "Foreign Gross Amount"
            Me.columnFOREIGN_RATE.Caption = "Foreign Rate for Euro Currency"
            Me.columnGLOBAL_DEPT_NUMBER.Caption = "Global Department Number"
            Me.columnGLOBAL_DETAILS.Caption = "Global Details"
            Me.columnGLOBAL_DETAILS.MaxLength = 60
            Me.columnGLOBAL_NOM_CODE.Caption = "Global Nominal Code"
            Me.columnGLOBAL_NOM_CODE.MaxLength = 8
            Me.columnGLOBAL_TAX_CODE.Caption = "Global Tax Code"
            Me.columnINVOICE_DATE.Caption = "Invoice Date"
            Me.columnINVOICE_NUMBER.AllowDBNull = false
            Me.columnINVOICE_NUMBER.Unique = true
            Me.columnINVOICE_NUMBER.Caption = "Invoice Number Limited to 7 digits"
            Me.columnINVOICE_TYPE_CODE.Caption = "Invoice Type Code"
            Me.columnITEMS_NET.Caption = "Net Amount (Goods but not carriage)"
            Me.columnITEMS_TAX.Caption = "Tax Amount (Goods but not carriage)"
            Me.columnLAST_NETVALUE_DISCOUNT.Caption = "Last Value Discount Amount"
            Me.columnLAST_UPDATED.Caption = "Last" &Global.Microsoft.VisualBasic.ChrW(160)&"Updated Date"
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
            Me.columnORDER_NUMBER.Caption = "Corresponding Order Number"
            Me.columnORDER_NUMBER.MaxLength = 7
            Me.columnPAYMENT_REF.Caption = "Payment Reference"
            Me.columnPAYMENT_REF.MaxLength = 8
            Me.columnPAYMENT_TAX_CODE.Caption = "Payment Reference"
            Me.columnPAYMENT_TYPE.Caption = "Payment Type (sdoSR/sdoSA)"
            Me.columnPOSTED_CODE.Caption = "Posted Flag - Yes/No"
            Me.columnPRACTICE_SOLUTIONS_REFN.Caption = "Sage Practice Solutions Reference"
            Me.columnPRACTICE_SOLUTIONS_REFN.MaxLength = 11
            Me.columnPRINTED_CODE.Caption = "Printed Flag - Yes/No"
            Me.columnQUOTE_EXPIRY.Caption = "The expiry date of the quotation"
            Me.columnQUOTE_STATUS.Caption = "The status of the quotation"
            Me.columnRECORD_CREATE_DATE.Caption = "Date and time when the record was created"
            Me.columnRECORD_DELETED.Caption = "Flag denoting if the record has been deleted"
            Me.columnRECORD_MODIFY_DATE.Caption = "Date and time when the record was modified"
            Me.columnRECURRING_REFERENCE.Caption = "Recurring Reference"
            Me.columnRECURRING_REFERENCE.MaxLength = 11
            Me.columnSEND_VIA_EMAIL.Caption = "Flag To Set Invoice Output To Email"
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
        Public Function NewInvoiceRecordRow() As InvoiceRecordRow
            Return CType(Me.NewRow,InvoiceRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvoiceRecordRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvoiceRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InvoiceRecordRowChangedEvent) Is Nothing) Then
                RaiseEvent InvoiceRecordRowChanged(Me, New InvoiceRecordRowChangeEvent(CType(e.Row,InvoiceRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InvoiceRecordRowChangingEvent) Is Nothing) Then
                RaiseEvent InvoiceRecordRowChanging(Me, New InvoiceRecordRowChangeEvent(CType(e.Row,InvoiceRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InvoiceRecordRowDeletedEvent) Is Nothing) Then
                RaiseEvent InvoiceRecordRowDeleted(Me, New InvoiceRecordRowChangeEvent(CType(e.Row,InvoiceRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InvoiceRecordRowDeletingEvent) Is Nothing) Then
                RaiseEvent InvoiceRecordRowDeleting(Me, New InvoiceRecordRowChangeEvent(CType(e.Row,InvoiceRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveInvoiceRecordRow(ByVal row As InvoiceRecordRow)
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
            attribute2.FixedValue = "InvoiceRecordDataTable"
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
