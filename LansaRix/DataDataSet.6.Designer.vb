Option Strict Off
Option Explicit On

Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JobsDataTable
        Inherits Global.System.Data.TypedTableBase(Of JobsRow)
        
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
        
    End Class
    
End Class
