Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LansaRix
Imports Xunit

''' <summary>
''' The main window's other jobs: backup and restore, the password check and the history report.
''' </summary>
Public Class MainWindowJobsTests

    ''' <summary>
    ''' Presses the default button of each modal dialog that opens while Job runs, after Answer
    ''' has had its say on it.
    ''' </summary>
    Private Shared Sub AnsweringDialogs(ByVal Job As Action, ByVal Answer As Action(Of Form))
        ' A Windows Forms timer ticks only while a message loop runs, here the loop of a modal
        ' dialog opened by Job. The Using disposes the timer once Job returns, so it answers no
        ' later dialogs.
        Using Answerer As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler Answerer.Tick, Sub()
                                          ' ToList takes a copy first, because pressing a button
                                          ' closes the dialog and changes OpenForms during the
                                          ' loop. The Modal filter skips the main window.
                                          For Each Dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList
                                              Answer(Dialog)
                                              ' Every dialog that opens must have an AcceptButton,
                                              ' or this line throws inside the tick.
                                              Dialog.AcceptButton.PerformClick()
                                          Next
                                      End Sub
            Answerer.Start()
            Job()
        End Using
    End Sub

    ''' <summary>
    ''' Adds the job and one order named Name-1 for customer C1 to the shared AppDataSet. No
    ''' customer row is added.
    ''' </summary>
    Private Shared Function AddJob(ByVal Name As String) As DataDataSet.JobsRow
        Dim Job = AppDataSet.Jobs.NewJobsRow
        Job.JobName = Name
        AppDataSet.Jobs.AddJobsRow(Job)
        Dim Order = AppDataSet.Orders.NewOrdersRow
        Order.JobID = Job.JobID
        Order.OrderID = Name & "-1"
        Order.CustomerID = "C1"
        AppDataSet.Orders.AddOrdersRow(Order)
        Return Job
    End Function

    <Fact>
    Public Sub BackupThenRestoreKeepsTheChosenJobs()
        StartTests.UseNewDataFile()
        AddJob("North")
        AddJob("South")
        AddJob("West")

        Dim Main As New Form1
        ' The backup dialog opens in the data file's folder, which is created if it is missing.
        Main.SaveFileDialogBackup.InitialDirectory = Directory.CreateDirectory(Path.GetDirectoryName(LansaRix.My.MySettings.Default.DataFilePath)).FullName
        ' Backup and Restore are non-public on Form1, so they are called through reflection with
        ' no arguments.
        Dim Run = Sub(Name As String) GetType(Form1).GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main, Nothing)
        ' The backup leaves West out; the restore, into an empty data file, takes all it finds.
        AnsweringDialogs(Sub() Run("Backup"), Sub(Dialog)
                                                  ' Only the West node is unchecked in the options
                                                  ' tree. The other nodes keep their state, and
                                                  ' AnsweringDialogs then presses the default button.
                                                  If TypeOf Dialog Is BackupOptions Then CType(Dialog, BackupOptions).UltraTree1.Nodes.Cast(Of Infragistics.Win.UltraWinTree.UltraTreeNode).Single(Function(n) n.Text = "West").CheckedState = CheckState.Unchecked
                                              End Sub)
        StartTests.UseNewDataFile()
        ' Restores from the path the save dialog held after the backup.
        Main.OpenFileDialogRestore.FileName = Main.SaveFileDialogBackup.FileName
        AnsweringDialogs(Sub() Run("Restore"), Sub(Dialog)
                                               End Sub)

        ' Only the two jobs left checked come back, each with its own order.
        Assert.Equal({"North", "South"}, AppDataSet.Jobs.Select(Function(j) j.JobName).OrderBy(Function(n) n).ToArray)
        Assert.Equal({"North-1", "South-1"}, AppDataSet.Orders.Select(Function(o) o.OrderID).OrderBy(Function(n) n).ToArray)
        Assert.True(File.Exists(LansaRix.My.MySettings.Default.DataFilePath))
        Main.Dispose()
    End Sub

    <Fact>
    Public Sub TheOrdersGridsMenuDeletesTheChosenOrder()
        StartTests.UseNewDataFile()
        Dim Job = AddJob("North")
        StartTests.StartProgram()
        Using Main As New Form1
            Main.Show()
            ' Right-click on the job's unsaved order, then Delete Order, answered Yes.
            Main.TreeView1.Nodes(0).Nodes("Unsaved" & Job.JobID).Selected = True
            Main.UltraGrid1.Rows(0).Selected = True
            Main.UltraGrid1.ContextMenuStrip.Show(Main.UltraGrid1, Drawing.Point.Empty)
            Dim Delete = Main.UltraGrid1.ContextMenuStrip.Items.Cast(Of ToolStripItem).Single(Function(Item) Item.Text = "Delete Order")
            ' The Yes answer is the confirmation dialog's AcceptButton, pressed by
            ' AnsweringDialogs.
            AnsweringDialogs(Sub() Delete.PerformClick(), Sub(Dialog)
                                                         End Sub)
        End Using
        Assert.Empty(AppDataSet.Orders)
    End Sub

    <Fact>
    Public Sub CheckLoginRefusesAWrongPassword()
        LansaRix.My.MySettings.Default.AdminPassword = "secret"
        For Each Typed In {"wrong", "secret"}
            Using Login As New CheckLogin
                Login.Show()
                Login.TxtPassword.Text = Typed
                Login.OK_Button.PerformClick()
                ' The dialog result is OK only when the typed text equals the password set above.
                ' The wrong text gives False on both sides, and the right one gives True on both.
                Assert.Equal(Typed = "secret", Login.DialogResult = DialogResult.OK)
            End Using
        Next
        LansaRix.My.MySettings.Default.AdminPassword = ""
    End Sub

    <Fact>
    Public Sub HistoryReportHoldsTheArchivedOrders()
        StartTests.UseNewDataFile()
        Dim Job = AddJob("History")
        AddJob("Other")
        ' The job's history file of one day, named as saving to Sage names it; a day long past, so
        ' that no other history file falls in the report's dates.
        Dim Day As New Date(2001, 2, 3)
        ' The archive folder under the user's local application data, created if it is missing.
        Dim ArchiveFolder = Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "NorvaTor\Order Importer\Archive")).FullName
        ' The file name is the JobID, a dash, then the current culture's short date with slashes
        ' turned into dashes, so a date written d/m/y becomes d-m-y.
        Dim ArchiveFile = Path.Combine(ArchiveFolder, Job.JobID & "-" & Day.ToShortDateString.Replace("/", "-") & ".xml")
        Dim Archived As New DsArchive
        ' Two archived orders, H-1 and H-2, for this job on the same day.
        Archived.Archive.AddArchiveRow("H-1", Job.JobID, Day, "", "Ann", "Ann's Shop", Day)
        Archived.Archive.AddArchiveRow("H-2", Job.JobID, Day, "", "Bob", "Bob's Shop", Day)
        Archived.WriteXml(ArchiveFile)
        Dim Sources As Dictionary(Of String, BindingSource) = Nothing
        Try
            ' Tools, History, Reports: Find with the first job as the dialog shows it.
            Using Main As New Form1, Answerer As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler Answerer.Tick, Sub()
                                              Dim Report = Application.OpenForms.OfType(Of Reports).FirstOrDefault
                                              If Report Is Nothing Then Exit Sub
                                              ' Stopping at the first sight of the report means it
                                              ' is driven only once.
                                              Answerer.Stop()
                                              Report.DateStart.Value = Day
                                              ' One day less one second after the start, so the
                                              ' range covers the whole of that day and nothing of
                                              ' the next.
                                              Report.DateEnd.Value = Day.AddDays(1).AddSeconds(-1)
                                              Report.Button1.PerformClick()
                                              ' The report's data sources are copied by name
                                              ' before the form closes. Each is cast to
                                              ' BindingSource to be read after the Using ends.
                                              Sources = Report.ReportViewer1.LocalReport.DataSources.ToDictionary(Function(s) s.Name, Function(s) CType(s.Value, BindingSource))
                                              Report.Close()
                                          End Sub
                Answerer.Start()
                ' ShowHistoryReports is non-public, so it is called through reflection. The check
                ' after the Using relies on the report having been run and closed inside this
                ' call.
                GetType(Form1).GetMethod("ShowHistoryReports", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main, Nothing)
            End Using
            ' Only this job's two archived orders are expected. The Other job has no archive file.
            Assert.Equal({"H-1", "H-2"}, Sources("DataDataSet_OrdersArchive").Cast(Of DataRowView).Select(Function(r) CStr(r("OrderID"))).OrderBy(Function(n) n).ToArray)
        Finally
            ' The archive file is removed even if a check fails.
            File.Delete(ArchiveFile)
        End Try
    End Sub

End Class
