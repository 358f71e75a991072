Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SopRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of SopRecordRow)
        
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
        
        Private columnDESPATCH_DATE As Global.System.Data.DataColumn
        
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
        
        Private columnINTRASTAT_STATUS As Global.System.Data.DataColumn
        
        Private columnINVOICE_NUMBER As Global.System.Data.DataColumn
        
        Private columnITEMS_NET As Global.System.Data.DataColumn
        
        Private columnLAST_NETVALUE_DISCOUNT As Global.System.Data.DataColumn
        
        Private columnITEMS_TAX As Global.System.Data.DataColumn
        
        Private columnLAST_UPDATED As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnNETVALUE_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnNETVALUE_DISCOUNT As Global.System.Data.DataColumn
        
        Private columnNETVALUE_DISCOUNT_PERCENT As Global.System.Data.DataColumn
        
        Private columnNOTES_1 As Global.System.Data.DataColumn
        
        Private columnNOTES_2 As Global.System.Data.DataColumn
        
        Private columnNOTES_3 As Global.System.Data.DataColumn
        
        Private columnORDER_DATE As Global.System.Data.DataColumn
        
        Private columnORDER_NUMBER As Global.System.Data.DataColumn
        
        Private columnORDER_TYPE As Global.System.Data.DataColumn
        
        Private columnPAYMENT_REF As Global.System.Data.DataColumn
        
        Private columnPAYMENT_TAX_CODE As Global.System.Data.DataColumn
        
        Private columnPAYMENT_TYPE As Global.System.Data.DataColumn
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SopRecordRowChanging As SopRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SopRecordRowChanged As SopRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SopRecordRowDeleting As SopRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SopRecordRowDeleted As SopRecordRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SopRecord"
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
        Public ReadOnly Property DESPATCH_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPATCH_DATE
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLOBAL_TAX_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLOBAL_TAX_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INTRASTAT_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINTRASTAT_STATUS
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
        Public ReadOnly Property ITEMS_NETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEMS_NET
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
        Public ReadOnly Property ITEMS_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEMS_TAX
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
        Public ReadOnly Property ORDER_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDER_DATE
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
        Public ReadOnly Property ORDER_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDER_TYPE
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
        
    End Class
    
End Class
