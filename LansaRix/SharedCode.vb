' Keeps the application's jobs, customers, orders and mappings in one shared dataset that is
' stored as an XML file, and provides helpers to load, repair, validate and query it. LoadData
' reads the file, decrypts stored passwords and upgrades legacy CSV options. CheckData then trims
' stale columns, fills defaults and seeds a demo job. SaveData writes the data back with the
' passwords encrypted only in the written file. Deleting customers, orders or items also deletes
' their custom field data, through handlers that LoadData attaches; the country, currency and
' setup-data helpers connect through ConnectToSage and cache country and currency lists per job
' ID.
Imports System.IO
Imports System.Net.Mail
Imports System.Text.RegularExpressions
Imports Microsoft.Win32
Imports SageSDOObjects
Imports SageSDOObjects.Sage

Module SharedCode

    Public RequiredFields() As String = {"CustomerID", "ContactName", "Address1", "Town", "OrderID", "ProductCode", "Description", "Quantity", "Price"}
    ''' <summary>
    ''' Country tables keyed by job ID, filled by LoadCountryCodes; entries are added once per job
    ''' and nothing in this module removes them, so later calls get the first table loaded for that
    ''' job.
    ''' </summary>
    Public CountryLists As New Hashtable
    ''' <summary>
    ''' Currency tables keyed by job ID, filled by LoadCurrencys under the same add-once rule as
    ''' CountryLists.
    ''' </summary>
    Public CurrencysLists As New Hashtable

    Public OverrideBranding As Boolean = False
    Public ServerExpires As String = ""

    Public BaseCurrency As Byte = 1

    ''' <summary>
    ''' Loads the data file into AppDataSet once. The early exit when Jobs already has rows means a
    ''' second call neither rereads the file nor attaches the delete handlers again; attaching them
    ''' twice would run each cascade twice.
    ''' </summary>
    Public Sub LoadData()

        DebugLogEvent("LoadData() Start", Nothing, False)

        If AppDataSet.Jobs.Count > 0 Then Exit Sub

        Dim SavIsNeeded As Boolean = False

        If My.Computer.FileSystem.FileExists(My.Settings.DataFilePath) = True Then
            DebugLogEvent("LoadData() Loading Data File:" & My.Settings.DataFilePath, Nothing, False)
            ' With InferSchema the existing typed tables are extended, so XML elements that have
            ' no matching column arrive as extra columns, which CheckData later removes.
            AppDataSet.ReadXml(My.Settings.DataFilePath, System.Data.XmlReadMode.InferSchema)

            Dim Crypto As New RenvozaCrypto

            For Each J As DataDataSet.JobsRow In AppDataSet.Jobs.Rows
                ' A value that fails to decrypt is left as read, so a password stored as plain
                ' text survives loading and is encrypted on the next save.
                If J.SagePassword <> "" Then
                    Try
                        J.SagePassword = Crypto.DeCrypt(J.SagePassword, "ENCRYPTION_KEY_PLACEHOLDER")
                    Catch ex As Exception

                    End Try
                End If
                If J.DatabasePassword <> "" Then
                    Try
                        J.DatabasePassword = Crypto.DeCrypt(J.DatabasePassword, "ENCRYPTION_KEY_PLACEHOLDER")
                    Catch ex As Exception

                    End Try
                End If

                ' A non-empty CSVOptions marks the legacy XML mapping format; UpgradeCsvMapping
                ' converts it and clears it, so each job is upgraded once and the file must then
                ' be rewritten.
                If J.CSVOptions <> "" Then
                    UpgradeCsvMapping(J)
                    SavIsNeeded = True
                End If

            Next

            ' Accepting here makes the decrypted passwords and upgraded mappings the baseline, so
            ' HasChanges stays False until the user edits something, and SaveData's RejectChanges
            ' later returns to these plain-text values.
            AppDataSet.AcceptChanges()

            If SavIsNeeded = True Then
                ' Force is required because the AcceptChanges call above has just cleared
                ' HasChanges.
                SaveData(True)
            End If

        End If

        ' The cascade handlers are attached only after the file is read and upgraded, so loading
        ' never triggers them.
        AddHandler AppDataSet.Customers.RowDeleting, AddressOf CustomerRow_Deleting
        AddHandler AppDataSet.Orders.RowDeleting, AddressOf OrderRow_Deleting
        AddHandler AppDataSet.OrderItems.RowDeleting, AddressOf OrderItemRow_Deleting

        DebugLogEvent("LoadData() End", Nothing, False)

    End Sub

    ''' <summary>
    ''' Runs before a customer row is removed and deletes its CustomFieldData rows with the same
    ''' JobID and CustomerID. Quotes in the ID are doubled for the filter, so A'B becomes 'A''B',
    ''' and concatenating with "" turns a null ID into an empty string.
    ''' </summary>
    Public Sub CustomerRow_Deleting(sender As Object, e As DataRowChangeEventArgs)
        Dim CustomFieldDataDv As New DataView(AppDataSet.CustomFieldData, "JobID=" & e.Row("JobID") & " AND CustomerID='" & ("" & e.Row("CustomerID")).Replace("'", "''") & "'", "", DataViewRowState.CurrentRows)
        For Each row As DataRowView In CustomFieldDataDv
            row.Row.Delete()
        Next
    End Sub
    ''' <summary>
    ''' Same cascade for an order: removes every custom field row with the order's JobID and
    ''' OrderID, including rows that belong to its items. Because of this, orders merged away by
    ''' ConsolidateOrders lose their custom field data.
    ''' </summary>
    Public Sub OrderRow_Deleting(sender As Object, e As DataRowChangeEventArgs)
        Dim CustomFieldDataDv As New DataView(AppDataSet.CustomFieldData, "JobID=" & e.Row("JobID") & " AND OrderID='" & ("" & e.Row("OrderID")).Replace("'", "''") & "'", "", DataViewRowState.CurrentRows)
        For Each row As DataRowView In CustomFieldDataDv
            row.Row.Delete()
        Next
    End Sub
    ''' <summary>
    ''' For an order item the filter also matches ProductCode, so only that item's custom field rows
    ''' are removed and the rest of its order's rows stay.
    ''' </summary>
    Public Sub OrderItemRow_Deleting(sender As Object, e As DataRowChangeEventArgs)
        Dim CustomFieldDataDv As New DataView(AppDataSet.CustomFieldData, "JobID=" & e.Row("JobID") & " AND OrderID='" & ("" & e.Row("OrderID")).Replace("'", "''") & "' AND ProductCode='" & ("" & e.Row("ProductCode")).Replace("'", "''") & "'", "", DataViewRowState.CurrentRows)
        For Each row As DataRowView In CustomFieldDataDv
            row.Row.Delete()
        Next
    End Sub

    ''' <summary>
    ''' Converts a job's legacy CSVOptions XML into CsvHasHeaders and CsvMapping rows. The job's
    ''' existing mapping rows are deleted first, so a second run cannot duplicate them. Each
    ''' FieldMap element then produces one row, with ImporterField stored as SoiField and
    ''' SourceField as CsvField. LoadXml throws on malformed text.
    ''' </summary>
    Public Sub UpgradeCsvMapping(ByVal JobRow As DataDataSet.JobsRow)
        Dim Xml As New Xml.XmlDocument
        Xml.LoadXml(JobRow.CSVOptions)

        Dim HeaderRow = Xml.GetElementsByTagName("HeaderRow")
        If HeaderRow.Count > 0 Then
            ' Only the first HeaderRow element is read, and its text must parse as True or False;
            ' with no such element the job is treated as having no header row.
            JobRow.CsvHasHeaders = Convert.ToBoolean(HeaderRow(0).InnerText)
        Else
            JobRow.CsvHasHeaders = False
        End If

        For Each DrCsvMapping As DataRow In AppDataSet.CsvMapping.Select("JobID=" & JobRow.JobID)
            With DrCsvMapping
                .Delete()
            End With
        Next

        For Each node As Xml.XmlNode In Xml.GetElementsByTagName("FieldMap")
            Dim CsvMapping As DataDataSet.CsvMappingRow = AppDataSet.CsvMapping.NewCsvMappingRow
            CsvMapping.JobID = JobRow.JobID
            CsvMapping.SoiField = node.Attributes("ImporterField").Value
            CsvMapping.CsvField = node.Attributes("SourceField").Value
            AppDataSet.CsvMapping.AddCsvMappingRow(CsvMapping)
        Next

        ' Clearing the option stops LoadData from upgrading this job again on the next load.
        JobRow.CSVOptions = ""

    End Sub
    ''' <summary>
    ''' Writes AppDataSet to the data file when it has changes or Force is set. Passwords are
    ''' encrypted in the live rows just before writing. RejectChanges then returns every row to the
    ''' state accepted at the start, so memory keeps plain text while the file holds encrypted
    ''' values.
    ''' </summary>
    Public Sub SaveData(Optional Force As Boolean = False)

        DebugLogEvent("SaveData() Start", Nothing, False)

        If AppDataSet.HasChanges Or Force = True Then

            ' Accepting first sets the baseline that RejectChanges below returns to; without this
            ' step, pending user edits would be rolled back along with the encryption.
            AppDataSet.AcceptChanges()

            Dim Crypto As New RenvozaCrypto

            For Each J As DataDataSet.JobsRow In AppDataSet.Jobs.Rows
                If J.SagePassword <> "" Then
                    J.SagePassword = Crypto.EnCrypt(J.SagePassword, "ENCRYPTION_KEY_PLACEHOLDER")
                End If
                If J.DatabasePassword <> "" Then
                    J.DatabasePassword = Crypto.EnCrypt(J.DatabasePassword, "ENCRYPTION_KEY_PLACEHOLDER")
                End If
            Next

            Dim DataFilePath As New FileInfo(My.Settings.DataFilePath)
            If Directory.Exists(DataFilePath.Directory.FullName) = False Then
                Directory.CreateDirectory(DataFilePath.Directory.FullName)
            End If

            DebugLogEvent("SaveData() Writing File:" & My.Settings.DataFilePath, Nothing, False)
            ' WriteXml writes the current row values, which at this point carry the encrypted
            ' passwords.
            AppDataSet.WriteXml(My.Settings.DataFilePath)
            ' Undoes only the encryption edits made above and restores the decrypted passwords,
            ' leaving the dataset with no pending changes.
            AppDataSet.RejectChanges()

        End If

        DebugLogEvent("SaveData() End", Nothing, False)

    End Sub

    ''' <summary>
    ''' Brings the loaded data into line with the current typed schema and makes sure at least one
    ''' job exists; it is meant to run after LoadData. Columns that fresh typed tables lack are
    ''' removed, null cells get their column default, and an empty Jobs table gets a demo job
    ''' pointing at the newest demo company folder found.
    ''' </summary>
    Public Sub CheckData()

        DebugLogEvent("CheckData() Start", Nothing, False)

        'Get rid of old columns, this deals with some errors converting the debug log to xml
        Dim JobsDataTable2011 As New DataDataSet.JobsDataTable
        Dim CustomersDataTable2011 As New DataDataSet.CustomersDataTable
        Dim OrdersDataTable2011 As New DataDataSet.OrdersDataTable
        Dim OrderItemsDataTable2011 As New DataDataSet.OrderItemsDataTable
        Dim FieldMappingsDataTable2011 As New DataDataSet.FieldMappingsDataTable
        Dim CustomFieldsDataTable2011 As New DataDataSet.CustomFieldsDataTable
        Dim OpenPurchaseOrdersDataTable2011 As New DataDataSet.OpenPurchaseOrdersDataTable
        Dim CustomFieldDataDataTable2011 As New DataDataSet.CustomFieldDataDataTable
        Dim SageFieldInfoDataTable As New DsSageFieldInfo.SageFieldInfoDataTable
        Dim CustomerMatchFiels2011 As New DataDataSet.CustomerMatchFieldsDataTable

        ' Each loop counts down so that RemoveAt does not shift the indexes of columns still to be
        ' visited.
        For f As Integer = AppDataSet.Jobs.Columns.Count - 1 To 0 Step -1
            If JobsDataTable2011.Columns.Contains(AppDataSet.Jobs.Columns(f).ColumnName) = False Then
                AppDataSet.Jobs.Columns.RemoveAt(f)
            End If
        Next

        For f As Integer = AppDataSet.Customers.Columns.Count - 1 To 0 Step -1
            If CustomersDataTable2011.Columns.Contains(AppDataSet.Customers.Columns(f).ColumnName) = False Then
                AppDataSet.Customers.Columns.RemoveAt(f)
            End If
        Next

        For f As Integer = AppDataSet.Orders.Columns.Count - 1 To 0 Step -1
            If OrdersDataTable2011.Columns.Contains(AppDataSet.Orders.Columns(f).ColumnName) = False Then
                AppDataSet.Orders.Columns.RemoveAt(f)
            End If
        Next

        For f As Integer = AppDataSet.OrderItems.Columns.Count - 1 To 0 Step -1
            If OrderItemsDataTable2011.Columns.Contains(AppDataSet.OrderItems.Columns(f).ColumnName) = False Then
                AppDataSet.OrderItems.Columns.RemoveAt(f)
            End If
        Next

        For f As Integer = AppDataSet.FieldMappings.Columns.Count - 1 To 0 Step -1
            If FieldMappingsDataTable2011.Columns.Contains(AppDataSet.FieldMappings.Columns(f).ColumnName) = False Then
                AppDataSet.FieldMappings.Columns.RemoveAt(f)
            End If
        Next

        For f As Integer = AppDataSet.CustomFields.Columns.Count - 1 To 0 Step -1
            If CustomFieldsDataTable2011.Columns.Contains(AppDataSet.CustomFields.Columns(f).ColumnName) = False Then
                AppDataSet.CustomFields.Columns.RemoveAt(f)
            End If
        Next

        For f As Integer = AppDataSet.OpenPurchaseOrders.Columns.Count - 1 To 0 Step -1
            If OpenPurchaseOrdersDataTable2011.Columns.Contains(AppDataSet.OpenPurchaseOrders.Columns(f).ColumnName) = False Then
                AppDataSet.OpenPurchaseOrders.Columns.RemoveAt(f)
            End If
        Next

        For f As Integer = AppDataSet.CustomFieldData.Columns.Count - 1 To 0 Step -1
            If CustomFieldDataDataTable2011.Columns.Contains(AppDataSet.CustomFieldData.Columns(f).ColumnName) = False Then
                AppDataSet.CustomFieldData.Columns.RemoveAt(f)
            End If
        Next

        ' This check trims the separate SageFieldInfoDataSet, not AppDataSet.
        For f As Integer = SageFieldInfoDataSet.SageFieldInfo.Columns.Count - 1 To 0 Step -1
            If SageFieldInfoDataTable.Columns.Contains(SageFieldInfoDataSet.SageFieldInfo.Columns(f).ColumnName) = False Then
                SageFieldInfoDataSet.SageFieldInfo.Columns.RemoveAt(f)
            End If
        Next

        For f As Integer = AppDataSet.CustomerMatchFields.Columns.Count - 1 To 0 Step -1
            If CustomerMatchFiels2011.Columns.Contains(AppDataSet.CustomerMatchFields.Columns(f).ColumnName) = False Then
                AppDataSet.CustomerMatchFields.Columns.RemoveAt(f)
            End If
        Next

        'make sure that any new columns have their default value set
        For Each tb As DataTable In AppDataSet.Tables
            For Each column As DataColumn In tb.Columns
                ' Columns without a declared default keep their DBNull cells; a Boolean column
                ' defaulting to False, for example, gets False in rows read from a file that
                ' lacked that column.
                If column.DefaultValue IsNot DBNull.Value Then
                    For Each row As DataRow In tb.Rows
                        If row(column.ColumnName) Is DBNull.Value Then
                            row(column.ColumnName) = column.DefaultValue
                        End If
                    Next
                End If
            Next
        Next

        ' A demo job is created only when no jobs exist, so deleting every job brings it back on
        ' the next call.
        If AppDataSet.Jobs.Rows.Count = 0 Then
            Dim NewJob As DataDataSet.JobsRow = AppDataSet.Jobs.NewJobsRow
            NewJob.JobName = "Demo Job"

            Dim BasePath = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)

            Dim PathOfAccountsVersion As String = ""
            Dim PathOfAccountsData As String = ""
            ' Tries version numbers from 24 down to 8, appending each to "20" to build the folder
            ' name, so the highest-numbered demo data folder that exists wins. If none exists,
            ' SagePath stays empty while SageAccDataPath keeps the last candidate tried.
            For AccountsVersion As Integer = 24 To 8 Step -1
                PathOfAccountsData = Path.Combine(BasePath, "Sage\Accounts\20" & AccountsVersion & "\Demodata\ACCDATA")
                If Directory.Exists(PathOfAccountsData) Then
                    PathOfAccountsVersion = Path.Combine(BasePath, "Sage\Accounts\20" & AccountsVersion)
                    Exit For
                End If
            Next
            NewJob.SagePath = PathOfAccountsVersion.ToLower
            NewJob.SageAccDataPath = PathOfAccountsData.ToLower

            NewJob.SageCompany = "Stationery & Computer Mart UK v" & [Shared].GetDataVersionName(PathOfAccountsData)

            NewJob.SageUserName = "manager"
            NewJob.HTTPImportURL = "http://www.shop-demo.example/DemoData/RetriveOrders.aspx"
            NewJob.HTTPCallBackURL = "http://www.shop-demo.example/DemoData/notify.aspx"
            AppDataSet.Jobs.AddJobsRow(NewJob)
            ' ValidateDemoJobPaths repeats the search and, when a folder is found, saves at once,
            ' so the new demo job reaches the file without an explicit save.
            ValidateDemoJobPaths(NewJob)
        End If

        DebugLogEvent("CheckData() End", Nothing, False)

        DebugLogEvent("Data has " & AppDataSet.Jobs.Count & " Jobs Defined", Nothing, False)

        For Each J As DataDataSet.JobsRow In AppDataSet.Jobs
            DebugLogEvent("Job:(" & J.JobID & ") " & J.JobName & " Loaded", Nothing, False)
        Next

    End Sub

    ''' <summary>
    ''' Resets a job to the demo company: the newest demo data folder, a fixed user name and an
    ''' empty password. It uses the same version search as CheckData, with the same empty SagePath
    ''' when nothing is found, and does not save.
    ''' </summary>
    Public Sub InitJobSageSettings(ByVal Job As DataDataSet.JobsRow)
        Dim BasePath = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)

        Dim PathOfAccountsVersion As String = ""
        Dim PathOfAccountsData As String = ""
        For AccountsVersion As Integer = 24 To 8 Step -1
            PathOfAccountsData = Path.Combine(BasePath, "Sage\Accounts\20" & AccountsVersion & "\Demodata\ACCDATA")
            If Directory.Exists(PathOfAccountsData) Then
                PathOfAccountsVersion = Path.Combine(BasePath, "Sage\Accounts\20" & AccountsVersion)
                Exit For
            End If
        Next

        Job.SagePath = PathOfAccountsVersion.ToLower
        Job.SageAccDataPath = PathOfAccountsData.ToLower
        Job.SageCompany = "Stationery & Computer Mart UK v" & [Shared].GetDataVersionName(PathOfAccountsData)
        Job.SageUserName = "manager"
        Job.SagePassword = ""
    End Sub

    ''' <summary>
    ''' Points an existing demo job at the newest demo folder found and saves at once; if no folder
    ''' exists, the job is left untouched and nothing is saved.
    ''' </summary>
    Public Sub ValidateDemoJobPaths(ByVal DemoJob As DataDataSet.JobsRow)

        Dim BasePath = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)

        Dim PathOfAccountsVersion As String = ""

        For AccountsVersion As Integer = 24 To 8 Step -1
            Dim PathOfAccountsData As String = Path.Combine(BasePath, "Sage\Accounts\20" & AccountsVersion & "\Demodata\ACCDATA")
            If Directory.Exists(PathOfAccountsData) Then
                PathOfAccountsVersion = Path.Combine(BasePath, "Sage\Accounts\20" & AccountsVersion)
                DemoJob.SagePath = PathOfAccountsVersion.ToLower
                DemoJob.SageAccDataPath = PathOfAccountsData.ToLower
                SaveData()
                Exit Sub
            End If
        Next

    End Sub


    ''' <summary>
    ''' Merges each customer's multiple orders within one job into the first order that Select
    ''' returns. For orders A, B and C, the items of C and then B are moved to A, and C and B are
    ''' deleted. Customers are scanned across all jobs, but orders are filtered by this job's ID.
    ''' </summary>
    Public Sub ConsolidateOrders(ByVal Job As DataDataSet.JobsRow)
        For Each C As DataDataSet.CustomersRow In AppDataSet.Customers
            Dim OrderRows() As DataDataSet.OrdersRow = AppDataSet.Orders.Select("JobID=" & Job.JobID & " AND CustomerID='" & C.CustomerID.Replace("'", "''") & "'")

            If OrderRows.Length > 1 Then
                ' Stops at index 1 so that the first order survives as the target.
                For f As Integer = OrderRows.Length - 1 To 1 Step -1
                    Dim ItemRows() As DataDataSet.OrderItemsRow = AppDataSet.OrderItems.Select("JobID=" & Job.JobID & " AND OrderID='" & OrderRows(f).OrderID.Replace("'", "''") & "'")
                    For Each i As DataDataSet.OrderItemsRow In ItemRows
                        ' Items move to the surviving order, but custom field rows keyed to the
                        ' old order ID are not moved and are removed by OrderRow_Deleting when the
                        ' order is deleted.
                        i.OrderID = OrderRows(0).OrderID
                    Next
                    OrderRows(f).Delete()
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' True only for DBNull.Value; Nothing returns False.
    ''' </summary>
    Public Function IsNull(ByVal Value As Object) As Boolean
        Return (Value Is DBNull.Value)
    End Function

    ''' <summary>
    ''' Opens the topic PageName in help.chm from the startup folder, with the main form as owner.
    ''' </summary>
    Public Sub OpenHelpFileOnTopic(ByVal PageName As String)
        Help.ShowHelp(MyMainForm, Application.StartupPath & "\help.chm", HelpNavigator.Topic, PageName)
    End Sub

    ''' <summary>
    ''' Builds a dropdown list with one entry per row the view shows, in view order, storing
    ''' ValueField as the data value and DisplayField as the text shown.
    ''' </summary>
    Public Function ValueListFromDataView(Dv As DataView, ByVal DisplayField As String, ByVal ValueField As String) As Infragistics.Win.ValueList
        Dim Vl As New Infragistics.Win.ValueList
        For f As Integer = 0 To Dv.Count - 1
            Vl.ValueListItems.Add(Dv(f)(ValueField), Dv(f)(DisplayField))
        Next
        Return Vl
    End Function

    ''' <summary>
    ''' Caches the country table for a job on first request. When simulating, or when no connection
    ''' is possible, an empty two-column table is cached, and connectors with Version 10 or below
    ''' get the same empty table. If ConnectToSage fails nothing is cached, so the next call tries
    ''' again.
    ''' </summary>
    Public Sub LoadCountryCodes(ByVal Job As DataDataSet.JobsRow)
        If CountryLists.ContainsKey(Job.JobID) = False Then
            Dim Table As DataTable

            If Job.SimulateSaveToSage = False And My.Application.CanConnectToSage Then
                Dim SageConn As New SageSDOObjects.Sage.SageConnector
                If ConnectToSage(SageConn, Job, False) = False Then Exit Sub
                If SageConn.Version > 10 Then
                    Table = SageConn.GetCountryList(False)
                Else
                    Table = New DataTable
                    Table.Columns.Add("COUNTRY_CODE")
                    Table.Columns.Add("COUNTRY_NAME")
                End If
                SageConn.Disconnect()
            Else
                Table = New DataTable
                Table.Columns.Add("COUNTRY_CODE")
                Table.Columns.Add("COUNTRY_NAME")
            End If


            CountryLists.Add(Job.JobID, Table)
        End If
    End Sub

    ''' <summary>
    ''' Reads one field from the SetupData object, connecting and disconnecting on each call. It
    ''' returns Nothing when simulating, when no connection is possible or when connecting fails, so
    ''' callers must handle Nothing as well as the field's value.
    ''' </summary>
    Public Function GetSetupDataValue(ByVal Job As DataDataSet.JobsRow, ByVal FieldName As String) As Object
        If Job.SimulateSaveToSage = False And My.Application.CanConnectToSage Then
            Dim SageConn As New SageSDOObjects.Sage.SageConnector
            If ConnectToSage(SageConn, Job, False) = False Then Return Nothing

            Dim sd = SageConn.CreateObject("SetupData")

            Dim SdField = sd.Fields.Item(FieldName)
            Dim FieldValue As Object = SdField.Value


            SageConn.Disconnect()
            Return FieldValue
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Loads the table on first use and returns it from the cache; Hashtable gives Nothing for a
    ''' missing key, so a failed load returns Nothing rather than throwing.
    ''' </summary>
    Public Function GetCountryCodes(ByVal Job As DataDataSet.JobsRow) As DataTable
        If CountryLists.ContainsKey(Job.JobID) = False Then
            LoadCountryCodes(Job)
        End If
        Return CType(CountryLists(Job.JobID), DataTable)
    End Function

    ''' <summary>
    ''' Same load-on-first-use pattern as GetCountryCodes, applied to currencies.
    ''' </summary>
    Public Function GetCurrencys(ByVal Job As DataDataSet.JobsRow) As DataTable
        If CurrencysLists.ContainsKey(Job.JobID) = False Then
            LoadCurrencys(Job)
        End If

        Return CType(CurrencysLists(Job.JobID), DataTable)
    End Function

    ''' <summary>
    ''' Searches customers of every job and returns the first match, or Nothing; quotes in the ID
    ''' are doubled, and a Nothing ID searches for an empty ID.
    ''' </summary>
    Public Function GetCustomer(ByVal CustomerID As String) As DataDataSet.CustomersRow
        Dim Rows() As DataDataSet.CustomersRow = AppDataSet.Customers.Select("CustomerID='" & ("" & CustomerID).Replace("'", "''") & "'")
        If Rows.Length > 0 Then
            Return Rows(0)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Caches the currency table for a job. The empty CODE/NAME table is kept when simulating or
    ''' when no connection can be made, while a failed connect caches nothing so that a later call
    ''' retries.
    ''' </summary>
    Public Sub LoadCurrencys(ByVal Job As DataDataSet.JobsRow)
        If CurrencysLists.ContainsKey(Job.JobID) = False Then
            Dim Table As New DataTable
            Table.Columns.Add("CODE")
            Table.Columns.Add("NAME")

            If Job.SimulateSaveToSage = False And My.Application.CanConnectToSage Then
                Dim SageConn As New SageSDOObjects.Sage.SageConnector
                If ConnectToSage(SageConn, Job, False) = False Then Exit Sub
                Table = SageConn.GetCurrencies(False)
                'some versions of sage return an extra blank row
                For Each Row As DataRow In Table.Select("NAME='' OR NAME Is NULL")
                    Row.Delete()
                Next
                ' AcceptChanges turns the deletions into real removals, so the cached table does
                ' not keep the blank rows even as deleted entries.
                Table.AcceptChanges()
                SageConn.Disconnect()
            End If

            CurrencysLists.Add(Job.JobID, Table)
        End If
    End Sub

    ''' <summary>
    ''' Rejects connectors whose Version is above 30 and reports this through RaiseError; 30 and
    ''' below pass.
    ''' </summary>
    Public Function IsCompatibleWithSage(ByVal SageConn As SageConnector) As Boolean
        If SageConn.Version > 30 Then
            RaiseError("This version of Order Importer is only compatible with versions of sage up to and including Sage Accounts 2024, the version of the data you are trying to connect to is:" & SageConn.VersionName)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Opens a connection for a job in a fixed order: check that the data path is set and exists,
    ''' apply credentials and the version check, register the integration if needed, then connect.
    ''' Each failure is reported through RaiseError and returns False. An exception from Connect
    ''' leads to a Disconnect attempt and falls through to End Function, which returns the Boolean
    ''' default False.
    ''' </summary>
    Public Function ConnectToSage(ByVal SageConnetion As SageConnector, ByVal Job As DataDataSet.JobsRow, ByVal IsRunningTask As Boolean) As Boolean
        If Job.SageAccDataPath = "" Then
            RaiseError("The path to Sage Accounts data is not defined for job: """ & Job.JobName & """, Please edit the job and correct the problem.")
            Return False
        End If

        If Directory.Exists(Job.SageAccDataPath) = False Then
            RaiseError("The path to Sage Accounts data for job: """ & Job.JobName & """ does not exist, Please edit the job and correct the problem.")
            Return False
        End If

        Try
            SageConnetion.CompanyPath = Job.SageAccDataPath
            SageConnetion.UserName = Job.SageUserName
            SageConnetion.Password = Job.SagePassword
            If IsCompatibleWithSage(SageConnetion) = False Then Return False
        Catch ex As Exception
            RaiseError(ex)
            Return False
        End Try


        ' Scheduled runs turn off the package's own dialogs so that nothing waits for a user;
        ' interactive calls allow them.
        If IsRunningTask Then
            SageConnetion.ShowSageDialogs = False
        Else
            SageConnetion.ShowSageDialogs = True
        End If

        Try
            ' AndAlso means Register is called only when IsRegistered is False.
            If SageConnetion.IsRegistered = False AndAlso SageConnetion.Register() = False Then
                RaiseError("Failed to register Sage Third party intigration, see application help for more details")
                Return False
            End If
        Catch ex As Exception
            RaiseError(ex)
            Return False
        End Try

        Try
            If SageConnetion.Connect(IsRunningTask) = False Then
                RaiseError(SageConnetion.LastException)
                Return False
            End If
            Return True
        Catch ex As Exception
            RaiseError(ex)
            Try
                SageConnetion.Disconnect()
            Catch ex2 As Exception
            End Try
        End Try

    End Function

    ''' <summary>
    ''' Finds the system information tool through the registry and puts its path in strPath, or
    ''' leaves it empty. It uses the MSInfo key's Path value, or else the Shared Tools Location
    ''' folder combined with MSInfo32.exe. It returns True only if the file exists; an empty path
    ''' makes FileInfo throw, the catch clears strPath, and the function returns False.
    ''' </summary>
    Public Function GetMsinfo32Path(ByRef strPath As String) As Boolean
        strPath = String.Empty

        Dim obj As Object = Nothing

        Dim subkey As RegistryKey = Registry.LocalMachine

        If subkey Is Nothing = False Then
            subkey = subkey.OpenSubKey("Software\Microsoft\Shared Tools\MSInfo")
            If subkey Is Nothing = False Then
                obj = subkey.GetValue("Path")
            End If

            If obj Is Nothing Then
                subkey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Shared Tools Location")
                If subkey Is Nothing = False Then
                    obj = subkey.GetValue("MSInfo")
                    If obj Is Nothing = False Then
                        strPath = Path.Combine(obj.ToString, "MSInfo32.exe")
                    End If
                End If
            Else
                strPath = obj.ToString()
            End If

            Try
                Dim fi As New FileInfo(strPath)
                Return fi.Exists
            Catch
                strPath = String.Empty
            End Try
        End If
        Return False
    End Function

    ''' <summary>
    ''' Imports each file's full text as order XML, creating a new HttpImporter per file.
    ''' Progress.Cancel is checked only after a file finishes, so cancelling stops before the next
    ''' file rather than partway through one.
    ''' </summary>
    Public Sub ImportFiles(ByVal Files() As String, ByVal Job As DataDataSet.JobsRow)
        For Each Filename In Files
            Dim F As StreamReader = File.OpenText(Filename)
            Dim Data As String = F.ReadToEnd
            F.Close()
            Dim Importer As New HttpImporter(Job)
            Importer.AddXmlDataToOrders(Data, "")
            If Progress.Cancel = True Then Exit For
        Next
    End Sub

    ''' <summary>
    ''' Tests whether Value converts to the named type by trying the conversion. Only DateTime,
    ''' Boolean, Int32 and Decimal are checked, and any other type name returns True. For example,
    ''' the text "12.5" fails for System.Int32, and "1" fails for System.Boolean because Convert
    ''' accepts only True or False text.
    ''' </summary>
    Public Function IsTypeMatch(ByVal Value As Object, TheType As String) As Boolean

        Select Case TheType
            Case "System.DateTime"
                Try
                    Convert.ToDateTime(Value)
                Catch
                    Return False
                End Try
            Case "System.Boolean"
                Try
                    Convert.ToBoolean(Value)
                Catch
                    Return False
                End Try
            Case "System.Int32"
                Try
                    Convert.ToInt32(Value)
                Catch
                    Return False
                End Try
            Case "System.Decimal"
                Try
                    Convert.ToDecimal(Value)
                Catch
                    Return False
                End Try
        End Select

        Return True

    End Function

    ''' <summary>
    ''' Checks an order's customer, order and item values against the SOIFieldList definitions, then
    ''' the transaction settings, adding one FailedReason line per problem so that every problem is
    ''' reported. For each column with a definition, an empty required value fails, and a non-empty
    ''' value is checked for numeric content, maximum length and data type. Columns without a
    ''' definition are ignored.
    ''' </summary>
    Public Function ValidateOrder(ByVal FullOrder As OrderInfo) As ValidationResult
        Dim vr As New ValidationResult
        ' A new SOIFieldList is created on each call, so the OrderID MaxLength changes made below
        ' do not carry over to other validations.
        Dim FieldList As New SOIFieldList

        'Validate Customer
        For Each DataColumn As DataColumn In FullOrder.Customer.Table.Columns

            Dim FieldRowList() As SOIFieldList.FieldsRow = FieldList.Fields.Select("SoiModule=" & CInt(AppTableType.Customer) & " AND Name='" & DataColumn.ColumnName & "'")

            If FieldRowList.Length > 0 Then
                If (FieldRowList(0).Required = True) And (FullOrder.Customer(DataColumn.ColumnName).ToString = "") Then
                    vr.IsValid = False
                    vr.FailedReason &= "Customer """ & DataColumn.ColumnName & """ is required" & vbNewLine
                Else
                    If FullOrder.Customer(DataColumn.ColumnName).ToString <> "" Then

                        If (FieldRowList(0).Numeric = True) And (FullOrder.Customer(DataColumn.ColumnName).ToString <> "") And (IsNumeric(FullOrder.Customer(DataColumn.ColumnName)) = False) Then
                            vr.IsValid = False
                            vr.FailedReason &= "Customer """ & DataColumn.ColumnName & """ must be numeric" & vbNewLine
                        End If

                        'if the job is set to replace an existing customer then error if the ID is too long
                        If ((FieldRowList(0).MaxLength > 0 And FullOrder.Customer(DataColumn.ColumnName).ToString.Length > FieldRowList(0).MaxLength)) Then
                            ' The length limit is waived only for the CustomerID column when the
                            ' association type is Use Existing; a 12-character ID against a limit
                            ' of 8 passes then but fails under any other type.
                            If (FieldRowList(0).Name.ToLower <> "customerid") OrElse (FullOrder.ActiveJob.CustomerAssociationType <> "Use Existing") Then
                                vr.IsValid = False
                                vr.FailedReason &= "Customer """ & DataColumn.ColumnName & """ is too long (" & FieldRowList(0).MaxLength & ")" & " characters max" & vbNewLine
                            End If
                        End If

                        If IsTypeMatch(FullOrder.Customer(DataColumn.ColumnName), FieldRowList(0).DataType) = False Then
                            vr.IsValid = False
                            vr.FailedReason &= "Customer """ & DataColumn.ColumnName & """ is wrong data type" & vbNewLine
                        End If
                    End If
                End If
            End If

        Next

        For Each DataColumn As DataColumn In FullOrder.Order.Table.Columns

            Dim FieldRowList() As SOIFieldList.FieldsRow = FieldList.Fields.Select("SoiModule=" & CInt(AppTableType.Order) & " AND Name='" & DataColumn.ColumnName & "'")

            If FieldRowList.Length > 0 Then
                ' OrderID's limit depends on the job: 7 characters when the job uses its own order
                ' numbers, otherwise 30, so an 8-character ID passes only in the second case.
                If FieldRowList(0).Name.ToLower = "orderid" Then
                    If FullOrder.ActiveJob.UseMyOwnOrderNumbers = True Then
                        FieldRowList(0).MaxLength = 7
                    Else
                        FieldRowList(0).MaxLength = 30
                    End If
                End If

                If (FieldRowList(0).Required = True) And (FullOrder.Order(DataColumn.ColumnName).ToString = "") Then
                    vr.IsValid = False
                    vr.FailedReason &= "Order """ & DataColumn.ColumnName & """ is required" & vbNewLine
                Else
                    If FullOrder.Order(DataColumn.ColumnName).ToString <> "" Then

                        If (FieldRowList(0).Numeric = True) And (FullOrder.Order(DataColumn.ColumnName).ToString <> "") And (IsNumeric(FullOrder.Order(DataColumn.ColumnName)) = False) Then
                            vr.IsValid = False
                            vr.FailedReason &= "Order """ & DataColumn.ColumnName & """ must be numeric" & vbNewLine
                        End If

                        If ((FieldRowList(0).MaxLength > 0 And FullOrder.Order(DataColumn.ColumnName).ToString.Length > FieldRowList(0).MaxLength)) Then
                            ' The same CustomerID exemption applies when the order table has a
                            ' CustomerID column.
                            If (FieldRowList(0).Name.ToLower <> "customerid") OrElse (FullOrder.ActiveJob.CustomerAssociationType <> "Use Existing") Then
                                vr.IsValid = False
                                vr.FailedReason &= "Order """ & DataColumn.ColumnName & """ is too long (" & FieldRowList(0).MaxLength & ")" & " characters max" & vbNewLine
                            End If
                        End If

                        If IsTypeMatch(FullOrder.Order(DataColumn.ColumnName), FieldRowList(0).DataType) = False Then
                            vr.IsValid = False
                            vr.FailedReason &= "Order """ & DataColumn.ColumnName & """ is wrong data type" & vbNewLine
                        End If
                    End If
                End If
            End If

        Next


        For Each DataRowView As DataRowView In FullOrder.OrderItems
            For Each DataColumn As DataColumn In DataRowView.Row.Table.Columns

                ' Description is skipped only when UseSageProductText is True and
                ' AddProductsToSage is False; every other column, and Description in any other
                ' case, is validated.
                If Not ((FullOrder.ActiveJob.UseSageProductText = True) And (FullOrder.ActiveJob.AddProductsToSage = False)) OrElse (DataColumn.ColumnName.ToLower <> "description") Then
                    Dim FieldRowList() As SOIFieldList.FieldsRow = FieldList.Fields.Select("SoiModule=" & CInt(AppTableType.OrderItems) & " AND Name='" & DataColumn.ColumnName & "'")

                    If FieldRowList.Length > 0 Then

                        If FieldRowList(0).Name.ToLower = "orderid" Then
                            If FullOrder.ActiveJob.UseMyOwnOrderNumbers = True Then
                                FieldRowList(0).MaxLength = 7
                            Else
                                FieldRowList(0).MaxLength = 30
                            End If
                        End If

                        If (FieldRowList(0).Required = True) And (DataRowView(DataColumn.ColumnName).ToString = "") Then
                            vr.IsValid = False
                            vr.FailedReason &= "OrderItem:" & DataRowView("ProductCode") & " """ & DataColumn.ColumnName & """ is required" & vbNewLine
                        Else
                            If DataRowView(DataColumn.ColumnName).ToString <> "" Then
                                If (FieldRowList(0).Numeric = True) And (DataRowView(DataColumn.ColumnName).ToString <> "") And (IsNumeric(DataRowView(DataColumn.ColumnName)) = False) Then
                                    vr.IsValid = False
                                    vr.FailedReason &= "OrderItem:" & DataRowView("ProductCode") & " """ & DataColumn.ColumnName & """ must be numeric" & vbNewLine
                                End If

                                ' Unlike the customer and order checks, item fields have no length
                                ' exemption.
                                If ((FieldRowList(0).MaxLength > 0 And DataRowView(DataColumn.ColumnName).ToString.Length > FieldRowList(0).MaxLength)) Then
                                    vr.IsValid = False
                                    vr.FailedReason &= "OrderItem:" & DataRowView("ProductCode") & " """ & DataColumn.ColumnName & """ is too long (" & FieldRowList(0).MaxLength & ") characters max" & vbNewLine
                                End If

                                If IsTypeMatch(DataRowView(DataColumn.ColumnName), FieldRowList(0).DataType) = False Then
                                    vr.IsValid = False
                                    vr.FailedReason &= "OrderItem:" & DataRowView("ProductCode") & " """ & DataColumn.ColumnName & """ is wrong data type" & vbNewLine
                                End If

                            End If
                        End If

                    End If
                End If

            Next
        Next

        ' An order with no items fails even when every field check passed.
        If FullOrder.OrderItems.Count = 0 Then
            vr.IsValid = False
            vr.FailedReason &= "This order has no items" & vbNewLine
        End If

        'check that the transaction type is applicable, its safe to insert a transaction use sale etc, but not an invoice or sales order
        Dim InsertAs As String = FullOrder.Order.InsertAs
        ' The order's own InsertAs replaces the job's default only when it is non-empty.
        If InsertAs = "" Then
            InsertAs = FullOrder.ActiveJob.InsertAs
        End If

        ' Sales orders, invoices and purchase orders need no further checks here, and any value
        ' not listed passes without checks.
        Select Case InsertAs.ToUpper
            Case "SALES ORDER (SOP)", "SALES ORDER", "INVOICE", "PURCHASE ORDER (POP)", "PURCHASE ORDER"
                Exit Select
            Case "TRANSACTION"
                Dim Tt As TransactionType
                ' The order's PaymentType takes precedence over the job's InvoiceSOPType; a
                ' non-numeric value fails and leaves Tt at its type's default value, which the
                ' inner Select then evaluates.
                If FullOrder.Order.PaymentType <> "" Then
                    If IsNumeric(FullOrder.Order.PaymentType) Then
                        Tt = CType(FullOrder.Order.PaymentType, TransactionType)
                    Else
                        vr.IsValid = False
                        vr.FailedReason &= "Invalid Payment Type" & vbNewLine
                    End If
                Else
                    If IsNumeric(FullOrder.ActiveJob.InvoiceSOPType) Then
                        Tt = CType(FullOrder.ActiveJob.InvoiceSOPType, TransactionType)
                    Else
                        vr.IsValid = False
                        vr.FailedReason &= "Invalid Payment Type" & vbNewLine
                    End If
                End If
                Select Case Tt

                    Case TransactionType.None
                        vr.IsValid = False
                        vr.FailedReason &= "No Transaction/Payment type set" & vbNewLine

                    ' Receipts and bank payments need a bank account, taken from the order or else
                    ' from the job; the other transaction types need none.
                    Case TransactionType.SalesReceipt, TransactionType.BankPayment, TransactionType.PurchaseReceipt
                        Dim bankaccount As String = FullOrder.Order.BankAccount
                        If bankaccount = "" Then
                            bankaccount = FullOrder.ActiveJob.BankAccount
                        End If
                        If bankaccount = "" Then
                            vr.IsValid = False
                            vr.FailedReason &= "This Transaction Type requires a bank account be set" & vbNewLine
                        End If
                        Exit Select
                End Select
                Exit Select
        End Select

        Return vr
    End Function

    ''' <summary>
    ''' Checks a job's datasource settings and field map, adding one line per missing item after a
    ''' fixed heading. Each field flagged ImportRequired, apart from CustomerID and OrderID, must be
    ''' mapped in FieldMappingsDv for this job and module or have a non-deleted default value for
    ''' this job with the same name.
    ''' </summary>
    Public Function ValidateFieldMap(ByVal JobRow As DataDataSet.JobsRow, ByVal FieldMappingsDv As DataView) As ValidationResult
        Dim vr As New ValidationResult

        vr.Append("Please edit the field mapping for this job to correct the following problem/s." & vbNewLine)

        If JobRow.DbCustTbl = "" Then
            vr.IsValid = False
            vr.Append("Customer Datasource not defined")
        End If

        If JobRow.DbCustTblCustID = "" Then
            vr.IsValid = False
            vr.Append("Customer Datasource: CustomerID not defined")
        End If


        If JobRow.DbOrdTbl = "" Then
            vr.IsValid = False
            vr.Append("Orders Datasource not defined")
        End If

        If JobRow.DbOrdTblCustID = "" Then
            vr.IsValid = False
            vr.Append("Orders Datasource: CustomerID not defined")
        End If

        If JobRow.DbOrdTblFlagField = "" Then
            vr.IsValid = False
            vr.Append("Orders Datasource: Flag field not defined")
        End If

        If JobRow.DbOrdTblOrderID = "" Then
            vr.IsValid = False
            vr.Append("Orders Datasource: OrderID not defined")
        End If

        If JobRow.DbItemsTbl = "" Then
            vr.IsValid = False
            vr.Append("Order Items Datasource not defined")
        End If

        If JobRow.DbItemsTblOrderID = "" Then
            vr.IsValid = False
            vr.Append("Order Items Datasource: OrderID not defined")
        End If

        If JobRow.DbUpdateTbl = "" Then
            vr.IsValid = False
            vr.Append("Update Table: not defined")
        End If

        vr.Append(vbNewLine & vbNewLine)


        Dim FullFieldList As New SOIFieldList

        ' ToTable copies only the rows the view currently shows, so the view's filter decides
        ' which mappings count.
        Dim TempFieldMapTable As DataTable = FieldMappingsDv.ToTable

        For Each field As SOIFieldList.FieldsRow In FullFieldList.Fields.Rows
            If field.ImportRequired Then
                Select Case field.Name
                    ' These two are exempt from the mapping check; the datasource checks above
                    ' already require their ID columns.
                    Case "CustomerID", "OrderID"
                    Case Else
                        If TempFieldMapTable.Select("JobID=" & JobRow.JobID & " AND AppField='" & field.Name & "' AND AppTable=" & field.SoiModule).Length = 0 Then
                            ' The default-value lookup matches JobID and FieldName but not the
                            ' module, so a default for a field with the same name in another
                            ' module also satisfies it.
                            If AppDataSet.DefaultValues.Where(Function(Rows) Rows.RowState <> DataRowState.Deleted AndAlso Rows.JobID = CInt(JobRow("JobID")) And Rows.FieldName = field.Name).Count = 0 Then
                                vr.IsValid = False
                                vr.Append([Enum].GetName(GetType(AppTableType), field.SoiModule) & " Field Mapping: " & field.Description & " is a required field")
                            End If
                        End If
                End Select
            End If
        Next

        Return vr

    End Function

    ''' <summary>
    ''' Starts the configured help URL as a process, leaving its default handler to open it.
    ''' </summary>
    Public Sub ViewOrderImporterOnline()
        Dim Proc As New Process
        Proc.StartInfo.FileName = My.Settings.HelpWebSiteURL
        Proc.Start()
    End Sub

    ''' <summary>
    ''' Reads the tax rates from control record 1 and returns 100 entries keyed by code 0 to 99,
    ''' with key 5, for instance, coming from field "T5_RATE". It neither connects nor disconnects,
    ''' so the caller supplies an open connector.
    ''' </summary>
    Public Function GetTaxRatesFromSage(ByVal SageConnetion As SageConnector) As Dictionary(Of Integer, Double)
        Dim ControlData As Object = SageConnetion.CreateObject("ControlData")

        Dim TaxRates As New Dictionary(Of Integer, Double)

        ControlData.Read(1) 'GCM_TAX

        For f As Integer = 0 To 99

            TaxRates.Add(f, ControlData.Fields.Item("T" & f & "_RATE").Value)

        Next

        ControlData = Nothing

        Return TaxRates

    End Function

    ''' <summary>
    ''' True when a non-deleted default value exists for the job, module and field name; the
    ''' deleted-row test comes first because reading fields of a deleted row throws.
    ''' </summary>
    Public Function IsDefaultValueDefined(ByVal JobID As Integer, ByVal SoiModule As AppTableType, ByVal FieldName As String) As Boolean
        Return AppDataSet.DefaultValues.Where(Function(Rows) Rows.RowState <> DataRowState.Deleted AndAlso Rows.JobID = JobID And Rows.SoiModule = CInt(SoiModule) And Rows.FieldName = FieldName).Count > 0
    End Function
    ''' <summary>
    ''' Keeps only digits, dots and minus signs, so "$1,234.50" becomes "1234.50" and a Nothing
    ''' input becomes an empty string; the result is still text.
    ''' </summary>
    Public Function RemoveCurrencyFormating(ByVal Str) As Object
        Dim NonNumeric As New Regex("[^0-9\.\-]")
        Return NonNumeric.Replace("" & Str, "")
    End Function

    ''' <summary>
    ''' Removes every character the platform disallows in file names, so "a/b:c" becomes "abc" on
    ''' Windows.
    ''' </summary>
    Public Function RemoveInvalidFileNameChars(ByVal RawStr As String) As String
        Dim CharsToRemove As String = New String(Path.GetInvalidFileNameChars)
        For Each C In CharsToRemove
            RawStr = RawStr.Replace(C, "")
        Next
        Return RawStr
    End Function

    ''' <summary>
    ''' Sends one message over SMTP, setting credentials only when a user name is given; otherwise
    ''' the client's default credential setting applies. The client is disposed even if Send throws,
    ''' and the exception still reaches the caller.
    ''' </summary>
    Public Sub SendMail(ByVal Msg As MailMessage, ByVal SmtpServer As String, ByVal SmtpUser As String, ByVal SmtpPassword As String, ByVal SmtpPort As Integer, ByVal EnableSsl As Boolean)
        Dim smtp As New SmtpClient(SmtpServer, SmtpPort)
        smtp.EnableSsl = EnableSsl
        If SmtpUser <> "" Then
            smtp.UseDefaultCredentials = False
            smtp.Credentials = New System.Net.NetworkCredential(SmtpUser, SmtpPassword)
        End If
        smtp.DeliveryMethod = SmtpDeliveryMethod.Network
        Try
            smtp.Send(Msg)
        Finally
            smtp.Dispose()
        End Try
    End Sub

End Module
