' Imports orders from flat files. The CSV and Excel readers each turn one file into a DataTable,
' rename its columns to importer field names, and hand it to the inherited AddFlatDataToOrders.
' ExcelFilesImporter scans the job's local files directory, and SFTPImporter downloads from a
' remote pick directory into a temp folder. Both batch importers run the single-file importers
' once per file, then archive or delete the source. Both also update the inherited Progress
' object, call Application.DoEvents between steps, and end with FinishImport. ImportFieldMap
' separately parses an XML map file into name-to-database-field hashtables plus table and key
' column names.
Imports System.Xml
Imports System.IO
Imports Chilkat
Imports DataStreams.Csv
Imports DataStreams.Common
Imports DataStreams.Xls
Imports DataStreams.Xlsx

''' <summary>
''' Reads a CSV file with the DataStreams CsvReader and passes the renamed table to the inherited
''' flat-data import.
''' </summary>
Public Class CSVImporter : Inherits BaseFlatFileImporter

    Public Sub New(ByVal JobInfo As DataDataSet.JobsRow)
        Me.Job = JobInfo
    End Sub

    'Add one or more orders from a working CSV file
    ' Constructor gets job info and file path
    Public Sub New(ByVal TheJob As DataDataSet.JobsRow, ByVal FilePath As String)
        ' Chains to the one-argument constructor so Job is set before ImportOrders runs; the
        ' Boolean result of the import is not kept.
        MyClass.New(TheJob)
        ImportOrders(FilePath)
    End Sub

    'Adds one or more orders from a CSV file
    'CsvFile -> Full path to CSV file
    'MapProgress -> Should we map progress bar status
    Public Function ImportOrders(ByVal CsvFile As String, Optional ByVal MapProgress As Boolean = True, Optional ByRef NotifyOrderList As String = "") As Boolean
        Dim DebugMesg As String = "CSVImporter.ImportOrders Start, Job=" & Job.JobName
        DebugLogEvent(DebugMesg, Job, False)

        'Get orders from CSV file
        Dim dt As New DataTable()
        Dim dir As String = Path.GetDirectoryName(CsvFile)
        Dim file As String = Path.GetFileName(CsvFile)
        ' With no mapping rows for this job, the first row is forced to be read as headers, so
        ' column names come from the file; otherwise the job's stored CsvHasHeaders value decides.
        ' This writes to the shared job row.
        If AppDataSet.CsvMapping.Select("JobID=" & Job.JobID).Length = 0 Then
            Job.CsvHasHeaders = True
        End If
        Dim reader As New CsvReader(Path.Combine(dir, file))
        Try
            ' A read failure is reported through ErrorHandlers and returns False before any order
            ' is added; the Finally closes the reader on both paths.
            dt = reader.ReadToEnd(Job.CsvHasHeaders)
        Catch ex As Exception
            Call ErrorHandlers.RaiseError(ex)
            Return False
        Finally
            reader.Close()
        End Try
        'remap column names to importer field names
        For Each row As DataDataSet.CsvMappingRow In AppDataSet.CsvMapping.Select("JobID=" & Job.JobID)
            If dt.Columns.Contains(row.CsvField) Then
                dt.Columns(row.CsvField).ColumnName = row.SoiField
            End If
        Next
        DebugMesg = "CSVImporter.ImportOrders End, Job=" & Job.JobName
        DebugLogEvent(DebugMesg, Job, False)
        ' Both the result and the ByRef NotifyOrderList come from the inherited
        ' AddFlatDataToOrders.
        Return AddFlatDataToOrders(dt, MapProgress, NotifyOrderList)
    End Function

End Class

