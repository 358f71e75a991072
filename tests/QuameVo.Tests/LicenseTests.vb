Imports QuameVo
Imports Xunit

''' <summary>
''' The licensed class as the program's start validates it: the provider reads ApplicationName from the instance.
''' Each start runs in its own application domain, as a new run of the program would.
''' </summary>
<System.ComponentModel.LicenseProvider(GetType(NorvatorLicenseProvider))>
Public Class ProgramRun
    Inherits MarshalByRefObject

    Public Const Name As String = "QuameVoTests"

    Public ReadOnly Property ApplicationName As String
        Get
            Return Name
        End Get
    End Property

    Private ReadOnly Property License As NorvatorLicense
        Get
            Return CType(System.ComponentModel.LicenseManager.Validate(GetType(ProgramRun), Me), NorvatorLicense)
        End Get
    End Property

    ''' <returns>MachineHash, IsTrial and DaysRemaining of the licence this run reads</returns>
    Public Function Start() As Object()
        Dim lic As NorvatorLicense = License
        Return New Object() {lic.MachineHash, lic.IsTrial, lic.DaysRemaining}
    End Function

    Public Function Deactivate(ByVal RestUrl As String, ByRef ResultText As String) As Boolean
        ' Mono reads application settings from the entry program's .config only (here the test host's),
        ' so this run points QuameVo's RestUrl at the test's server in memory.
        Dim settings As Object = GetType(NorvatorLicense).Assembly.GetType("QuameVo.My.MySettings").GetProperty("Default").GetValue(Nothing)
        CType(settings, System.Configuration.ApplicationSettingsBase)("RestUrl") = RestUrl
        Return License.Deactivate(ResultText)
    End Function

    Public Shared Function NewRun() As ProgramRun
        Dim setup As New AppDomainSetup With {
            .ApplicationBase = AppDomain.CurrentDomain.BaseDirectory,
            .ConfigurationFile = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile}
        Dim domain As AppDomain = AppDomain.CreateDomain("ProgramRun" & Guid.NewGuid.ToString, Nothing, setup)
        Return CType(domain.CreateInstanceAndUnwrap(GetType(ProgramRun).Assembly.FullName, GetType(ProgramRun).FullName), ProgramRun)
    End Function

    ''' <summary>
    ''' The provider shows its errors in a message box, which would wait for ever here: a run that has not ended in a minute fails.
    ''' </summary>
    Public Shared Function Ended(Of T)(ByVal run As Func(Of T)) As T
        Dim task As Task(Of T) = Threading.Tasks.Task.Run(run)
        Assert.True(task.Wait(TimeSpan.FromMinutes(1)), "The licence run did not end: an error message box is open.")
        Return task.Result
    End Function

    Public Shared ReadOnly Property LicenceFile As String
        Get
            Return IO.Path.Combine(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "norvator" & "\" & Name), Name & ".wlf")
        End Get
    End Property
End Class

Public Class LicenseTests
    Implements IDisposable

    Public Sub New()
        NorvatorLicenseProvider.ClearLicenceData(ProgramRun.Name)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        NorvatorLicenseProvider.ClearLicenceData(ProgramRun.Name)
    End Sub

    <Fact>
    Public Sub FirstRunSavesATrialThatTheSecondRunReadsBack()
        Dim first As Object() = ProgramRun.Ended(Function() ProgramRun.NewRun.Start)
        Assert.True(IO.File.Exists(ProgramRun.LicenceFile))
        Dim saved As New Date(2020, 1, 1)
        IO.File.SetLastWriteTime(ProgramRun.LicenceFile, saved)
        Dim second As Object() = ProgramRun.Ended(Function() ProgramRun.NewRun.Start)
        ' the second run read the file and wrote no new trial
        Assert.Equal(saved, IO.File.GetLastWriteTime(ProgramRun.LicenceFile))

        Assert.Equal(HardWareQuery.Value, second(0))
        Assert.Equal(first(0), second(0))
        Assert.True(CBool(second(1)))
        Assert.Equal(first(2), second(2))
    End Sub

    <Fact>
    Public Sub DeactivateIsRefusedWithItsReasonAndKeepsTheLicenceFile()
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        Using server As New VendorServer.Server(port)
            server.Start()
            Dim reason As String = Nothing
            Assert.False(ProgramRun.Ended(Function() ProgramRun.NewRun.Deactivate("http://127.0.0.1:" & port & "/api", reason)))
            Assert.StartsWith("Deactivation refused", reason)
        End Using
        Assert.True(IO.File.Exists(ProgramRun.LicenceFile))
    End Sub
End Class
