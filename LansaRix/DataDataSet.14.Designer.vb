Option Strict Off
Option Explicit On

Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JobsRow
        Inherits Global.System.Data.DataRow
        
        Private tableJobs As JobsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DbItemsTbl() As String
            Get
                If Me.IsDbItemsTblNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DbItemsTblColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DbItemsTblColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DbItemsTblSortType() As String
            Get
                If Me.IsDbItemsTblSortTypeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DbItemsTblSortTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DbItemsTblSortTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DbItemsTblSortColumn() As String
            Get
                If Me.IsDbItemsTblSortColumnNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DbItemsTblSortColumnColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DbItemsTblSortColumnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DbItemsTblOrderID() As String
            Get
                If Me.IsDbItemsTblOrderIDNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DbItemsTblOrderIDColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DbItemsTblOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DbUpdateTbl() As String
            Get
                If Me.IsDbUpdateTblNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DbUpdateTblColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DbUpdateTblColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DbCommandTimeOut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobs.DbCommandTimeOutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DbCommandTimeOut' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.DbCommandTimeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DbIgnoreFlagField() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.DbIgnoreFlagFieldColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DbIgnoreFlagField' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.DbIgnoreFlagFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UseSageProductText() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.UseSageProductTextColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseSageProductText' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.UseSageProductTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AddProductsToSage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.AddProductsToSageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddProductsToSage' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.AddProductsToSageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UseMyOwnOrderNumbers() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.UseMyOwnOrderNumbersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseMyOwnOrderNumbers' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.UseMyOwnOrderNumbersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustMatchFields() As String
            Get
                If Me.IsCustMatchFieldsNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.CustMatchFieldsColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.CustMatchFieldsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilesDirectory() As String
            Get
                If Me.IsFilesDirectoryNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.FilesDirectoryColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.FilesDirectoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArchiveFilesDirectory() As String
            Get
                If Me.IsArchiveFilesDirectoryNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.ArchiveFilesDirectoryColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.ArchiveFilesDirectoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArchiveImportedFiles() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.ArchiveImportedFilesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArchiveImportedFiles' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.ArchiveImportedFilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RenameArchivedFiles() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.RenameArchivedFilesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RenameArchivedFiles' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.RenameArchivedFilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoCreatePOP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.AutoCreatePOPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoCreatePOP' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.AutoCreatePOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReUsePOP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.ReUsePOPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReUsePOP' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.ReUsePOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GlobalNominalCode() As String
            Get
                If Me.IsGlobalNominalCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.GlobalNominalCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.GlobalNominalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductNominalCode() As String
            Get
                If Me.IsProductNominalCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.ProductNominalCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.ProductNominalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccount() As String
            Get
                If Me.IsBankAccountNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.BankAccountColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.BankAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvoiceSOPType() As String
            Get
                If Me.IsInvoiceSOPTypeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.InvoiceSOPTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.InvoiceSOPTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CarriageNominalCode() As String
            Get
                If Me.IsCarriageNominalCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.CarriageNominalCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.CarriageNominalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentType() As String
            Get
                If Me.IsPaymentTypeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.PaymentTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.PaymentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AlwaysUseFormGlobalNominalCode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.AlwaysUseFormGlobalNominalCodeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlwaysUseFormGlobalNominalCode' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.AlwaysUseFormGlobalNominalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AlwaysUseFormProductNominalCode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.AlwaysUseFormProductNominalCodeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlwaysUseFormProductNominalCode' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.AlwaysUseFormProductNominalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AlwaysUseFormBankAccount() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.AlwaysUseFormBankAccountColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlwaysUseFormBankAccount' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.AlwaysUseFormBankAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SimulateSaveToSage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.SimulateSaveToSageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SimulateSaveToSage' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.SimulateSaveToSageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPServer() As String
            Get
                If Me.IsFTPServerNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.FTPServerColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.FTPServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPUserName() As String
            Get
                If Me.IsFTPUserNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.FTPUserNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.FTPUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPPassword() As String
            Get
                If Me.IsFTPPasswordNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.FTPPasswordColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.FTPPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPPickDir() As String
            Get
                If Me.IsFTPPickDirNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.FTPPickDirColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.FTPPickDirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPArchiveDir() As String
            Get
                If Me.IsFTPArchiveDirNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.FTPArchiveDirColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.FTPArchiveDirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPPassive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.FTPPassiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTPPassive' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.FTPPassiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPArchiveFiles() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.FTPArchiveFilesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTPArchiveFiles' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.FTPArchiveFilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSVOptions() As String
            Get
                If Me.IsCSVOptionsNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.CSVOptionsColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.CSVOptionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CsvHasHeaders() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.CsvHasHeadersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CsvHasHeaders' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.CsvHasHeadersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DisableFetchNotifications() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.DisableFetchNotificationsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisableFetchNotifications' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.DisableFetchNotificationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HTTPDataType() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobs.HTTPDataTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HTTPDataType' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.HTTPDataTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UseSageProductTaxCodes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.UseSageProductTaxCodesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseSageProductTaxCodes' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.UseSageProductTaxCodesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentRef() As String
            Get
                If Me.IsPaymentRefNull Then
                    Return "(Empty)"
                Else
                    Return CType(Me(Me.tableJobs.PaymentRefColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.PaymentRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TermsAgreed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.TermsAgreedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TermsAgreed' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.TermsAgreedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetMissingProductDataFromSage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.GetMissingProductDataFromSageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GetMissingProductDataFromSage' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.GetMissingProductDataFromSageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetMissingCustomerDataFromSage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.GetMissingCustomerDataFromSageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GetMissingCustomerDataFromSage' in table 'Jobs' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.GetMissingCustomerDataFromSageColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