''' <summary>
''' Batch importer that runs each .xls or .xlsx file in the job's FilesDirectory through
''' ExcelImporter, then archives or deletes it.
''' </summary>
Public Class ExcelFilesImporter : Inherits BaseImporter
    Public Sub New(ByVal JobInfo As DataDataSet.JobsRow)
        Me.Job = JobInfo
    End Sub

    Public Sub New(ByVal TheJob As DataDataSet.JobsRow, ByVal FilePath As String)
        MyClass.New(TheJob)
    End Sub

    Public Sub ImportOrders()
        ' DoEvents lets the UI repaint the new progress text before the directory scan.
        Progress.Value = 0
        Progress.Text = Job.JobName & " : Importing Excel Files"
        Application.DoEvents()

        'Read excel files that need to be imported
        Dim files() As String = Directory.GetFiles(Job.FilesDirectory)
        ' The first pass only counts Excel files to size the progress bar. The extension test
        ' lowercases first, so Orders.XLSX counts, and other extensions are ignored in both
        ' passes.
        If files.Length > 0 Then
            Progress.Maximum = 0
            For Each CurrentFile As String In files
                If Path.GetExtension(CurrentFile).ToLower = ".xls" Or Path.GetExtension(CurrentFile).ToLower = ".xlsx" Then Progress.Maximum += 1
            Next

            'Do the import if we have excel files to import
            If Progress.Maximum > 0 Then
                ' The archive folder is created once, before the loop, so every MoveFile below has
                ' a destination.
                If Job.ArchiveImportedFiles Then
                    'Make sure archive directory exists for moving excel files after they are imported
                    If Not Directory.Exists(Job.ArchiveFilesDirectory) Then Directory.CreateDirectory(Job.ArchiveFilesDirectory)
                End If

                For Each CurrentFile As String In files
                    If Path.GetExtension(CurrentFile).ToLower = ".xls" Or Path.GetExtension(CurrentFile).ToLower = ".xlsx" Then
                        'Add orders to sage
                        Dim TheImporter As New ExcelImporter(Job)
                        Dim Imported As Boolean = TheImporter.ImportOrders(CurrentFile, False)

                        ' Post-import handling is skipped entirely when DisableFetchNotifications
                        ' is set, leaving the file in place. With archiving on, the file is moved
                        ' whatever Imported is; without archiving, it is deleted only after a
                        ' successful import.
                        If Job.DisableFetchNotifications = False Then
                            If Job.ArchiveImportedFiles = True Then
                                If Job.RenameArchivedFiles Then
                                    ' Rename file to add date stamp
                                    Dim NewFileName As String = Path.GetFileNameWithoutExtension(CurrentFile)
                                    ' The stamp has seconds resolution: orders.xlsx becomes
                                    ' orders_ followed by year.month.day_hour.minute.second and
                                    ' then .xlsx. The overwrite flag True replaces any existing
                                    ' file of that name in the archive.
                                    NewFileName &= DateTime.Now.ToString("_yyyy.MM.dd_HH.mm.ss") & Path.GetExtension(CurrentFile)
                                    Try
                                        ' A move failure is reported as a Post Import Error and
                                        ' the loop carries on with the next file.
                                        My.Computer.FileSystem.MoveFile(CurrentFile, Path.Combine(Job.ArchiveFilesDirectory, NewFileName), True)
                                    Catch ex As Exception
                                        Call ErrorHandlers.RaiseError(ex, "Post Import Error")
                                    End Try
                                Else
                                    Try
                                        My.Computer.FileSystem.MoveFile(CurrentFile, Path.Combine(Job.ArchiveFilesDirectory, Path.GetFileName(CurrentFile)), True)
                                    Catch ex As Exception
                                        Call ErrorHandlers.RaiseError(ex, "Post Import Error")
                                    End Try
                                End If
                            ElseIf Imported Then
                                Try
                                    File.Delete(CurrentFile)
                                Catch ex As Exception
                                    Call ErrorHandlers.RaiseError(ex, "Post Import Error")
                                End Try
                            End If
                        End If

                        ' The bar steps whether or not the import succeeded, so it reaches the
                        ' Maximum counted above.
                        Progress.PerformStep(False)
                        Application.DoEvents()
                    End If
                Next

                Call FinishImport()
            End If
        End If
    End Sub
End Class

