Option Strict Off
Option Explicit On

Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JobsDataTable
        Inherits Global.System.Data.TypedTableBase(Of JobsRow)
        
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
        
    End Class
    
End Class
