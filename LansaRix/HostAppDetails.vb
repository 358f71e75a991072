''' <summary>
''' What an update check sends: the running build, the live update key and the proxy to go
''' through. Form1.CheckForUpdates fills it from the settings; the proxy fields stay empty when
''' no proxy is used.
''' </summary>
Public Class HostAppDetails
    Public BuildNumber As String = ""
    Public LiveUpdateKey As String = ""
    Public ProxyAddress As String = ""
    Public ProxyPort As Integer
    Public ProxyUsername As String = ""
    Public ProxyPassword As String = ""
    Public ProxyDomain As String = ""
End Class