''' <summary>
''' Reads the first worksheet of an .xls or .xlsx file with the DataStreams readers and forwards the
''' table to the inherited flat-data import.
''' </summary>
Public Class ExcelImporter : Inherits BaseFlatFileImporter

    Public Sub New(ByVal JobInfo As DataDataSet.JobsRow)
        Me.Job = JobInfo
    End Sub

    'Add on or more orders from a working excel file
    Public Sub New(ByVal TheJob As DataDataSet.JobsRow, ByVal FilePath As String)
        MyClass.New(TheJob)
        ImportOrders(FilePath)
    End Sub

    'Adds one or more orders from an excel spreadsheet file
    'ExcelFile -> Full path to excel file
    'Optional MapProgress -> Should we map progress bar status
    Public Function ImportOrders(ByVal ExcelFile As String, Optional ByVal MapProgress As Boolean = True) As Boolean
        Dim DebugMesg As String = "ExcelImporter.ImportOrders Start, Job=" & Job.JobName
        DebugLogEvent(DebugMesg, Job, False)

        'Import orders from excel spreadsheet
        Dim dt As DataTable
        Try
            dt = GetExcelWorkSheet(ExcelFile)
        Catch ex As Exception
            ' This exact message text marks a file whose contents are not a spreadsheet and is
            ' replaced by a message naming the file; any other exception is reported unchanged.
            ' Either way the method returns False.
            If ex.Message = "External table is not in the expected format." Then
                Call ErrorHandlers.RaiseError("Invalid file contents, please ensure file:" & vbCrLf & vbCrLf & ExcelFile & vbCrLf & vbCrLf & "is really is an excel spreadsheet")
            Else
                Call ErrorHandlers.RaiseError(ex)
            End If
            Return False
        End Try

        'Add orders to sage
        DebugMesg = "ExcelImporter.ImportOrders End, Job=" & Job.JobName
        DebugLogEvent(DebugMesg, Job, False)
        Try
            ' Unlike CSVImporter, exceptions from the flat-data import are caught here and turned
            ' into a False result, and an empty notify list is passed.
            Return AddFlatDataToOrders(dt, MapProgress, "")
        Catch ex As Exception
            Call ErrorHandlers.RaiseError(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Column renaming here comes from FieldMap elements in the job's CSVOptions XML, not from the
    ''' CsvMapping table, although that table still decides the header rule below.
    ''' </summary>
    Public Function GetExcelWorkSheet(ByVal ExcelFile As String) As DataTable
        Dim XmlMap As New XmlDocument()
        Try
            ' If CSVOptions is not valid XML, a default document without FieldMap elements is
            ' loaded, so the remap loop below does nothing.
            XmlMap.LoadXml(Job.CSVOptions)
        Catch ex As Exception
            XmlMap.LoadXml("<?xml version=""1.0"" encoding=""utf-8"" ?><CsvOptions><HeaderRow>true</HeaderRow></CsvOptions>")
        End Try

        If AppDataSet.CsvMapping.Select("JobID=" & Job.JobID).Length = 0 Then
            Job.CsvHasHeaders = True
        End If

        'Setup datastreams spreadsheet reader
        Dim dt As New DataTable()
        ' The extension picks the reader. Any other extension matches no Case and returns an empty
        ' table with no columns.
        Select Case Path.GetExtension(ExcelFile).ToLower
            Case ".xls"
                Dim reader As XlsReader = New XlsReader(ExcelFile)
                Try
                    reader.Settings.HasHeaders = Job.CsvHasHeaders
                    ' Sheet index 0 selects the first worksheet; the other sheets are not read.
                    reader.CurrentSheet = 0
                    dt = reader.Table
                Finally
                    reader.Close()
                End Try
            Case ".xlsx"
                Dim reader As XlsxReader = New XlsxReader(ExcelFile)
                Try
                    reader.Settings.HasHeaders = Job.CsvHasHeaders
                    reader.CurrentSheet = 0
                    dt = reader.Table
                Finally
                    reader.Close()
                End Try
        End Select

        'Remap columns using csv mapping
        For Each FieldMapping As XmlNode In XmlMap.GetElementsByTagName("FieldMap")
            ' Each FieldMap element needs SourceField and ImporterField attributes, because a
            ' missing one makes Attributes.Item return Nothing and the .Value access throws, which
            ' ImportOrders then reports. For example, SourceField="Qty" with
            ' ImporterField="Quantity" renames column Qty to Quantity.
            If dt.Columns.Contains(FieldMapping.Attributes.Item("SourceField").Value) Then
                dt.Columns(FieldMapping.Attributes.Item("SourceField").Value).ColumnName = FieldMapping.Attributes.Item("ImporterField").Value
            End If
        Next
        Return dt
    End Function

End Class

''' <summary>
''' Downloads .csv, .xls and .xml files from the job's remote pick directory over SFTP with Chilkat.
''' It imports each file with the matching importer, then archives or removes the remote copy.
''' </summary>
Public Class SFTPImporter : Inherits BaseImporter

    ''' <summary>
    ''' A single SFTP session per instance, shared by ImportOrders across connect, listing, download
    ''' and remote cleanup.
    ''' </summary>
    Private WithEvents SFtp As New Chilkat.SFtp
    ''' <summary>
    ''' Holds the current directory entry; it is reassigned for each index in both loops.
    ''' </summary>
    Private fileObj As Chilkat.SFtpFile = Nothing

    Public Sub New(ByVal JobInfo As DataDataSet.JobsRow)
        Me.Job = JobInfo
    End Sub

    Public Sub New(ByVal TheJob As DataDataSet.JobsRow, ByVal FilePath As String)
        MyClass.New(TheJob)
    End Sub

    Public Sub ImportOrders()
        DebugLogEvent("SFTPImporter.ImportOrders Start, Job=" & Job.JobName, Job, False)
        Progress.Value = 0
        Progress.Text = Job.JobName & " : Checking For New Files"
        Application.DoEvents()
        ' The temp folder is wiped and recreated at the start of each run, so leftover files from
        ' an earlier run are never imported, and it is removed again at SFTPExit. Every instance
        ' uses the same fixed folder name.
        Dim sfpCopyDir As String = Path.Combine(Path.GetTempPath, "SOIFtpOrders")
        If Directory.Exists(sfpCopyDir) Then Directory.Delete(sfpCopyDir, True)
        Directory.CreateDirectory(sfpCopyDir)

        ' Timeouts are in milliseconds: five seconds to connect and ten seconds of inactivity. A
        ' failed connect is reported and falls through to SFTPExit.
        SFtp.ConnectTimeoutMs = 5000
        SFtp.IdleTimeoutMs = 10000

        'Connect to server and authenticate
        If Not SFtp.Connect(Job.FTPServer, Job.SFtpPort) Then
            Call ErrorHandlers.RaiseError(SFtp.LastErrorText)
        Else
            ' A blank password selects public-key login: the key file is read as text, parsed as
            ' an OpenSSH private key, then used to authenticate. Each failure reports
            ' LastErrorText and jumps to SFTPExit, which still disconnects and cleans up.
            If Job.FTPPassword = "" Then
                Dim sshKey As New Chilkat.SshKey
                Dim success As Boolean
                Dim loadText As String

                loadText = sshKey.LoadText(Job.SftpKeyFilePath)
                If (Not sshKey.LastMethodSuccess) Then
                    Call ErrorHandlers.RaiseError(sshKey.LastErrorText)
                    GoTo SFTPExit
                End If

                success = sshKey.FromOpenSshPrivateKey(loadText)
                If (Not success) Then
                    Call ErrorHandlers.RaiseError(sshKey.LastErrorText)
                    GoTo SFTPExit
                End If

                success = SFtp.AuthenticatePk(Job.FTPUserName, sshKey)
                If (Not success) Then
                    Call ErrorHandlers.RaiseError(SFtp.LastErrorText)
                    GoTo SFTPExit
                End If
            ElseIf Not SFtp.AuthenticatePw(Job.FTPUserName, Job.FTPPassword) Then
                Call ErrorHandlers.RaiseError(SFtp.LastErrorText)
                GoTo SFTPExit
            End If

            'Inti sftp sub system
            If Not SFtp.InitializeSftp() Then
                Call ErrorHandlers.RaiseError(SFtp.LastErrorText)
            Else
                ' Create create remote archive directory if not exists
                If Job.FTPArchiveFiles Then
                    ' The return value of CreateDir is ignored, so an archive directory that
                    ' already exists does not stop the run.
                    SFtp.CreateDir(Job.FTPArchiveDir)
                End If

                ' The OpenDir handle is not checked; a failure shows up as a Nothing listing
                ' below. The GoTo exits bypass CloseHandle, and Disconnect at SFTPExit ends the
                ' session.
                Dim handle As String = SFtp.OpenDir(Job.FTPPickDir)
                Dim dirListing As Chilkat.SFtpDir = SFtp.ReadDir(handle)

                If dirListing Is Nothing Then
                    Call ErrorHandlers.RaiseError(SFtp.LastErrorText)
                    GoTo SFTPExit
                End If

                ' n counts files and directories alike. A directory is skipped by the extension
                ' Select unless its name ends in one of the listed extensions.
                Dim n As Integer = dirListing.NumFilesAndDirs
                Dim i As Integer

                ' Download remote files to local directory
                For i = 0 To n - 1
                    Application.DoEvents()
                    If Progress.Cancel Then
                        GoTo SFTPExit
                    End If

                    Me.fileObj = dirListing.GetFileObject(i)
                    Select Case Path.GetExtension(Me.fileObj.Filename).ToLower
                        Case ".csv", ".xls", ".xml"
                            ' LocalCopyPath rejects names such as ..\x.csv that resolve outside
                            ' the temp folder. Such an entry is reported and not downloaded.
                            Dim localPath As String = LocalCopyPath(sfpCopyDir, Me.fileObj.Filename)
                            If localPath Is Nothing Then
                                Call ErrorHandlers.RaiseError("Invalid remote file name: " & Me.fileObj.Filename)
                            ElseIf Not SFtp.DownloadFileByName(Job.FTPPickDir.TrimEnd(Chr(47)) & Chr(47) & Me.fileObj.Filename, localPath) Then
                                Call ErrorHandlers.RaiseError(SFtp.LastErrorText)
                            End If
                            ' Progress steps once per fetched entry, whether or not the download
                            ' succeeded.
                            Progress.PerformStep(False)
                    End Select
                Next

                'Import sftp files from temp directory
                If n > 0 Then
                    For i = 0 To n - 1
                        Application.DoEvents()
                        If Progress.Cancel Then
                            GoTo SFTPExit
                        End If
                        Me.fileObj = dirListing.GetFileObject(i)
                        ' Runs the same check as the download loop, so the import never opens a
                        ' path outside the temp folder. File.Exists is False for Nothing and for a
                        ' file whose download failed, so both are skipped.
                        If Not File.Exists(LocalCopyPath(sfpCopyDir, Me.fileObj.Filename)) Then Continue For
                        Select Case Path.GetExtension(Me.fileObj.Filename).ToLower
                            Case ".csv"
                                Progress.Text = Job.JobName & " : Importing: " & Me.fileObj.Filename
                                Application.DoEvents()

                                'Add orders to sage
                                Dim TheImporter As New CSVImporter(Job)
                                ' MapProgress False keeps the CSV importer from driving the
                                ' progress bar.
                                Dim Imported As Boolean = TheImporter.ImportOrders(sfpCopyDir & "\" & Me.fileObj.Filename, False)
                                ' Remote cleanup happens only after a successful import with
                                ' notifications enabled. A file that failed to import stays in the
                                ' pick directory and is fetched again on the next run.
                                If Not Job.DisableFetchNotifications AndAlso Imported Then
                                    If Job.FTPArchiveFiles Then
                                        Progress.Text = Job.JobName & " : Remote Archiving: " & Me.fileObj.Filename
                                        Application.DoEvents()
                                        ' Any archived file of the same name is removed first so
                                        ' the rename into the archive folder has a free target.
                                        ' Neither call's result is checked, and ArchiveDir is
                                        ' joined without trimming.
                                        SFtp.RemoveFile(Job.FTPArchiveDir & Chr(47) & Me.fileObj.Filename)
                                        SFtp.RenameFileOrDir(Job.FTPPickDir.TrimEnd(Chr(47)) & Chr(47) & Me.fileObj.Filename, Job.FTPArchiveDir & Chr(47) & Me.fileObj.Filename)
                                    Else
                                        Progress.Text = Job.JobName & " : Remote Deleting: " & Me.fileObj.Filename
                                        Application.DoEvents()
                                        SFtp.RemoveFile(Job.FTPPickDir.TrimEnd(Chr(47)) & Chr(47) & Me.fileObj.Filename)
                                    End If
                                End If
                            ' The .xls case follows the same flow through ExcelImporter.
                            Case ".xls"
                                Progress.Text = Job.JobName & " : Importing: " & Me.fileObj.Filename
                                Application.DoEvents()

                                'Add orders to sage
                                Dim TheImporter As New ExcelImporter(Job)
                                Dim Imported As Boolean = TheImporter.ImportOrders(sfpCopyDir & "\" & Me.fileObj.Filename, False)
                                If Not Job.DisableFetchNotifications AndAlso Imported Then
                                    If Job.FTPArchiveFiles Then
                                        Progress.Text = Job.JobName & " : Remote Archiving: " & Me.fileObj.Filename
                                        Application.DoEvents()
                                        SFtp.RemoveFile(Job.FTPArchiveDir & Chr(47) & Me.fileObj.Filename)
                                        SFtp.RenameFileOrDir(Job.FTPPickDir.TrimEnd(Chr(47)) & Chr(47) & Me.fileObj.Filename, Job.FTPArchiveDir & Chr(47) & Me.fileObj.Filename)
                                    Else
                                        Progress.Text = Job.JobName & " : Remote Deleting: " & Me.fileObj.Filename
                                        Application.DoEvents()
                                        SFtp.RemoveFile(Job.FTPPickDir.TrimEnd(Chr(47)) & Chr(47) & Me.fileObj.Filename)
                                    End If
                                End If
                            Case ".xml"
                                Progress.Text = Job.JobName & " : Importing: " & Me.fileObj.Filename
                                Application.DoEvents()

                                'Add orders to sage
                                Dim XmlDoc As StreamReader = File.OpenText(sfpCopyDir & "\" & Me.fileObj.Filename)
                                Dim XmlFile As String = XmlDoc.ReadToEnd
                                XmlDoc.Close()
                                Dim TheImporter As New HttpImporter(Job)
                                Dim Imported As Boolean = TheImporter.AddXmlDataToOrders(XmlFile, "")

                                'If not debugging remove xml from server
                                If Not Job.DisableFetchNotifications AndAlso Imported Then
                                    If Job.FTPArchiveFiles Then
                                        Progress.Text = Job.JobName & " : Remote Archiving: " & Me.fileObj.Filename
                                        Application.DoEvents()
                                        SFtp.RemoveFile(Job.FTPArchiveDir & Chr(47) & Me.fileObj.Filename)
                                        SFtp.RenameFileOrDir(Job.FTPPickDir.TrimEnd(Chr(47)) & Chr(47) & Me.fileObj.Filename, Job.FTPArchiveDir & Chr(47) & Me.fileObj.Filename)
                                    Else
                                        Progress.Text = Job.JobName & " : Remote Deleting: " & Me.fileObj.Filename
                                        Application.DoEvents()
                                        SFtp.RemoveFile(Job.FTPPickDir.TrimEnd(Chr(47)) & Chr(47) & Me.fileObj.Filename)
                                    End If
                                End If
                        End Select
                    Next
                End If
                ' Closes the directory handle opened before the loops; this is reached only when
                ' no GoTo fired.
                If Not SFtp.CloseHandle(handle) Then
                    Call ErrorHandlers.RaiseError(SFtp.LastErrorText)
                End If
            End If
        End If

' Every path ends here: normal completion, connect or login failure, a missing listing, or
' cancellation. Disconnect, FinishImport and temp-folder removal run in each case.
SFTPExit:
        DebugLogEvent("SFTPImporter.ImportOrders End, Job=" & Job.JobName, Job, False)
        SFtp.Disconnect()
        Call FinishImport()
        If Directory.Exists(sfpCopyDir) Then Directory.Delete(sfpCopyDir, True)
    End Sub

    'Returns the full local path for a remote file name, or Nothing if it would fall outside CopyDir
    Private Shared Function LocalCopyPath(ByVal CopyDir As String, ByVal RemoteName As String) As String
        ' Both paths are made absolute so .. segments are resolved before comparing. baseDir gets
        ' exactly one trailing separator, so a sibling such as SOIFtpOrders2 fails the prefix
        ' test. For example, CopyDir C:\T\D with name ..\x.csv gives C:\T\x.csv, which does not
        ' start with C:\T\D\, so Nothing is returned. A rooted RemoteName replaces CopyDir in
        ' Combine and is rejected the same way, and invalid path characters throw and also yield
        ' Nothing.
        Try
            Dim baseDir As String = Path.GetFullPath(CopyDir).TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar
            Dim target As String = Path.GetFullPath(Path.Combine(CopyDir, RemoteName))
            If target.StartsWith(baseDir, StringComparison.OrdinalIgnoreCase) Then Return target
        Catch ex As Exception
        End Try
        Return Nothing
    End Function
End Class

#Region "Import Field map class"
''' <summary>
''' Loads an XML map file and exposes, for customers, orders and order items, a
''' Name-to-DataBaseField hashtable plus table and key column names read from attributes of the
''' Customer, Order and OrderItems elements.
''' </summary>
Public Class ImportFieldMap

    Private FieldMap As XmlDocument
    Private CustomerNode As XmlNode
    Private OrderNode As XmlNode
    Private ItemsNode As XmlNode

    Public Customers As New Hashtable
    Public Orders As New Hashtable
    Public OrderItems As New Hashtable
    Public DbCustTbl As String = ""
    Public DbCustTblCustID As String = ""
    Public DbOrdTbl As String = ""
    Public DbOrdTblCustID As String = ""
    Public DbOrdTblOrderID As String = ""
    Public DbOrdTblFlagField As String = ""
    Public DbUpdateTbl As String = ""
    Public DbItemsTbl As String = ""
    Public DbItemsTblOrderID As String = ""

    Public Sub New(ByVal FilePath As String)
        FieldMap = New XmlDocument()
        FieldMap.Load(FilePath)
        ' The first element with each tag name is used. A missing tag yields Nothing, and the
        ' loops below then throw NullReferenceException.
        OrderNode = FieldMap.GetElementsByTagName("Order")(0)
        CustomerNode = FieldMap.GetElementsByTagName("Customer")(0)
        ItemsNode = FieldMap.GetElementsByTagName("OrderItems")(0)

        ' Fields come from the element children of the section's first child node, and each
        ' supplies Name and DataBaseField; non-element nodes are skipped. Hashtable.Add throws on
        ' a duplicate Name, so names must be unique within a section. For example, a child element
        ' with Name="Email" and DataBaseField="EMAIL" maps Email to EMAIL.
        For Each node As XmlNode In CustomerNode.ChildNodes(0).ChildNodes
            If node.NodeType = XmlNodeType.Element Then
                Customers.Add(node.Attributes("Name").Value, node.Attributes("DataBaseField").Value)
            End If
        Next
        ' An absent attribute makes the .Value access throw, so every section attribute read here
        ' is required.
        DbCustTbl = CustomerNode.Attributes("Table").Value
        DbCustTblCustID = CustomerNode.Attributes("CustomerIDField").Value

        For Each node As XmlNode In OrderNode.ChildNodes(0).ChildNodes
            If node.NodeType = XmlNodeType.Element Then
                Orders.Add(node.Attributes("Name").Value, node.Attributes("DataBaseField").Value)
            End If
        Next
        ' The order section needs five attributes: Table, CustomerIDField, OrderIDField, FlagField
        ' and UpdateTable.
        DbOrdTbl = OrderNode.Attributes("Table").Value
        DbOrdTblCustID = OrderNode.Attributes("CustomerIDField").Value
        DbOrdTblOrderID = OrderNode.Attributes("OrderIDField").Value
        DbOrdTblFlagField = OrderNode.Attributes("FlagField").Value
        DbUpdateTbl = OrderNode.Attributes("UpdateTable").Value

        For Each node As XmlNode In ItemsNode.ChildNodes(0).ChildNodes
            If node.NodeType = XmlNodeType.Element Then
                OrderItems.Add(node.Attributes("Name").Value, node.Attributes("DataBaseField").Value)
            End If
        Next
        DbItemsTbl = ItemsNode.Attributes("Table").Value
        DbItemsTblOrderID = ItemsNode.Attributes("OrderIDField").Value

    End Sub

End Class
#End Region
