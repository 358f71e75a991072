''' <summary>
''' Asks an update server whether a newer build exists and shows the answer in Label1.
''' CheckInBackground puts up a waiting message and starts BackgroundWorker1. DoWork sends the build
''' number and key, going through the proxy in Details when one is set. The completed handler then
''' compares the returned build with the running one on the form's thread.
''' </summary>
Public Class CheckForUpdates

    Private Details As HostAppDetails

    Public Sub New(ByVal Details As HostAppDetails)
        InitializeComponent()
        Me.Details = Details
    End Sub

    ''' <summary>
    ''' Starts the check in the background; the label shows the update server's answer once it
    ''' comes.
    ''' </summary>
    Public Sub CheckInBackground()
        Label1.Text = "Checking for updates, please wait..."
        ' Calling this again before the check finishes makes RunWorkerAsync throw, because the
        ' worker is still busy.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Using Client As New Net.WebClient
            If Details.ProxyAddress <> "" Then
                Client.Proxy = New Net.WebProxy(Details.ProxyAddress, Details.ProxyPort)
                If Details.ProxyUsername <> "" Then Client.Proxy.Credentials = New Net.NetworkCredential(Details.ProxyUsername, Details.ProxyPassword, Details.ProxyDomain)
            End If
            Client.QueryString.Add("BuildNumber", Details.BuildNumber)
            Client.QueryString.Add("LiveUpdateKey", Details.LiveUpdateKey)
            ' The server answers with the newest build number as plain text.
            e.Result = Client.DownloadString(My.Settings.LiveUpdateURL).Trim
        End Using
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Version compares part by part as numbers, so a reply of 2.10 counts as newer than a
        ' running build of 2.9.
        If e.Error IsNot Nothing Then
            Label1.Text = "The update server could not be reached: " & e.Error.Message
        ElseIf New Version(CStr(e.Result)) > New Version(Details.BuildNumber) Then
            Label1.Text = "A newer build, " & CStr(e.Result) & ", is available. You are running build " & Details.BuildNumber & "."
        Else
            Label1.Text = "You are running the newest build, " & Details.BuildNumber & "."
        End If
    End Sub

End Class
