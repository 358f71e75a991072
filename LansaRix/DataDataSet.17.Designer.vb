Option Strict Off
Option Explicit On

Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JobsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCsvHasHeadersNull()
            Me(Me.tableJobs.CsvHasHeadersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDisableFetchNotificationsNull() As Boolean
            Return Me.IsNull(Me.tableJobs.DisableFetchNotificationsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDisableFetchNotificationsNull()
            Me(Me.tableJobs.DisableFetchNotificationsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHTTPDataTypeNull() As Boolean
            Return Me.IsNull(Me.tableJobs.HTTPDataTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHTTPDataTypeNull()
            Me(Me.tableJobs.HTTPDataTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUseSageProductTaxCodesNull() As Boolean
            Return Me.IsNull(Me.tableJobs.UseSageProductTaxCodesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUseSageProductTaxCodesNull()
            Me(Me.tableJobs.UseSageProductTaxCodesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPaymentRefNull() As Boolean
            Return Me.IsNull(Me.tableJobs.PaymentRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPaymentRefNull()
            Me(Me.tableJobs.PaymentRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTermsAgreedNull() As Boolean
            Return Me.IsNull(Me.tableJobs.TermsAgreedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTermsAgreedNull()
            Me(Me.tableJobs.TermsAgreedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGetMissingProductDataFromSageNull() As Boolean
            Return Me.IsNull(Me.tableJobs.GetMissingProductDataFromSageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGetMissingProductDataFromSageNull()
            Me(Me.tableJobs.GetMissingProductDataFromSageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGetMissingCustomerDataFromSageNull() As Boolean
            Return Me.IsNull(Me.tableJobs.GetMissingCustomerDataFromSageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGetMissingCustomerDataFromSageNull()
            Me(Me.tableJobs.GetMissingCustomerDataFromSageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGlobalDetailsNull() As Boolean
            Return Me.IsNull(Me.tableJobs.GlobalDetailsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGlobalDetailsNull()
            Me(Me.tableJobs.GlobalDetailsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsManageStockNull() As Boolean
            Return Me.IsNull(Me.tableJobs.ManageStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetManageStockNull()
            Me(Me.tableJobs.ManageStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGlobalTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tableJobs.GlobalTaxCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGlobalTaxCodeNull()
            Me(Me.tableJobs.GlobalTaxCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProductMustExistInSageNull() As Boolean
            Return Me.IsNull(Me.tableJobs.ProductMustExistInSageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProductMustExistInSageNull()
            Me(Me.tableJobs.ProductMustExistInSageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsConsolidateOrdersNull() As Boolean
            Return Me.IsNull(Me.tableJobs.ConsolidateOrdersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetConsolidateOrdersNull()
            Me(Me.tableJobs.ConsolidateOrdersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSageSupplierAccNull() As Boolean
            Return Me.IsNull(Me.tableJobs.SageSupplierAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSageSupplierAccNull()
            Me(Me.tableJobs.SageSupplierAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSyncSopAndPopNull() As Boolean
            Return Me.IsNull(Me.tableJobs.SyncSopAndPopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSyncSopAndPopNull()
            Me(Me.tableJobs.SyncSopAndPopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUseSagePricelistsNull() As Boolean
            Return Me.IsNull(Me.tableJobs.UseSagePricelistsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUseSagePricelistsNull()
            Me(Me.tableJobs.UseSagePricelistsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateProjectNull() As Boolean
            Return Me.IsNull(Me.tableJobs.CreateProjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateProjectNull()
            Me(Me.tableJobs.CreateProjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTransSkipZeroPricedItemsNull() As Boolean
            Return Me.IsNull(Me.tableJobs.TransSkipZeroPricedItemsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTransSkipZeroPricedItemsNull()
            Me(Me.tableJobs.TransSkipZeroPricedItemsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSavedOrderStorageActionNull() As Boolean
            Return Me.IsNull(Me.tableJobs.SavedOrderStorageActionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSavedOrderStorageActionNull()
            Me(Me.tableJobs.SavedOrderStorageActionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSavedOrderStorageDaysNull() As Boolean
            Return Me.IsNull(Me.tableJobs.SavedOrderStorageDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSavedOrderStorageDaysNull()
            Me(Me.tableJobs.SavedOrderStorageDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIgnoreAccountOnHoldNull() As Boolean
            Return Me.IsNull(Me.tableJobs.IgnoreAccountOnHoldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIgnoreAccountOnHoldNull()
            Me(Me.tableJobs.IgnoreAccountOnHoldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEnableLoggingNull() As Boolean
            Return Me.IsNull(Me.tableJobs.EnableLoggingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEnableLoggingNull()
            Me(Me.tableJobs.EnableLoggingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFtpsOverTlsNull() As Boolean
            Return Me.IsNull(Me.tableJobs.FtpsOverTlsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFtpsOverTlsNull()
            Me(Me.tableJobs.FtpsOverTlsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSftpKeyFilePathNull() As Boolean
            Return Me.IsNull(Me.tableJobs.SftpKeyFilePathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSftpKeyFilePathNull()
            Me(Me.tableJobs.SftpKeyFilePathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFtpPortNull() As Boolean
            Return Me.IsNull(Me.tableJobs.FtpPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFtpPortNull()
            Me(Me.tableJobs.FtpPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSFtpPortNull() As Boolean
            Return Me.IsNull(Me.tableJobs.SFtpPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSFtpPortNull()
            Me(Me.tableJobs.SFtpPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHttpReadTimeoutNull() As Boolean
            Return Me.IsNull(Me.tableJobs.HttpReadTimeoutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHttpReadTimeoutNull()
            Me(Me.tableJobs.HttpReadTimeoutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetDefaultValuesRows() As DefaultValuesRow()
            If (Me.Table.ChildRelations("FK_Jobs_DefaultValues") Is Nothing) Then
                Return New DefaultValuesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Jobs_DefaultValues")),DefaultValuesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetCsvMappingRows() As CsvMappingRow()
            If (Me.Table.ChildRelations("FK_Jobs_CsvMapping") Is Nothing) Then
                Return New CsvMappingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Jobs_CsvMapping")),CsvMappingRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetOrdersRows() As OrdersRow()
            If (Me.Table.ChildRelations("JobsOrders") Is Nothing) Then
                Return New OrdersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("JobsOrders")),OrdersRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetCustomersRows() As CustomersRow()
            If (Me.Table.ChildRelations("Jobs_Customers") Is Nothing) Then
                Return New CustomersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Jobs_Customers")),CustomersRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJobs = CType(Me.Table,JobsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JobID() As Integer
            Get
                Return CType(Me(Me.tableJobs.JobIDColumn),Integer)
            End Get
            Set
                Me(Me.tableJobs.JobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JobName() As String
            Get
                If Me.IsJobNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.JobNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.JobNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Enabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.EnabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enabled' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.EnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyNameFormat() As String
            Get
                If Me.IsCompanyNameFormatNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.CompanyNameFormatColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.CompanyNameFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AddressFormat() As String
            Get
                If Me.IsAddressFormatNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.AddressFormatColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.AddressFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpperCasePostCodes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.UpperCasePostCodesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpperCasePostCodes' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.UpperCasePostCodesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SageAccDataPath() As String
            Get
                If Me.IsSageAccDataPathNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.SageAccDataPathColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.SageAccDataPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SageUserName() As String
            Get
                If Me.IsSageUserNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.SageUserNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.SageUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SagePassword() As String
            Get
                If Me.IsSagePasswordNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.SagePasswordColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.SagePasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustomerAssociationType() As String
            Get
                If Me.IsCustomerAssociationTypeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.CustomerAssociationTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.CustomerAssociationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustomerAssociationAccNo() As String
            Get
                If Me.IsCustomerAssociationAccNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.CustomerAssociationAccNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.CustomerAssociationAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertAs() As String
            Get
                If Me.IsInsertAsNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.InsertAsColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.InsertAsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderTakenBy() As String
            Get
                If Me.IsOrderTakenByNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.OrderTakenByColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.OrderTakenByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HTTPImportURL() As String
            Get
                If Me.IsHTTPImportURLNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.HTTPImportURLColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.HTTPImportURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HTTPCallBackURL() As String
            Get
                If Me.IsHTTPCallBackURLNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.HTTPCallBackURLColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.HTTPCallBackURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HTTPUseAuthentication() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.HTTPUseAuthenticationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HTTPUseAuthentication' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.HTTPUseAuthenticationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HTTPUserName() As String
            Get
                If Me.IsHTTPUserNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.HTTPUserNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.HTTPUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HTTPPassword() As String
            Get
                If Me.IsHTTPPasswordNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.HTTPPasswordColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.HTTPPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaveToSageOnDownload() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobs.SaveToSageOnDownloadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaveToSageOnDownload' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.SaveToSageOnDownloadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SageCompany() As String
            Get
                If Me.IsSageCompanyNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.SageCompanyColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.SageCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DatabasePassword() As String
            Get
                If Me.IsDatabasePasswordNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DatabasePasswordColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DatabasePasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DatabaseUserName() As String
            Get
                If Me.IsDatabaseUserNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DatabaseUserNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DatabaseUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DatabaseName() As String
            Get
                If Me.IsDatabaseNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DatabaseNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DatabaseNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DatabaseHost() As String
            Get
                If Me.IsDatabaseHostNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DatabaseHostColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DatabaseHostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataBasePort() As String
            Get
                If Me.IsDataBasePortNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DataBasePortColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DataBasePortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportSource() As String
            Get
                If Me.IsImportSourceNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.ImportSourceColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.ImportSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SagePath() As String
            Get
                If Me.IsSagePathNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.SagePathColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.SagePathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DbCustTbl() As String
            Get
                If Me.IsDbCustTblNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DbCustTblColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DbCustTblColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DbCustTblCustID() As String
            Get
                If Me.IsDbCustTblCustIDNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DbCustTblCustIDColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DbCustTblCustIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DbOrdTbl() As String
            Get
                If Me.IsDbOrdTblNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DbOrdTblColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DbOrdTblColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DbOrdTblCustID() As String
            Get
                If Me.IsDbOrdTblCustIDNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DbOrdTblCustIDColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DbOrdTblCustIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DbOrdTblOrderID() As String
            Get
                If Me.IsDbOrdTblOrderIDNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DbOrdTblOrderIDColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DbOrdTblOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DbOrdTblFlagField() As String
            Get
                If Me.IsDbOrdTblFlagFieldNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableJobs.DbOrdTblFlagFieldColumn),String)
                End If
            End Get
            Set
                Me(Me.tableJobs.DbOrdTblFlagFieldColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FieldMappingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableFieldMappings As FieldMappingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFieldMappings = CType(Me.Table,FieldMappingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MappingID() As Integer
            Get
                Return CType(Me(Me.tableFieldMappings.MappingIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFieldMappings.MappingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JobID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.JobIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobID' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.JobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AppTable() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.AppTableColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppTable' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.AppTableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DbField() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.DbFieldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DbField' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.DbFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AppField() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.AppFieldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppField' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.AppFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJobIDNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.JobIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJobIDNull()
            Me(Me.tableFieldMappings.JobIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAppTableNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.AppTableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAppTableNull()
            Me(Me.tableFieldMappings.AppTableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDbFieldNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.DbFieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDbFieldNull()
            Me(Me.tableFieldMappings.DbFieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAppFieldNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.AppFieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAppFieldNull()
            Me(Me.tableFieldMappings.AppFieldColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CustomFieldsRow
        Inherits Global.System.Data.DataRow
        
        Private tableCustomFields As CustomFieldsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomFields = CType(Me.Table,CustomFieldsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustomFieldID() As Integer
            Get
                Return CType(Me(Me.tableCustomFields.CustomFieldIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCustomFields.CustomFieldIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SageField() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.SageFieldColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SageField' in table 'CustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.SageFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportField() As String
            Get
                If Me.IsImportFieldNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableCustomFields.ImportFieldColumn),String)
                End If
            End Get
            Set
                Me(Me.tableCustomFields.ImportFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AppTable() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.AppTableColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppTable' in table 'CustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.AppTableColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
