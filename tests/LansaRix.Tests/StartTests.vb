Imports System.Collections.ObjectModel
Imports System.IO
Imports System.Reflection
Imports LansaRix

' The forms and MainModule's shared state allow one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    ''' <summary>
    ''' Points the program at a new, empty data file, in a folder of its own.
    ''' </summary>
    Friend Shared Sub UseNewDataFile()
        ' A new GUID folder on each call means the file does not exist yet, so the test starts
        ' from empty data and never sees another test's saves.
        LansaRix.My.MySettings.Default.DataFilePath = Path.Combine(Path.GetTempPath(), "LansaRixTests", Guid.NewGuid().ToString(), "OrderImporter.xml")
        ' Replacing the data set drops any rows that earlier tests left in memory.
        MainModule.AppDataSet = New DataDataSet
    End Sub

    ''' <summary>
    ''' Starts the program as My.Application does, with the command line given (none for an
    ''' interactive start): the data, then the licence.
    ''' </summary>
    Friend Shared Sub StartProgram(ParamArray CommandLine As String())
        ' My.Application keeps its command line in the non-public InternalCommandLine property.
        ' Setting it by reflection lets the program read the given arguments, e.g. "/" followed by
        ' a JobID, as if it had been started with them.
        GetType(Microsoft.VisualBasic.ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(LansaRix.My.MyProject.Application, New ReadOnlyCollection(Of String)(CommandLine), Nothing)
        ' Every start here is treated as interactive.
        MainModule.IsRunningTask = False
        LoadData()
        CheckData()
        ' A licence made by an earlier test is kept. A new one is built only when none exists,
        ' which the licence test forces by clearing it first.
        If MainModule.Applicense Is Nothing Then MainModule.Applicense = New ProgramLicense
    End Sub

    Private Shared Function AddJobWithOrders(ByVal JobName As String) As DataDataSet.JobsRow
        Dim Job As DataDataSet.JobsRow = AppDataSet.Jobs.NewJobsRow
        Job.JobName = JobName
        Job.SagePassword = "sage-secret"
        AppDataSet.Jobs.AddJobsRow(Job)
        ' One unsaved, two failed and three saved orders.
        For Each State As Integer() In {New Integer() {0, 0, 1}, New Integer() {0, 1, 2}, New Integer() {1, 0, 3}}
            For N As Integer = 1 To State(2)
                Dim Order As DataDataSet.OrdersRow = AppDataSet.Orders.NewOrdersRow
                Order.JobID = Job.JobID
                Order.OrderID = State(0) & "-" & State(1) & "-" & N
                Order.CustomerID = "C1"
                Order.SavedToSage = State(0) = 1
                Order.SaveToSageInvalid = State(1) = 1
                AppDataSet.Orders.AddOrdersRow(Order)
            Next
        Next
        Return Job
    End Function

    <Fact>
    Public Sub DataSavedBySaveDataComesBackThroughLoadData()
        UseNewDataFile()
        AddJobWithOrders("Web shop")
        SaveData(False)
        ' The file holds the password encrypted, and memory keeps it plain.
        Assert.DoesNotContain("sage-secret", File.ReadAllText(LansaRix.My.MySettings.Default.DataFilePath))
        Assert.Equal("sage-secret", AppDataSet.Jobs(0).SagePassword)

        ' A new data set makes LoadData read everything back from the file instead of keeping the
        ' old rows.
        MainModule.AppDataSet = New DataDataSet
        LoadData()
        Assert.Equal("Web shop", AppDataSet.Jobs(0).JobName)
        Assert.Equal("sage-secret", AppDataSet.Jobs(0).SagePassword)
        Assert.Equal(6, AppDataSet.Jobs(0).GetOrdersRows().Length)
        ' Right after loading, the data set must report no pending changes.
        Assert.False(AppDataSet.HasChanges)
    End Sub

    <Fact>
    Public Sub TheLicenceOnAFirstRunIsATrial()
        ' Clearing the stored licence data and the licence in memory makes StartProgram build a
        ' licence as on a first run.
        QuameVo.NorvatorLicenseProvider.ClearLicenceData("OrderImporter")
        MainModule.Applicense = Nothing
        UseNewDataFile()
        StartProgram()
        Assert.True(Applicense.License.IsTrial)
    End Sub

    <Fact>
    Public Sub TheMainWindowShowsASavedJobWithItsOrderCounts()
        UseNewDataFile()
        Dim Job As DataDataSet.JobsRow = AddJobWithOrders("Web shop")
        SaveData(False)
        MainModule.AppDataSet = New DataDataSet
        StartProgram()

        Using Main As New Form1
            Main.Show()
            Dim JobNode = Main.TreeView1.Nodes(0)
            Assert.Equal("Web shop", JobNode.Text)
            ' Child nodes are keyed by state name plus JobID, and their text carries the counts
            ' made by AddJobWithOrders: 1, 2 and 3.
            Assert.Equal("Unsaved (1)", JobNode.Nodes("Unsaved" & Job.JobID).Text)
            Assert.Equal("Failed (2)", JobNode.Nodes("Failed" & Job.JobID).Text)
            Assert.Equal("Saved (3)", JobNode.Nodes("Saved" & Job.JobID).Text)
            ' The window title must show that the licence is an evaluation.
            Assert.Contains("Evaluation", Main.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AScheduledRunSavesTheErrorItLoggedBeforeItQuits()
        UseNewDataFile()
        Dim Job As DataDataSet.JobsRow = AddJobWithOrders("Web shop")
        Job.ImportSource = "FLATFILE"
        ' The files folder is a new GUID path that is never created, so the scheduled import must
        ' fail with "Cannot import".
        Job.FilesDirectory = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        SaveData(False)
        MainModule.AppDataSet = New DataDataSet
        StartProgram("/" & Job.JobID)

        ' LansaRix.exe /<JobID>: the window loads, retrieves, and quits once the message loop runs.
        Using Main As New Form1
            Main.Show()
            ' DoEvents runs the message loop once, which is when the scheduled start retrieves and
            ' then closes the form.
            System.Windows.Forms.Application.DoEvents()
            Assert.True(Main.IsDisposed)
        End Using
        ' Reloading from the file shows that the event was saved and not only held in memory. It
        ' must also be the only event.
        MainModule.AppDataSet = New DataDataSet
        LoadData()
        Assert.Equal({"Cannot import"}, AppDataSet.Events.Select(Function(Row) Row.Title).ToArray())
    End Sub

End Class
