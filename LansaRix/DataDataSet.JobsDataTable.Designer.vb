Option Strict Off
Option Explicit On

Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class JobsDataTable
        Inherits Global.System.Data.TypedTableBase(Of JobsRow)
        
        Private columnJobID As Global.System.Data.DataColumn
        
        Private columnJobName As Global.System.Data.DataColumn
        
        Private columnEnabled As Global.System.Data.DataColumn
        
        Private columnCompanyNameFormat As Global.System.Data.DataColumn
        
        Private columnAddressFormat As Global.System.Data.DataColumn
        
        Private columnUpperCasePostCodes As Global.System.Data.DataColumn
        
        Private columnSageAccDataPath As Global.System.Data.DataColumn
        
        Private columnSageUserName As Global.System.Data.DataColumn
        
        Private columnSagePassword As Global.System.Data.DataColumn
        
        Private columnCustomerAssociationType As Global.System.Data.DataColumn
        
        Private columnCustomerAssociationAccNo As Global.System.Data.DataColumn
        
        Private columnInsertAs As Global.System.Data.DataColumn
        
        Private columnOrderTakenBy As Global.System.Data.DataColumn
        
        Private columnHTTPImportURL As Global.System.Data.DataColumn
        
        Private columnHTTPCallBackURL As Global.System.Data.DataColumn
        
        Private columnHTTPUseAuthentication As Global.System.Data.DataColumn
        
        Private columnHTTPUserName As Global.System.Data.DataColumn
        
        Private columnHTTPPassword As Global.System.Data.DataColumn
        
        Private columnSaveToSageOnDownload As Global.System.Data.DataColumn
        
        Private columnSageCompany As Global.System.Data.DataColumn
        
        Private columnDatabasePassword As Global.System.Data.DataColumn
        
        Private columnDatabaseUserName As Global.System.Data.DataColumn
        
        Private columnDatabaseName As Global.System.Data.DataColumn
        
        Private columnDatabaseHost As Global.System.Data.DataColumn
        
        Private columnDataBasePort As Global.System.Data.DataColumn
        
        Private columnImportSource As Global.System.Data.DataColumn
        
        Private columnSagePath As Global.System.Data.DataColumn
        
        Private columnDbCustTbl As Global.System.Data.DataColumn
        
        Private columnDbCustTblCustID As Global.System.Data.DataColumn
        
        Private columnDbOrdTbl As Global.System.Data.DataColumn
        
        Private columnDbOrdTblCustID As Global.System.Data.DataColumn
        
        Private columnDbOrdTblOrderID As Global.System.Data.DataColumn
        
        Private columnDbOrdTblFlagField As Global.System.Data.DataColumn
        
        Private columnDbItemsTbl As Global.System.Data.DataColumn
        
        Private columnDbItemsTblSortType As Global.System.Data.DataColumn
        
        Private columnDbItemsTblSortColumn As Global.System.Data.DataColumn
        
        Private columnDbItemsTblOrderID As Global.System.Data.DataColumn
        
        Private columnDbUpdateTbl As Global.System.Data.DataColumn
        
        Private columnDbCommandTimeOut As Global.System.Data.DataColumn
        
        Private columnDbIgnoreFlagField As Global.System.Data.DataColumn
        
        Private columnUseSageProductText As Global.System.Data.DataColumn
        
        Private columnAddProductsToSage As Global.System.Data.DataColumn
        
        Private columnUseMyOwnOrderNumbers As Global.System.Data.DataColumn
        
        Private columnCustMatchFields As Global.System.Data.DataColumn
        
        Private columnFilesDirectory As Global.System.Data.DataColumn
        
        Private columnArchiveFilesDirectory As Global.System.Data.DataColumn
        
        Private columnArchiveImportedFiles As Global.System.Data.DataColumn
        
        Private columnRenameArchivedFiles As Global.System.Data.DataColumn
        
        Private columnAutoCreatePOP As Global.System.Data.DataColumn
        
        Private columnReUsePOP As Global.System.Data.DataColumn
        
        Private columnGlobalNominalCode As Global.System.Data.DataColumn
        
        Private columnProductNominalCode As Global.System.Data.DataColumn
        
        Private columnBankAccount As Global.System.Data.DataColumn
        
        Private columnInvoiceSOPType As Global.System.Data.DataColumn
        
        Private columnCarriageNominalCode As Global.System.Data.DataColumn
        
        Private columnPaymentType As Global.System.Data.DataColumn
        
        Private columnAlwaysUseFormGlobalNominalCode As Global.System.Data.DataColumn
        
        Private columnAlwaysUseFormProductNominalCode As Global.System.Data.DataColumn
        
        Private columnAlwaysUseFormBankAccount As Global.System.Data.DataColumn
        
        Private columnSimulateSaveToSage As Global.System.Data.DataColumn
        
        Private columnFTPServer As Global.System.Data.DataColumn
        
        Private columnFTPUserName As Global.System.Data.DataColumn
        
        Private columnFTPPassword As Global.System.Data.DataColumn
        
        Private columnFTPPickDir As Global.System.Data.DataColumn
        
        Private columnFTPArchiveDir As Global.System.Data.DataColumn
        
        Private columnFTPPassive As Global.System.Data.DataColumn
        
        Private columnFTPArchiveFiles As Global.System.Data.DataColumn
        
        Private columnCSVOptions As Global.System.Data.DataColumn
        
        Private columnCsvHasHeaders As Global.System.Data.DataColumn
        
        Private columnDisableFetchNotifications As Global.System.Data.DataColumn
        
        Private columnHTTPDataType As Global.System.Data.DataColumn
        
        Private columnUseSageProductTaxCodes As Global.System.Data.DataColumn
        
        Private columnPaymentRef As Global.System.Data.DataColumn
        
        Private columnTermsAgreed As Global.System.Data.DataColumn
        
        Private columnGetMissingProductDataFromSage As Global.System.Data.DataColumn
        
        Private columnGetMissingCustomerDataFromSage As Global.System.Data.DataColumn
        
        Private columnGlobalDetails As Global.System.Data.DataColumn
        
        Private columnManageStock As Global.System.Data.DataColumn
        
        Private columnGlobalTaxCode As Global.System.Data.DataColumn
        
        Private columnProductMustExistInSage As Global.System.Data.DataColumn
        
        Private columnConsolidateOrders As Global.System.Data.DataColumn
        
        Private columnSageSupplierAcc As Global.System.Data.DataColumn
        
        Private columnSyncSopAndPop As Global.System.Data.DataColumn
        
        Private columnUseSagePricelists As Global.System.Data.DataColumn
        
        Private columnCreateProject As Global.System.Data.DataColumn
        
        Private columnTransSkipZeroPricedItems As Global.System.Data.DataColumn
        
        Private columnSavedOrderStorageAction As Global.System.Data.DataColumn
        
        Private columnSavedOrderStorageDays As Global.System.Data.DataColumn
        
        Private columnIgnoreAccountOnHold As Global.System.Data.DataColumn
        
        Private columnEnableLogging As Global.System.Data.DataColumn
        
        Private columnFtpsOverTls As Global.System.Data.DataColumn
        
        Private columnSftpKeyFilePath As Global.System.Data.DataColumn
        
        Private columnFtpPort As Global.System.Data.DataColumn
        
        Private columnSFtpPort As Global.System.Data.DataColumn
        
        Private columnHttpReadTimeout As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Jobs"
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
        Public ReadOnly Property JobIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JobNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyNameFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyNameFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddressFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressFormat
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event JobsRowChanging As JobsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event JobsRowChanged As JobsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event JobsRowDeleting As JobsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event JobsRowDeleted As JobsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpperCasePostCodesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpperCasePostCodes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SageAccDataPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSageAccDataPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SageUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSageUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SagePasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSagePassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustomerAssociationTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerAssociationType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustomerAssociationAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerAssociationAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InsertAsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertAs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderTakenByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderTakenBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HTTPImportURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTTPImportURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HTTPCallBackURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTTPCallBackURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HTTPUseAuthenticationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTTPUseAuthentication
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HTTPUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTTPUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HTTPPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTTPPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaveToSageOnDownloadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaveToSageOnDownload
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SageCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSageCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DatabasePasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatabasePassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DatabaseUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatabaseUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DatabaseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatabaseName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DatabaseHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatabaseHost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataBasePortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataBasePort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SagePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSagePath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DbCustTblColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDbCustTbl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DbCustTblCustIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDbCustTblCustID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DbOrdTblColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDbOrdTbl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DbOrdTblCustIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDbOrdTblCustID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DbOrdTblOrderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDbOrdTblOrderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DbOrdTblFlagFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDbOrdTblFlagField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DbItemsTblColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDbItemsTbl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DbItemsTblSortTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDbItemsTblSortType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DbItemsTblSortColumnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDbItemsTblSortColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DbItemsTblOrderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDbItemsTblOrderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DbUpdateTblColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDbUpdateTbl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DbCommandTimeOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDbCommandTimeOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DbIgnoreFlagFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDbIgnoreFlagField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UseSageProductTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseSageProductText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddProductsToSageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddProductsToSage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UseMyOwnOrderNumbersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseMyOwnOrderNumbers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustMatchFieldsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustMatchFields
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FilesDirectoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilesDirectory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArchiveFilesDirectoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArchiveFilesDirectory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArchiveImportedFilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArchiveImportedFiles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RenameArchivedFilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenameArchivedFiles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutoCreatePOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoCreatePOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReUsePOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReUsePOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GlobalNominalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobalNominalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProductNominalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductNominalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InvoiceSOPTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceSOPType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CarriageNominalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarriageNominalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AlwaysUseFormGlobalNominalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlwaysUseFormGlobalNominalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AlwaysUseFormProductNominalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlwaysUseFormProductNominalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AlwaysUseFormBankAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlwaysUseFormBankAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SimulateSaveToSageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSimulateSaveToSage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPServerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPServer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPPickDirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPPickDir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPArchiveDirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPArchiveDir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPPassiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPPassive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPArchiveFilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPArchiveFiles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSVOptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSVOptions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CsvHasHeadersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCsvHasHeaders
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DisableFetchNotificationsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisableFetchNotifications
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HTTPDataTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTTPDataType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UseSageProductTaxCodesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseSageProductTaxCodes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TermsAgreedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermsAgreed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GetMissingProductDataFromSageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetMissingProductDataFromSage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GetMissingCustomerDataFromSageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetMissingCustomerDataFromSage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GlobalDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobalDetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ManageStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManageStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GlobalTaxCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobalTaxCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProductMustExistInSageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductMustExistInSage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ConsolidateOrdersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsolidateOrders
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SageSupplierAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSageSupplierAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SyncSopAndPopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyncSopAndPop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UseSagePricelistsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseSagePricelists
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateProjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateProject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransSkipZeroPricedItemsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransSkipZeroPricedItems
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SavedOrderStorageActionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSavedOrderStorageAction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SavedOrderStorageDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSavedOrderStorageDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IgnoreAccountOnHoldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIgnoreAccountOnHold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EnableLoggingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableLogging
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FtpsOverTlsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFtpsOverTls
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SftpKeyFilePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSftpKeyFilePath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFtpPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SFtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFtpPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HttpReadTimeoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHttpReadTimeout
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JobsRow
            Get
                Return CType(Me.Rows(index),JobsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddJobsRow(ByVal row As JobsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddJobsRow( _
                    ByVal JobName As String,  _
                    ByVal Enabled As Boolean,  _
                    ByVal CompanyNameFormat As String,  _
                    ByVal AddressFormat As String,  _
                    ByVal UpperCasePostCodes As Boolean,  _
                    ByVal SageAccDataPath As String,  _
                    ByVal SageUserName As String,  _
                    ByVal SagePassword As String,  _
                    ByVal CustomerAssociationType As String,  _
                    ByVal CustomerAssociationAccNo As String,  _
                    ByVal InsertAs As String,  _
                    ByVal OrderTakenBy As String,  _
                    ByVal HTTPImportURL As String,  _
                    ByVal HTTPCallBackURL As String,  _
                    ByVal HTTPUseAuthentication As Boolean,  _
                    ByVal HTTPUserName As String,  _
                    ByVal HTTPPassword As String,  _
                    ByVal SaveToSageOnDownload As Boolean,  _
                    ByVal SageCompany As String,  _
                    ByVal DatabasePassword As String,  _
                    ByVal DatabaseUserName As String,  _
                    ByVal DatabaseName As String,  _
                    ByVal DatabaseHost As String,  _
                    ByVal DataBasePort As String,  _
                    ByVal ImportSource As String,  _
                    ByVal SagePath As String,  _
                    ByVal DbCustTbl As String,  _
                    ByVal DbCustTblCustID As String,  _
                    ByVal DbOrdTbl As String,  _
                    ByVal DbOrdTblCustID As String,  _
                    ByVal DbOrdTblOrderID As String,  _
                    ByVal DbOrdTblFlagField As String,  _
                    ByVal DbItemsTbl As String,  _
                    ByVal DbItemsTblSortType As String,  _
                    ByVal DbItemsTblSortColumn As String,  _
                    ByVal DbItemsTblOrderID As String,  _
                    ByVal DbUpdateTbl As String,  _
                    ByVal DbCommandTimeOut As Integer,  _
                    ByVal DbIgnoreFlagField As Boolean,  _
                    ByVal UseSageProductText As Boolean,  _
                    ByVal AddProductsToSage As Boolean,  _
                    ByVal UseMyOwnOrderNumbers As Boolean,  _
                    ByVal CustMatchFields As String,  _
                    ByVal FilesDirectory As String,  _
                    ByVal ArchiveFilesDirectory As String,  _
                    ByVal ArchiveImportedFiles As Boolean,  _
                    ByVal RenameArchivedFiles As Boolean,  _
                    ByVal AutoCreatePOP As Boolean,  _
                    ByVal ReUsePOP As Boolean,  _
                    ByVal GlobalNominalCode As String,  _
                    ByVal ProductNominalCode As String,  _
                    ByVal BankAccount As String,  _
                    ByVal InvoiceSOPType As String,  _
                    ByVal CarriageNominalCode As String,  _
                    ByVal PaymentType As String,  _
                    ByVal AlwaysUseFormGlobalNominalCode As Boolean,  _
                    ByVal AlwaysUseFormProductNominalCode As Boolean,  _
                    ByVal AlwaysUseFormBankAccount As Boolean,  _
                    ByVal SimulateSaveToSage As Boolean,  _
                    ByVal FTPServer As String,  _
                    ByVal FTPUserName As String,  _
                    ByVal FTPPassword As String,  _
                    ByVal FTPPickDir As String,  _
                    ByVal FTPArchiveDir As String,  _
                    ByVal FTPPassive As Boolean,  _
                    ByVal FTPArchiveFiles As Boolean,  _
                    ByVal CSVOptions As String,  _
                    ByVal CsvHasHeaders As Boolean,  _
                    ByVal DisableFetchNotifications As Boolean,  _
                    ByVal HTTPDataType As String,  _
                    ByVal UseSageProductTaxCodes As Boolean,  _
                    ByVal PaymentRef As String,  _
                    ByVal TermsAgreed As Boolean,  _
                    ByVal GetMissingProductDataFromSage As Boolean,  _
                    ByVal GetMissingCustomerDataFromSage As Boolean,  _
                    ByVal GlobalDetails As String,  _
                    ByVal ManageStock As Boolean,  _
                    ByVal GlobalTaxCode As String,  _
                    ByVal ProductMustExistInSage As Boolean,  _
                    ByVal ConsolidateOrders As Boolean,  _
                    ByVal SageSupplierAcc As String,  _
                    ByVal SyncSopAndPop As Boolean,  _
                    ByVal UseSagePricelists As Boolean,  _
                    ByVal CreateProject As Boolean,  _
                    ByVal TransSkipZeroPricedItems As Boolean,  _
                    ByVal SavedOrderStorageAction As Short,  _
                    ByVal SavedOrderStorageDays As Integer,  _
                    ByVal IgnoreAccountOnHold As Boolean,  _
                    ByVal EnableLogging As Boolean,  _
                    ByVal FtpsOverTls As Boolean,  _
                    ByVal SftpKeyFilePath As String,  _
                    ByVal FtpPort As Integer,  _
                    ByVal SFtpPort As Integer,  _
                    ByVal HttpReadTimeout As Integer) As JobsRow
            Dim rowJobsRow As JobsRow = CType(Me.NewRow,JobsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JobName, Enabled, CompanyNameFormat, AddressFormat, UpperCasePostCodes, SageAccDataPath, SageUserName, SagePassword, CustomerAssociationType, CustomerAssociationAccNo, InsertAs, OrderTakenBy, HTTPImportURL, HTTPCallBackURL, HTTPUseAuthentication, HTTPUserName, HTTPPassword, SaveToSageOnDownload, SageCompany, DatabasePassword, DatabaseUserName, DatabaseName, DatabaseHost, DataBasePort, ImportSource, SagePath, DbCustTbl, DbCustTblCustID, DbOrdTbl, DbOrdTblCustID, DbOrdTblOrderID, DbOrdTblFlagField, DbItemsTbl, DbItemsTblSortType, DbItemsTblSortColumn, DbItemsTblOrderID, DbUpdateTbl, DbCommandTimeOut, DbIgnoreFlagField, UseSageProductText, AddProductsToSage, UseMyOwnOrderNumbers, CustMatchFields, FilesDirectory, ArchiveFilesDirectory, ArchiveImportedFiles, RenameArchivedFiles, AutoCreatePOP, ReUsePOP, GlobalNominalCode, ProductNominalCode, BankAccount, InvoiceSOPType, CarriageNominalCode, PaymentType, AlwaysUseFormGlobalNominalCode, AlwaysUseFormProductNominalCode, AlwaysUseFormBankAccount, SimulateSaveToSage, FTPServer, FTPUserName, FTPPassword, FTPPickDir, FTPArchiveDir, FTPPassive, FTPArchiveFiles, CSVOptions, CsvHasHeaders, DisableFetchNotifications, HTTPDataType, UseSageProductTaxCodes, PaymentRef, TermsAgreed, GetMissingProductDataFromSage, GetMissingCustomerDataFromSage, GlobalDetails, ManageStock, GlobalTaxCode, ProductMustExistInSage, ConsolidateOrders, SageSupplierAcc, SyncSopAndPop, UseSagePricelists, CreateProject, TransSkipZeroPricedItems, SavedOrderStorageAction, SavedOrderStorageDays, IgnoreAccountOnHold, EnableLogging, FtpsOverTls, SftpKeyFilePath, FtpPort, SFtpPort, HttpReadTimeout}
            rowJobsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJobsRow)
            Return rowJobsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByJobID(ByVal JobID As Integer) As JobsRow
            Return CType(Me.Rows.Find(New Object() {JobID}),JobsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JobsDataTable = CType(MyBase.Clone,JobsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JobsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJobID = MyBase.Columns("JobID")
            Me.columnJobName = MyBase.Columns("JobName")
            Me.columnEnabled = MyBase.Columns("Enabled")
            Me.columnCompanyNameFormat = MyBase.Columns("CompanyNameFormat")
            Me.columnAddressFormat = MyBase.Columns("AddressFormat")
            Me.columnUpperCasePostCodes = MyBase.Columns("UpperCasePostCodes")
            Me.columnSageAccDataPath = MyBase.Columns("SageAccDataPath")
            Me.columnSageUserName = MyBase.Columns("SageUserName")
            Me.columnSagePassword = MyBase.Columns("SagePassword")
            Me.columnCustomerAssociationType = MyBase.Columns("CustomerAssociationType")
            Me.columnCustomerAssociationAccNo = MyBase.Columns("CustomerAssociationAccNo")
            Me.columnInsertAs = MyBase.Columns("InsertAs")
            Me.columnOrderTakenBy = MyBase.Columns("OrderTakenBy")
            Me.columnHTTPImportURL = MyBase.Columns("HTTPImportURL")
            Me.columnHTTPCallBackURL = MyBase.Columns("HTTPCallBackURL")
            Me.columnHTTPUseAuthentication = MyBase.Columns("HTTPUseAuthentication")
            Me.columnHTTPUserName = MyBase.Columns("HTTPUserName")
            Me.columnHTTPPassword = MyBase.Columns("HTTPPassword")
            Me.columnSaveToSageOnDownload = MyBase.Columns("SaveToSageOnDownload")
            Me.columnSageCompany = MyBase.Columns("SageCompany")
            Me.columnDatabasePassword = MyBase.Columns("DatabasePassword")
            Me.columnDatabaseUserName = MyBase.Columns("DatabaseUserName")
            Me.columnDatabaseName = MyBase.Columns("DatabaseName")
            Me.columnDatabaseHost = MyBase.Columns("DatabaseHost")
            Me.columnDataBasePort = MyBase.Columns("DataBasePort")
            Me.columnImportSource = MyBase.Columns("ImportSource")
            Me.columnSagePath = MyBase.Columns("SagePath")
            Me.columnDbCustTbl = MyBase.Columns("DbCustTbl")
            Me.columnDbCustTblCustID = MyBase.Columns("DbCustTblCustID")
            Me.columnDbOrdTbl = MyBase.Columns("DbOrdTbl")
            Me.columnDbOrdTblCustID = MyBase.Columns("DbOrdTblCustID")
            Me.columnDbOrdTblOrderID = MyBase.Columns("DbOrdTblOrderID")
            Me.columnDbOrdTblFlagField = MyBase.Columns("DbOrdTblFlagField")
            Me.columnDbItemsTbl = MyBase.Columns("DbItemsTbl")
            Me.columnDbItemsTblSortType = MyBase.Columns("DbItemsTblSortType")
            Me.columnDbItemsTblSortColumn = MyBase.Columns("DbItemsTblSortColumn")
            Me.columnDbItemsTblOrderID = MyBase.Columns("DbItemsTblOrderID")
            Me.columnDbUpdateTbl = MyBase.Columns("DbUpdateTbl")
            Me.columnDbCommandTimeOut = MyBase.Columns("DbCommandTimeOut")
            Me.columnDbIgnoreFlagField = MyBase.Columns("DbIgnoreFlagField")
            Me.columnUseSageProductText = MyBase.Columns("UseSageProductText")
            Me.columnAddProductsToSage = MyBase.Columns("AddProductsToSage")
            Me.columnUseMyOwnOrderNumbers = MyBase.Columns("UseMyOwnOrderNumbers")
            Me.columnCustMatchFields = MyBase.Columns("CustMatchFields")
            Me.columnFilesDirectory = MyBase.Columns("FilesDirectory")
            Me.columnArchiveFilesDirectory = MyBase.Columns("ArchiveFilesDirectory")
            Me.columnArchiveImportedFiles = MyBase.Columns("ArchiveImportedFiles")
            Me.columnRenameArchivedFiles = MyBase.Columns("RenameArchivedFiles")
            Me.columnAutoCreatePOP = MyBase.Columns("AutoCreatePOP")
            Me.columnReUsePOP = MyBase.Columns("ReUsePOP")
            Me.columnGlobalNominalCode = MyBase.Columns("GlobalNominalCode")
            Me.columnProductNominalCode = MyBase.Columns("ProductNominalCode")
            Me.columnBankAccount = MyBase.Columns("BankAccount")
            Me.columnInvoiceSOPType = MyBase.Columns("InvoiceSOPType")
            Me.columnCarriageNominalCode = MyBase.Columns("CarriageNominalCode")
            Me.columnPaymentType = MyBase.Columns("PaymentType")
            Me.columnAlwaysUseFormGlobalNominalCode = MyBase.Columns("AlwaysUseFormGlobalNominalCode")
            Me.columnAlwaysUseFormProductNominalCode = MyBase.Columns("AlwaysUseFormProductNominalCode")
            Me.columnAlwaysUseFormBankAccount = MyBase.Columns("AlwaysUseFormBankAccount")
            Me.columnSimulateSaveToSage = MyBase.Columns("SimulateSaveToSage")
            Me.columnFTPServer = MyBase.Columns("FTPServer")
            Me.columnFTPUserName = MyBase.Columns("FTPUserName")
            Me.columnFTPPassword = MyBase.Columns("FTPPassword")
            Me.columnFTPPickDir = MyBase.Columns("FTPPickDir")
            Me.columnFTPArchiveDir = MyBase.Columns("FTPArchiveDir")
            Me.columnFTPPassive = MyBase.Columns("FTPPassive")
            Me.columnFTPArchiveFiles = MyBase.Columns("FTPArchiveFiles")
            Me.columnCSVOptions = MyBase.Columns("CSVOptions")
            Me.columnCsvHasHeaders = MyBase.Columns("CsvHasHeaders")
            Me.columnDisableFetchNotifications = MyBase.Columns("DisableFetchNotifications")
            Me.columnHTTPDataType = MyBase.Columns("HTTPDataType")
            Me.columnUseSageProductTaxCodes = MyBase.Columns("UseSageProductTaxCodes")
            Me.columnPaymentRef = MyBase.Columns("PaymentRef")
            Me.columnTermsAgreed = MyBase.Columns("TermsAgreed")
            Me.columnGetMissingProductDataFromSage = MyBase.Columns("GetMissingProductDataFromSage")
            Me.columnGetMissingCustomerDataFromSage = MyBase.Columns("GetMissingCustomerDataFromSage")
            Me.columnGlobalDetails = MyBase.Columns("GlobalDetails")
            Me.columnManageStock = MyBase.Columns("ManageStock")
            Me.columnGlobalTaxCode = MyBase.Columns("GlobalTaxCode")
            Me.columnProductMustExistInSage = MyBase.Columns("ProductMustExistInSage")
            Me.columnConsolidateOrders = MyBase.Columns("ConsolidateOrders")
            Me.columnSageSupplierAcc = MyBase.Columns("SageSupplierAcc")
            Me.columnSyncSopAndPop = MyBase.Columns("SyncSopAndPop")
            Me.columnUseSagePricelists = MyBase.Columns("UseSagePricelists")
            Me.columnCreateProject = MyBase.Columns("CreateProject")
            Me.columnTransSkipZeroPricedItems = MyBase.Columns("TransSkipZeroPricedItems")
            Me.columnSavedOrderStorageAction = MyBase.Columns("SavedOrderStorageAction")
            Me.columnSavedOrderStorageDays = MyBase.Columns("SavedOrderStorageDays")
            Me.columnIgnoreAccountOnHold = MyBase.Columns("IgnoreAccountOnHold")
            Me.columnEnableLogging = MyBase.Columns("EnableLogging")
            Me.columnFtpsOverTls = MyBase.Columns("FtpsOverTls")
            Me.columnSftpKeyFilePath = MyBase.Columns("SftpKeyFilePath")
            Me.columnFtpPort = MyBase.Columns("FtpPort")
            Me.columnSFtpPort = MyBase.Columns("SFtpPort")
            Me.columnHttpReadTimeout = MyBase.Columns("HttpReadTimeout")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJobID = New Global.System.Data.DataColumn("JobID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobID)
            Me.columnJobName = New Global.System.Data.DataColumn("JobName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobName)
            Me.columnEnabled = New Global.System.Data.DataColumn("Enabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnabled)
            Me.columnCompanyNameFormat = New Global.System.Data.DataColumn("CompanyNameFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyNameFormat)
            Me.columnAddressFormat = New Global.System.Data.DataColumn("AddressFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressFormat)
            Me.columnUpperCasePostCodes = New Global.System.Data.DataColumn("UpperCasePostCodes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpperCasePostCodes)
            Me.columnSageAccDataPath = New Global.System.Data.DataColumn("SageAccDataPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSageAccDataPath)
            Me.columnSageUserName = New Global.System.Data.DataColumn("SageUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSageUserName)
            Me.columnSagePassword = New Global.System.Data.DataColumn("SagePassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSagePassword)
            Me.columnCustomerAssociationType = New Global.System.Data.DataColumn("CustomerAssociationType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerAssociationType)
            Me.columnCustomerAssociationAccNo = New Global.System.Data.DataColumn("CustomerAssociationAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerAssociationAccNo)
            Me.columnInsertAs = New Global.System.Data.DataColumn("InsertAs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertAs)
            Me.columnOrderTakenBy = New Global.System.Data.DataColumn("OrderTakenBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderTakenBy)
            Me.columnHTTPImportURL = New Global.System.Data.DataColumn("HTTPImportURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTTPImportURL)
            Me.columnHTTPCallBackURL = New Global.System.Data.DataColumn("HTTPCallBackURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTTPCallBackURL)
            Me.columnHTTPUseAuthentication = New Global.System.Data.DataColumn("HTTPUseAuthentication", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTTPUseAuthentication)
            Me.columnHTTPUserName = New Global.System.Data.DataColumn("HTTPUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTTPUserName)
            Me.columnHTTPPassword = New Global.System.Data.DataColumn("HTTPPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTTPPassword)
            Me.columnSaveToSageOnDownload = New Global.System.Data.DataColumn("SaveToSageOnDownload", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaveToSageOnDownload)
            Me.columnSageCompany = New Global.System.Data.DataColumn("SageCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSageCompany)
            Me.columnDatabasePassword = New Global.System.Data.DataColumn("DatabasePassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatabasePassword)
            Me.columnDatabaseUserName = New Global.System.Data.DataColumn("DatabaseUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatabaseUserName)
            Me.columnDatabaseName = New Global.System.Data.DataColumn("DatabaseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatabaseName)
            Me.columnDatabaseHost = New Global.System.Data.DataColumn("DatabaseHost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatabaseHost)
            Me.columnDataBasePort = New Global.System.Data.DataColumn("DataBasePort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataBasePort)
            Me.columnImportSource = New Global.System.Data.DataColumn("ImportSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportSource)
            Me.columnSagePath = New Global.System.Data.DataColumn("SagePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSagePath)
            Me.columnDbCustTbl = New Global.System.Data.DataColumn("DbCustTbl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDbCustTbl)
            Me.columnDbCustTblCustID = New Global.System.Data.DataColumn("DbCustTblCustID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDbCustTblCustID)
            Me.columnDbOrdTbl = New Global.System.Data.DataColumn("DbOrdTbl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDbOrdTbl)
            Me.columnDbOrdTblCustID = New Global.System.Data.DataColumn("DbOrdTblCustID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDbOrdTblCustID)
            Me.columnDbOrdTblOrderID = New Global.System.Data.DataColumn("DbOrdTblOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDbOrdTblOrderID)
            Me.columnDbOrdTblFlagField = New Global.System.Data.DataColumn("DbOrdTblFlagField", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDbOrdTblFlagField)
            Me.columnDbItemsTbl = New Global.System.Data.DataColumn("DbItemsTbl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDbItemsTbl)
            Me.columnDbItemsTblSortType = New Global.System.Data.DataColumn("DbItemsTblSortType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDbItemsTblSortType)
            Me.columnDbItemsTblSortColumn = New Global.System.Data.DataColumn("DbItemsTblSortColumn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDbItemsTblSortColumn)
            Me.columnDbItemsTblOrderID = New Global.System.Data.DataColumn("DbItemsTblOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDbItemsTblOrderID)
            Me.columnDbUpdateTbl = New Global.System.Data.DataColumn("DbUpdateTbl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDbUpdateTbl)
            Me.columnDbCommandTimeOut = New Global.System.Data.DataColumn("DbCommandTimeOut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDbCommandTimeOut)
            Me.columnDbIgnoreFlagField = New Global.System.Data.DataColumn("DbIgnoreFlagField", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDbIgnoreFlagField)
            Me.columnUseSageProductText = New Global.System.Data.DataColumn("UseSageProductText", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseSageProductText)
            Me.columnAddProductsToSage = New Global.System.Data.DataColumn("AddProductsToSage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddProductsToSage)
            Me.columnUseMyOwnOrderNumbers = New Global.System.Data.DataColumn("UseMyOwnOrderNumbers", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseMyOwnOrderNumbers)
            Me.columnCustMatchFields = New Global.System.Data.DataColumn("CustMatchFields", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustMatchFields)
            Me.columnFilesDirectory = New Global.System.Data.DataColumn("FilesDirectory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilesDirectory)
            Me.columnArchiveFilesDirectory = New Global.System.Data.DataColumn("ArchiveFilesDirectory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchiveFilesDirectory)
            Me.columnArchiveImportedFiles = New Global.System.Data.DataColumn("ArchiveImportedFiles", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchiveImportedFiles)
            Me.columnRenameArchivedFiles = New Global.System.Data.DataColumn("RenameArchivedFiles", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenameArchivedFiles)
            Me.columnAutoCreatePOP = New Global.System.Data.DataColumn("AutoCreatePOP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoCreatePOP)
            Me.columnReUsePOP = New Global.System.Data.DataColumn("ReUsePOP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReUsePOP)
            Me.columnGlobalNominalCode = New Global.System.Data.DataColumn("GlobalNominalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobalNominalCode)
            Me.columnProductNominalCode = New Global.System.Data.DataColumn("ProductNominalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductNominalCode)
            Me.columnBankAccount = New Global.System.Data.DataColumn("BankAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccount)
            Me.columnInvoiceSOPType = New Global.System.Data.DataColumn("InvoiceSOPType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceSOPType)
            Me.columnCarriageNominalCode = New Global.System.Data.DataColumn("CarriageNominalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarriageNominalCode)
            Me.columnPaymentType = New Global.System.Data.DataColumn("PaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentType)
            Me.columnAlwaysUseFormGlobalNominalCode = New Global.System.Data.DataColumn("AlwaysUseFormGlobalNominalCode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlwaysUseFormGlobalNominalCode)
            Me.columnAlwaysUseFormProductNominalCode = New Global.System.Data.DataColumn("AlwaysUseFormProductNominalCode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlwaysUseFormProductNominalCode)
            Me.columnAlwaysUseFormBankAccount = New Global.System.Data.DataColumn("AlwaysUseFormBankAccount", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlwaysUseFormBankAccount)
            Me.columnSimulateSaveToSage = New Global.System.Data.DataColumn("SimulateSaveToSage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSimulateSaveToSage)
            Me.columnFTPServer = New Global.System.Data.DataColumn("FTPServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPServer)
            Me.columnFTPUserName = New Global.System.Data.DataColumn("FTPUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPUserName)
            Me.columnFTPPassword = New Global.System.Data.DataColumn("FTPPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPassword)
            Me.columnFTPPickDir = New Global.System.Data.DataColumn("FTPPickDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPickDir)
            Me.columnFTPArchiveDir = New Global.System.Data.DataColumn("FTPArchiveDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPArchiveDir)
            Me.columnFTPPassive = New Global.System.Data.DataColumn("FTPPassive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPassive)
            Me.columnFTPArchiveFiles = New Global.System.Data.DataColumn("FTPArchiveFiles", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPArchiveFiles)
            Me.columnCSVOptions = New Global.System.Data.DataColumn("CSVOptions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSVOptions)
            Me.columnCsvHasHeaders = New Global.System.Data.DataColumn("CsvHasHeaders", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCsvHasHeaders)
            Me.columnDisableFetchNotifications = New Global.System.Data.DataColumn("DisableFetchNotifications", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisableFetchNotifications)
            Me.columnHTTPDataType = New Global.System.Data.DataColumn("HTTPDataType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTTPDataType)
            Me.columnUseSageProductTaxCodes = New Global.System.Data.DataColumn("UseSageProductTaxCodes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseSageProductTaxCodes)
            Me.columnPaymentRef = New Global.System.Data.DataColumn("PaymentRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentRef)
            Me.columnTermsAgreed = New Global.System.Data.DataColumn("TermsAgreed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermsAgreed)
            Me.columnGetMissingProductDataFromSage = New Global.System.Data.DataColumn("GetMissingProductDataFromSage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetMissingProductDataFromSage)
            Me.columnGetMissingCustomerDataFromSage = New Global.System.Data.DataColumn("GetMissingCustomerDataFromSage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetMissingCustomerDataFromSage)
            Me.columnGlobalDetails = New Global.System.Data.DataColumn("GlobalDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobalDetails)
            Me.columnManageStock = New Global.System.Data.DataColumn("ManageStock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManageStock)
            Me.columnGlobalTaxCode = New Global.System.Data.DataColumn("GlobalTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobalTaxCode)
            Me.columnProductMustExistInSage = New Global.System.Data.DataColumn("ProductMustExistInSage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductMustExistInSage)
            Me.columnConsolidateOrders = New Global.System.Data.DataColumn("ConsolidateOrders", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsolidateOrders)
            Me.columnSageSupplierAcc = New Global.System.Data.DataColumn("SageSupplierAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSageSupplierAcc)
            Me.columnSyncSopAndPop = New Global.System.Data.DataColumn("SyncSopAndPop", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncSopAndPop)
            Me.columnUseSagePricelists = New Global.System.Data.DataColumn("UseSagePricelists", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseSagePricelists)
            Me.columnCreateProject = New Global.System.Data.DataColumn("CreateProject", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateProject)
            Me.columnTransSkipZeroPricedItems = New Global.System.Data.DataColumn("TransSkipZeroPricedItems", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransSkipZeroPricedItems)
            Me.columnSavedOrderStorageAction = New Global.System.Data.DataColumn("SavedOrderStorageAction", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSavedOrderStorageAction)
            Me.columnSavedOrderStorageDays = New Global.System.Data.DataColumn("SavedOrderStorageDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSavedOrderStorageDays)
            Me.columnIgnoreAccountOnHold = New Global.System.Data.DataColumn("IgnoreAccountOnHold", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIgnoreAccountOnHold)
            Me.columnEnableLogging = New Global.System.Data.DataColumn("EnableLogging", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableLogging)
            Me.columnFtpsOverTls = New Global.System.Data.DataColumn("FtpsOverTls", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFtpsOverTls)
            Me.columnSftpKeyFilePath = New Global.System.Data.DataColumn("SftpKeyFilePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSftpKeyFilePath)
            Me.columnFtpPort = New Global.System.Data.DataColumn("FtpPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFtpPort)
            Me.columnSFtpPort = New Global.System.Data.DataColumn("SFtpPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFtpPort)
            Me.columnHttpReadTimeout = New Global.System.Data.DataColumn("HttpReadTimeout", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHttpReadTimeout)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJobID}, true))
            Me.columnJobID.AutoIncrement = true
            Me.columnJobID.AllowDBNull = false
            Me.columnJobID.Unique = true
            Me.columnJobName.MaxLength = 255
            Me.columnEnabled.DefaultValue = CType(true,Boolean)
            Me.columnCompanyNameFormat.DefaultValue = "Proper Case"
            Me.columnCompanyNameFormat.MaxLength = 50
            Me.columnAddressFormat.DefaultValue = "Proper Case"
            Me.columnAddressFormat.MaxLength = 50
            Me.columnUpperCasePostCodes.DefaultValue = CType(true,Boolean)
            Me.columnSageUserName.DefaultValue = "manager"
            Me.columnSageUserName.MaxLength = 50
            Me.columnSagePassword.MaxLength = 50
            Me.columnCustomerAssociationType.DefaultValue = "Find/Create"
            Me.columnCustomerAssociationType.MaxLength = 50
            Me.columnCustomerAssociationAccNo.MaxLength = 50
            Me.columnInsertAs.DefaultValue = "Invoice"
            Me.columnInsertAs.MaxLength = 50
            Me.columnOrderTakenBy.DefaultValue = "Sage Order Importer"
            Me.columnOrderTakenBy.MaxLength = 50
            Me.columnHTTPImportURL.MaxLength = 255
            Me.columnHTTPCallBackURL.MaxLength = 255
            Me.columnHTTPUseAuthentication.DefaultValue = CType(false,Boolean)
            Me.columnHTTPUserName.MaxLength = 50
            Me.columnHTTPPassword.MaxLength = 50
            Me.columnSaveToSageOnDownload.DefaultValue = CType(false,Boolean)
            Me.columnDatabasePassword.MaxLength = 50
            Me.columnDatabaseUserName.MaxLength = 50
            Me.columnImportSource.DefaultValue = "HTTP"
            Me.columnImportSource.MaxLength = 50
            Me.columnSagePath.MaxLength = 536870910
            Me.columnDbCustTbl.MaxLength = 255
            Me.columnDbCustTblCustID.MaxLength = 255
            Me.columnDbOrdTbl.MaxLength = 255
            Me.columnDbOrdTblCustID.MaxLength = 255
            Me.columnDbOrdTblOrderID.MaxLength = 255
            Me.columnDbOrdTblFlagField.MaxLength = 255
            Me.columnDbItemsTbl.MaxLength = 255
            Me.columnDbItemsTblSortColumn.MaxLength = 255
            Me.columnDbItemsTblOrderID.MaxLength = 255
            Me.columnDbUpdateTbl.MaxLength = 255
            Me.columnDbCommandTimeOut.DefaultValue = CType(30,Integer)
            Me.columnDbIgnoreFlagField.DefaultValue = CType(false,Boolean)
            Me.columnUseSageProductText.DefaultValue = CType(false,Boolean)
            Me.columnAddProductsToSage.DefaultValue = CType(false,Boolean)
            Me.columnUseMyOwnOrderNumbers.DefaultValue = CType(false,Boolean)
            Me.columnCustMatchFields.MaxLength = 536870910
            Me.columnFilesDirectory.MaxLength = 255
            Me.columnArchiveFilesDirectory.MaxLength = 255
            Me.columnArchiveImportedFiles.DefaultValue = CType(false,Boolean)
            Me.columnRenameArchivedFiles.DefaultValue = CType(true,Boolean)
            Me.columnAutoCreatePOP.DefaultValue = CType(false,Boolean)
            Me.columnReUsePOP.DefaultValue = CType(false,Boolean)
            Me.columnGlobalNominalCode.MaxLength = 255
            Me.columnProductNominalCode.MaxLength = 255
            Me.columnBankAccount.MaxLength = 255
            Me.columnInvoiceSOPType.DefaultValue = "sdoProductInvoice"
            Me.columnInvoiceSOPType.MaxLength = 255
            Me.columnCarriageNominalCode.MaxLength = 255
            Me.columnPaymentType.DefaultValue = "3"
            Me.columnPaymentType.MaxLength = 255
            Me.columnAlwaysUseFormGlobalNominalCode.DefaultValue = CType(false,Boolean)
            Me.columnAlwaysUseFormProductNominalCode.DefaultValue = CType(false,Boolean)
            Me.columnAlwaysUseFormBankAccount.DefaultValue = CType(false,Boolean)
            Me.columnSimulateSaveToSage.DefaultValue = CType(false,Boolean)
            Me.columnFTPServer.MaxLength = 255
            Me.columnFTPUserName.MaxLength = 255
            Me.columnFTPPassword.MaxLength = 255
            Me.columnFTPPickDir.MaxLength = 255
            Me.columnFTPArchiveDir.MaxLength = 255
            Me.columnFTPPassive.DefaultValue = CType(false,Boolean)
            Me.columnFTPArchiveFiles.DefaultValue = CType(false,Boolean)
            Me.columnCSVOptions.MaxLength = 536870910
            Me.columnCsvHasHeaders.DefaultValue = CType(false,Boolean)
            Me.columnDisableFetchNotifications.DefaultValue = CType(false,Boolean)
            Me.columnHTTPDataType.DefaultValue = "XML"
            Me.columnHTTPDataType.MaxLength = 50
            Me.columnUseSageProductTaxCodes.DefaultValue = CType(false,Boolean)
            Me.columnTermsAgreed.DefaultValue = CType(false,Boolean)
            Me.columnGetMissingProductDataFromSage.DefaultValue = CType(false,Boolean)
            Me.columnGetMissingCustomerDataFromSage.DefaultValue = CType(false,Boolean)
            Me.columnGlobalDetails.MaxLength = 60
            Me.columnManageStock.DefaultValue = CType(false,Boolean)
            Me.columnGlobalTaxCode.MaxLength = 50
            Me.columnProductMustExistInSage.DefaultValue = CType(false,Boolean)
            Me.columnConsolidateOrders.DefaultValue = CType(false,Boolean)
            Me.columnSyncSopAndPop.DefaultValue = CType(false,Boolean)
            Me.columnUseSagePricelists.DefaultValue = CType(false,Boolean)
            Me.columnCreateProject.DefaultValue = CType(false,Boolean)
            Me.columnTransSkipZeroPricedItems.DefaultValue = CType(false,Boolean)
            Me.columnSavedOrderStorageAction.DefaultValue = CType(2,Short)
            Me.columnSavedOrderStorageDays.DefaultValue = CType(30,Integer)
            Me.columnIgnoreAccountOnHold.DefaultValue = CType(false,Boolean)
            Me.columnEnableLogging.DefaultValue = CType(false,Boolean)
            Me.columnFtpsOverTls.DefaultValue = CType(false,Boolean)
            Me.columnFtpPort.DefaultValue = CType(21,Integer)
            Me.columnSFtpPort.DefaultValue = CType(22,Integer)
            Me.columnHttpReadTimeout.DefaultValue = CType(30,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewJobsRow() As JobsRow
            Return CType(Me.NewRow,JobsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JobsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JobsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JobsRowChangedEvent) Is Nothing) Then
                RaiseEvent JobsRowChanged(Me, New JobsRowChangeEvent(CType(e.Row,JobsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JobsRowChangingEvent) Is Nothing) Then
                RaiseEvent JobsRowChanging(Me, New JobsRowChangeEvent(CType(e.Row,JobsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JobsRowDeletedEvent) Is Nothing) Then
                RaiseEvent JobsRowDeleted(Me, New JobsRowChangeEvent(CType(e.Row,JobsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JobsRowDeletingEvent) Is Nothing) Then
                RaiseEvent JobsRowDeleting(Me, New JobsRowChangeEvent(CType(e.Row,JobsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveJobsRow(ByVal row As JobsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataDataSet = New DataDataSet()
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
            attribute2.FixedValue = "JobsDataTable"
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
