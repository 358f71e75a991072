Imports System.IO
Imports System.Net
Imports LansaRix
Imports MySql.Data.MySqlClient

''' <summary>
''' Retrieve Orders for each import source, through the program's own Form1.DownloadOrders, as an
''' unattended task run (no message boxes; errors go to the error log). The FTP, SFTP and MySQL
''' servers are the ones .ci/servers starts on this machine; the HTTP server is the test's own.
''' </summary>
Public Class RetrieveOrdersTests

    ''' <summary>
    ''' Host, User and Password serve every server the tests reach: the FTP, SFTP and MySQL logins
    ''' and the Basic check of the test's own HTTP server.
    ''' </summary>
    Private Const Host As String = "127.0.0.1"
    Private Const User As String = "soitest"
    Private Const Password As String = "soi-pass-1"
    ''' <summary>
    ''' The SFTP client key is in the folder named by SOI_SERVERS, or in the fallback folder when
    ''' that variable is unset. The SFTP test passes it as the key file in both of its login rounds.
    ''' </summary>
    Private Shared ReadOnly KeyFile As String = Path.Combine(If(Environment.GetEnvironmentVariable("SOI_SERVERS"), "/tmp/soi-servers"), "client_ed25519")
    ''' <summary>
    ''' Root is the folder that holds BackEnd.sln, so demo and test data resolve from the source
    ''' tree wherever the build output lands.
    ''' </summary>
    Private Shared ReadOnly Root As String = FindRoot(AppDomain.CurrentDomain.BaseDirectory)
    Private Shared ReadOnly DemoData As String = Path.Combine(Root, "LansaRix", "Demo Data")
    ''' <summary>
    ''' The workbook adds orders 3001 and 3002, three items and customer C005. These are the
    ''' asserted totals once the CSV's and the XML's shares are taken off.
    ''' </summary>
    Private Shared ReadOnly ExcelFile As String = Path.Combine(Root, "tests", "LansaRix.Tests", "Data", "Orders.xlsx")
    ' Orders that fail to import: the file has no Price column.
    Private Const NoPriceCsv As String = "CustomerID,ContactName,Address1,Town,OrderID,ProductCode,Description,Quantity" & vbCrLf & "C009,Ian Hill,2 Elm Row,Ely,9001,PAP001,Paper,1" & vbCrLf
    ' An XML order file that can't be read: its elements are never closed.
    Private Const UnclosedXml As String = "<Orders><Orders><OrderID>9002</OrderID>"

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own form, data set and data
    ''' file, and the constructor points the program's shared state at them.
    ''' </summary>
    Private ReadOnly Main As New Form1
    Private ReadOnly Data As New DataDataSet
    ''' <summary>
    ''' A fresh GUID folder keeps each test's saved data apart. The flat-file test also builds its
    ''' in, done and missing folders beside this file.
    ''' </summary>
    Private ReadOnly DataFile As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString(), "OrderImporter.xml")

    Public Sub New()
        ' The start: the licence (trial mode) first, then the program's data; a task run shows no
        ' message boxes.
        MainModule.Applicense = New ProgramLicense
        ' With IsRunningTask set, the tests expect failures as events in Data.Events, which
        ' ErrorLog reads, and not as message boxes.
        MainModule.IsRunningTask = True
        ' Sharing this object lets the asserts, which read Data, see what the program writes to
        ' MainModule.AppDataSet.
        MainModule.AppDataSet = Data
        LansaRix.My.MySettings.Default.DataFilePath = DataFile
    End Sub

    Private Shared Function FindRoot(ByVal Folder As String) As String
        ' Each pass climbs one folder. TrimEnd drops the trailing separator first, because
        ' GetDirectoryName("a/b/") returns "a/b" itself and the loop would never climb.
        Do Until File.Exists(Path.Combine(Folder, "BackEnd.sln"))
            Folder = Path.GetDirectoryName(Folder.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Return Folder
    End Function

    Private Function NewJob(ByVal Source As String) As DataDataSet.JobsRow
        Dim Job As DataDataSet.JobsRow = Data.Jobs.NewJobsRow
        Job.JobName = Source & " job"
        Job.ImportSource = Source
        ' The job is in Data.Jobs before any run, and AssertOrders filters the imported rows by
        ' its JobID.
        Data.Jobs.AddJobsRow(Job)
        Return Job
    End Function

    Private Sub AssertOrders(ByVal Job As DataDataSet.JobsRow, ByVal OrderIDs As String(), ByVal ItemCount As Integer, ByVal CustomerIDs As String())
        ' Order and customer IDs are sorted before they are compared, so expected arrays must be
        ' in ascending order. Items are only counted. Getting the same arrays after a repeat run
        ' shows that nothing was duplicated.
        Assert.Equal(OrderIDs, Data.Orders.Where(Function(Row) Row.JobID = Job.JobID).Select(Function(Row) Row.OrderID).OrderBy(Function(ID) ID).ToArray())
        Assert.Equal(ItemCount, Data.OrderItems.Where(Function(Row) Row.JobID = Job.JobID).Count())
        Assert.Equal(CustomerIDs, Data.Customers.Where(Function(Row) Row.JobID = Job.JobID).Select(Function(Row) Row.CustomerID).OrderBy(Function(ID) ID).ToArray())
    End Sub

    ''' <summary>Files that fail to import stay in the pick folder, one run each.</summary>
    Private Sub AssertFailedImportsStayIn(ByVal Job As DataDataSet.JobsRow, ByVal PickFolder As String)
        ' Each pair is a file name and its content. One file is written per run, so the assert
        ' sees only that file's outcome, and it is deleted afterwards so the next run and the
        ' caller never see it.
        For Each BadFile As String() In {({"NoPrice.csv", NoPriceCsv}), ({"Unclosed.xml", UnclosedXml})}
            File.WriteAllText(Path.Combine(PickFolder, BadFile(0)), BadFile(1))
            Main.DownloadOrders(Job)
            Assert.True(File.Exists(Path.Combine(PickFolder, BadFile(0))))
            File.Delete(Path.Combine(PickFolder, BadFile(0)))
        Next
    End Sub

    Private Function ErrorLog() As String()
        ' Each entry reads "Title: Message", so a StartsWith check matches a title and a Contains
        ' check can also reach into the message.
        Return Data.Events.Select(Function(Row) Row.Title & ": " & Row.Message).ToArray()
    End Function

    <Fact>
    Public Sub FlatFileJobImportsCsvXlsxAndXmlFilesOnceUnlessDisabledAndReportsBadInput()
        Dim Job As DataDataSet.JobsRow = NewJob("FLATFILE")
        Job.FilesDirectory = Path.Combine(Path.GetDirectoryName(DataFile), "in")
        Directory.CreateDirectory(Job.FilesDirectory)
        ' Three copies give 1001/1002 from the CSV, 2001/2002 from the XML and 3001/3002 from the
        ' workbook. That makes 3 + 3 + 3 = 9 items and customers C001 to C005.
        For Each FileName As String In {Path.Combine(DemoData, "Orders.csv"), Path.Combine(DemoData, "Orders.xml"), ExcelFile}
            File.Copy(FileName, Path.Combine(Job.FilesDirectory, Path.GetFileName(FileName)))
        Next

        ' A disabled job must import nothing, even with files waiting in its folder.
        Job.Enabled = False
        Main.DownloadOrders(Job)
        Assert.Empty(Data.Orders)
        Job.Enabled = True
        ' With archiving off, the files stay in the folder and the second run finds them again.
        ' The unchanged counts show that orders already imported are not added twice.
        For Run As Integer = 1 To 2
            Main.DownloadOrders(Job)
            AssertOrders(Job, {"1001", "1002", "2001", "2002", "3001", "3002"}, 9, {"C001", "C002", "C003", "C004", "C005"})
        Next
        Assert.Empty(ErrorLog())
        Assert.Equal("BS2 5EE", Data.Orders.Single(Function(Row) Row.OrderID = "2001").DelPostCode)
        ' The run also saved the data set to the temporary data file set in the constructor.
        Assert.True(File.Exists(DataFile))

        File.WriteAllText(Path.Combine(Job.FilesDirectory, "NoPrice.csv"), NoPriceCsv)
        File.Delete(Path.Combine(Job.FilesDirectory, "Orders.csv"))
        Main.DownloadOrders(Job)
        ' NoPrice.csv has no Price column, so order 9001 must be rejected and the error must name
        ' Price.
        Assert.False(Data.Orders.Any(Function(Row) Row.OrderID = "9001"))
        Assert.Contains(ErrorLog(), Function(Text) Text.StartsWith("Required Fields Missing") AndAlso Text.Contains("Price"))

        ' With archiving on, an XML file that fails to import is not archived.
        File.Delete(Path.Combine(Job.FilesDirectory, "NoPrice.csv"))
        File.WriteAllText(Path.Combine(Job.FilesDirectory, "Unclosed.xml"), UnclosedXml)
        Job.ArchiveImportedFiles = True
        Job.ArchiveFilesDirectory = Path.Combine(Path.GetDirectoryName(DataFile), "done")
        Main.DownloadOrders(Job)
        Assert.True(File.Exists(Path.Combine(Job.FilesDirectory, "Unclosed.xml")))
        Assert.Contains(ErrorLog(), Function(Text) Text.StartsWith("Invalid XML Order Data"))

        ' A folder that does not exist gives a "Cannot import" event whose message starts with the
        ' folder's full path.
        Job.FilesDirectory = Path.Combine(Path.GetDirectoryName(DataFile), "missing")
        Main.DownloadOrders(Job)
        Assert.Contains(ErrorLog(), Function(Text) Text.StartsWith("Cannot import: The directory: " & Job.FilesDirectory))
    End Sub

    <Fact>
    Public Sub FtpJobImportsAndArchivesTheRemoteFile()
        Dim Job As DataDataSet.JobsRow = NewJob("FTP")
        Job.FTPServer = Host
        Job.FtpPort = 2121
        Job.FTPUserName = User
        Job.FTPPassword = Password
        Job.FTPPassive = True
        Job.FTPPickDir = "/home/soitest/ftp-in"
        Job.FTPArchiveDir = "/home/soitest/ftp-done"
        ' The pick and archive paths are remote paths. They are also local folders, because the
        ' server runs on this machine, so the test can check them directly.
        Job.FTPArchiveFiles = True

        For Run As Integer = 1 To 2
            ' The file is put back before each run, overwriting any copy already there. Each run
            ' must move it from the pick folder to the archive folder, and importing the same
            ' orders again must leave the counts unchanged.
            File.Copy(Path.Combine(DemoData, "Orders.csv"), "/home/soitest/ftp-in/Orders.csv", True)
            Main.DownloadOrders(Job)
            AssertOrders(Job, {"1001", "1002"}, 3, {"C001", "C002"})
            Assert.False(File.Exists("/home/soitest/ftp-in/Orders.csv"))
            Assert.True(File.Exists("/home/soitest/ftp-done/Orders.csv"))
        Next
        Assert.Empty(ErrorLog())

        AssertFailedImportsStayIn(Job, "/home/soitest/ftp-in")
    End Sub

    <Fact>
    Public Sub SftpJobLogsInWithPasswordOrKeyAndRemovesTheRemoteFile()
        Dim Job As DataDataSet.JobsRow = NewJob("SFTP")
        Job.FTPServer = Host
        Job.SFtpPort = 2222
        Job.FTPUserName = User
        Job.FTPPickDir = "/home/soitest/sftp-in"

        ' The first round logs in with the password and the second with an empty one, leaving the
        ' key file to authenticate. With no archive folder set, each round must delete the file
        ' from the server.
        For Each Login As String In {Password, ""}
            Job.FTPPassword = Login
            Job.SftpKeyFilePath = KeyFile
            File.Copy(Path.Combine(DemoData, "Orders.xml"), "/home/soitest/sftp-in/Orders.xml", True)
            Main.DownloadOrders(Job)
            AssertOrders(Job, {"2001", "2002"}, 3, {"C003", "C004"})
            Assert.False(File.Exists("/home/soitest/sftp-in/Orders.xml"))
        Next
        Assert.Empty(ErrorLog())

        ' A wrong password must leave the file on the server and log an error. The file is then
        ' removed so that the later runs see only the bad files.
        Job.FTPPassword = "wrong-password"
        File.Copy(Path.Combine(DemoData, "Orders.xml"), "/home/soitest/sftp-in/Orders.xml", True)
        Main.DownloadOrders(Job)
        Assert.True(File.Exists("/home/soitest/sftp-in/Orders.xml"))
        Assert.NotEmpty(ErrorLog())
        File.Delete("/home/soitest/sftp-in/Orders.xml")

        ' The right password is restored so the bad-file runs get past the login and fail on the
        ' files themselves.
        Job.FTPPassword = Password
        AssertFailedImportsStayIn(Job, "/home/soitest/sftp-in")
    End Sub

    <Fact>
    Public Sub HttpJobFetchesTheXmlAndNotifiesTheCallBackOnce()
        ' Binding to port 0 lets the system pick a free port. The probe stops at once so that
        ' HttpListener can take that port.
        Dim Probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        Probe.Start()
        Dim Port As Integer = CType(Probe.LocalEndpoint, IPEndPoint).Port
        Probe.Stop()
        Dim Notified As New List(Of String)
        ' With Basic authentication, HttpListener fills Context.User with an
        ' HttpListenerBasicIdentity, which the loop reads for the name and password.
        Dim Server As New HttpListener With {.AuthenticationSchemes = AuthenticationSchemes.Basic}
        Server.Prefixes.Add("http://" & Host & ":" & Port & "/")
        Server.Start()
        ' The loop serves one request at a time on a pool thread. Server.Close in Finally makes
        ' GetContext throw, and the empty Catch blocks end the task quietly.
        Dim Serving = Threading.Tasks.Task.Run(
            Sub()
                Try
                    Do
                        Dim Context As HttpListenerContext = Server.GetContext()
                        Dim Identity = CType(Context.User.Identity, HttpListenerBasicIdentity)
                        ' The body is "OK" unless the orders path is asked for with good
                        ' credentials. A 401 answer still carries "OK", so the program has to go
                        ' by the status code.
                        Dim Answer As Byte() = Text.Encoding.UTF8.GetBytes("OK")
                        If Identity.Name <> User OrElse Identity.Password <> Password Then
                            Context.Response.StatusCode = 401
                        ElseIf Context.Request.Url.AbsolutePath = "/orders" Then
                            Answer = File.ReadAllBytes(Path.Combine(DemoData, "Orders.xml"))
                        Else
                            ' Any other path with good credentials counts as a callback, recorded
                            ' as path and Orders query value, e.g. "/notify?2001,2002". The lock
                            ' guards the list, which the test thread reads later.
                            SyncLock Notified
                                Notified.Add(Context.Request.Url.AbsolutePath & "?" & Context.Request.QueryString("Orders"))
                            End SyncLock
                        End If
                        Context.Response.OutputStream.Write(Answer, 0, Answer.Length)
                        Context.Response.Close()
                    Loop
                Catch ex As HttpListenerException
                Catch ex As ObjectDisposedException
                End Try
            End Sub)
        Try
            Dim Job As DataDataSet.JobsRow = NewJob("HTTP")
            Job.HTTPImportURL = "http://" & Host & ":" & Port & "/orders"
            Job.HTTPCallBackURL = "http://" & Host & ":" & Port & "/notify"
            Job.HTTPUseAuthentication = True
            Job.HTTPUserName = User
            Job.HTTPPassword = Password

            ' Both runs fetch the same XML. The orders must stay at two, and the list must hold
            ' exactly one callback naming both order IDs.
            For Run As Integer = 1 To 2
                Main.DownloadOrders(Job)
                AssertOrders(Job, {"2001", "2002"}, 3, {"C003", "C004"})
            Next
            Assert.Equal({"/notify?2001,2002"}, Notified.ToArray())
            Assert.Empty(ErrorLog())

            ' With the wrong password the server answers 401, and the logged error must carry that
            ' code.
            Job.HTTPPassword = "wrong-password"
            Main.DownloadOrders(Job)
            Assert.Contains(ErrorLog(), Function(Text) Text.Contains("Http Code: 401"))
        Finally
            ' Closing the listener ends the serving task even when an assert above has failed.
            Server.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MySqlJobImportsNewOrdersAndFlagsThem()
        Dim Job As DataDataSet.JobsRow = NewJob("MYSQL DATABASE")
        Job.DatabaseHost = Host
        Job.DataBasePort = "3307"
        Job.DatabaseName = "soitest"
        Job.DatabaseUserName = User
        Job.DatabasePassword = Password
        Job.DbCustTbl = "customers"
        Job.DbCustTblCustID = "CustNo"
        Job.DbOrdTbl = "orders"
        Job.DbOrdTblCustID = "CustNo"
        Job.DbOrdTblOrderID = "OrderNo"
        Job.DbOrdTblFlagField = "Imported"
        Job.DbUpdateTbl = "orders"
        Job.DbItemsTbl = "items"
        ' CustNo links orders to customers and OrderNo links items to orders. Imported is the flag
        ' column in the orders table that the job updates.
        Job.DbItemsTblOrderID = "OrderNo"
        For Each Map As String() In {({"1", "Contact", "ContactName"}), ({"1", "Street", "Address1"}), ({"1", "City", "Town"}), ({"1", "Postcode", "PostCode"}),
                                     ({"2", "Placed", "OrderDate"}), ({"3", "Sku", "ProductCode"}), ({"3", "Title", "Description"}), ({"3", "Qty", "Quantity"}), ({"3", "Price", "Price"}), ({"3", "Engraving", "Engraving"})}
            ' Each entry is a number, passed as an integer, then the source column and the
            ' program's field it fills.
            Data.FieldMappings.AddFieldMappingsRow(Job.JobID, CInt(Map(0)), Map(1), Map(2))
        Next
        ' Item and product custom fields whose source cells are empty (NULL), and a customer default
        ' for Town, a column with no default of its own, which the imported town keeps.
        Data.CustomFields.AddCustomFieldsRow(1, "Engraving", SageSDOObjects.Sage.AppTableNumber.OrderItem, Job.JobID, False)
        Data.CustomFields.AddCustomFieldsRow(2, "Engraving", SageSDOObjects.Sage.AppTableNumber.Product, Job.JobID, False)
        Data.DefaultValues.AddDefaultValuesRow(Job, SOI_Modules.ModuleIDs.SalesOrderProcessing, "Town", "Nowhere")
        Dim Connection As String = "Server=" & Host & ";Port=3307;Database=soitest;User ID=" & User & ";Password=" & Password
        ' Unflagging every order first makes the run independent of whatever earlier runs left in
        ' the database.
        MySqlHelper.ExecuteNonQuery(Connection, "UPDATE orders SET Imported=0")

        Main.DownloadOrders(Job)
        ' Order 4002 holds two identical lines, which stay two items.
        AssertOrders(Job, {"4001", "4002"}, 4, {"M001", "M002"})
        ' Order 4003's customer is not in the source: it is neither imported nor flagged.
        Assert.Equal(2L, Convert.ToInt64(MySqlHelper.ExecuteScalar(Connection, "SELECT SUM(Imported) FROM orders")))
        ' Orders fetched again from the source are not imported twice.
        MySqlHelper.ExecuteNonQuery(Connection, "UPDATE orders SET Imported=0")
        ' This run sees the same orders unflagged. The counts staying at two orders and four items
        ' show that the program skips orders it already holds.
        Main.DownloadOrders(Job)
        AssertOrders(Job, {"4001", "4002"}, 4, {"M001", "M002"})
        ' Order 4001 keeps its imported town, not the default set above.
        Assert.Equal("Hull", Data.Orders.Single(Function(Row) Row.OrderID = "4001").Town)
        Assert.Empty(ErrorLog())

        Job.DatabasePassword = "wrong-password"
        Main.DownloadOrders(Job)
        ' A wrong database password must log "Error Connecting To Database".
        Assert.Contains(ErrorLog(), Function(Text) Text.StartsWith("Error Connecting To Database"))
    End Sub

    <Fact>
    Public Sub SqlServerJobWithNoServerEndsInTheConnectError()
        ' No SQL Server runs here: the job gets as far as connecting, and the failure is logged.
        Dim Job As DataDataSet.JobsRow = NewJob("SQL SERVER DATABASE")
        Job.DatabaseHost = Host
        Job.DataBasePort = "1"
        Job.DatabaseName = "soitest"
        Main.DownloadOrders(Job)
        Assert.Empty(Data.Orders)
        Assert.Contains(ErrorLog(), Function(Text) Text.StartsWith("Error In:ImportOrders"))
    End Sub

    <Fact>
    Public Sub MenuCsvAndExcelImportsAddOrdersAndSaveTheData()
        Dim Job As DataDataSet.JobsRow = NewJob("FLATFILE")
        For Run As Integer = 1 To 2
            ' The test does nothing with either importer before SaveAndRefresh, so constructing
            ' them must add the orders. The CSV's two orders plus the workbook's 3001/3002 give
            ' four orders and 3 + 3 = 6 items.
            Dim CsvImport As New CSVImporter(Job, Path.Combine(DemoData, "Orders.csv"))
            Dim ExcelImport As New ExcelImporter(Job, ExcelFile)
            Main.SaveAndRefresh(Job)
            ' The second round imports the same two files again, and the counts must not change.
            AssertOrders(Job, {"1001", "1002", "3001", "3002"}, 6, {"C001", "C002", "C005"})
        Next
        Dim Saved As New DataDataSet
        Saved.ReadXml(DataFile)
        ' The file written by SaveAndRefresh, read into a separate data set, holds only the four
        ' orders.
        Assert.Equal(4, Saved.Orders.Count)
        Assert.Empty(ErrorLog())
    End Sub

End Class
