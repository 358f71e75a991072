Namespace My

    ' The following events are available for MyApplication:
    '
    ' Startup: Raised when the application starts, before the startup form is created.
    ' Shutdown: Raised after all application forms are closed.
    Partial Friend Class MyApplication

        ''' <summary>
        ''' False for a developer licence: Form1_Load clears it, and nothing is then written to Sage.
        ''' </summary>
        Public Property CanConnectToSage As Boolean = True

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            LoadData()
            CheckData()

            Applicense = New ProgramLicense

            If Not Applicense.License.IsTrial Then
                ' The subscription service's answer is kept for TimerUpdateCheck_Tick; when the
                ' service cannot be reached ServerExpires stays "" and no expiry check is made.
                Try
                    Dim Service As New SubscriptionService.SubscriptionService
                    ServerExpires = Service.GetExpiryDate(Applicense.License.SerialNumber)
                Catch ex As Exception
                    ServerExpires = ""
                    LogWarningInEventLog("Subscription Service", ex.Message, ex.StackTrace)
                End Try
            End If

            If Not My.Settings.SuppressWelcome AndAlso My.Application.CommandLineArgs.Count = 0 Then
                Dim f As New Welcome
                f.ShowDialog()
                f.Dispose()
            End If
        End Sub

    End Class

End Namespace
