' Wraps a Chilkat HTTP client and one request built from a URL. The constructor sets the verb, the
' proxy from application settings, in-memory cookies and a browser-like user agent, then
' GetResponse sends the request synchronously; Dispose releases the client.
Namespace Norvator
Public Class HttpComponent

    Public Http As New Chilkat.Http
    Public Request As New Chilkat.HttpRequest
    Public UrlInfo As System.Uri

    Public Sub New(ByVal Url As String, ByVal Method As Method, ByVal EnableEvents As Boolean, ByVal UserName As String, ByVal Password As String)
        ' Runs the shared setup first, then adds credentials.
        Me.New(Url, Method, EnableEvents)
        Http.Login = UserName
        Http.Password = Password
        'Wininet does not support this option
        Http.NtlmAuth = False
    End Sub

    Public Sub New(ByVal Url As String, ByVal Method As Method, ByVal EnableEvents As Boolean)

        Http.UnlockComponent("CHILKAT_HTTP_UNLOCK_CODE")

        Http.EnableEvents = EnableEvents

        Request.SetFromUrl(Url)

        UrlInfo = New Uri(Url)

        ' Any Method value not listed leaves the request's default verb.
        Select Case Method
            Case Norvator.Method.Get
                Request.UseGet()
            Case Norvator.Method.Post
                Request.UsePost()
            Case Norvator.Method.Head
                Request.UseHead()
            Case Norvator.Method.MultiPart
                Request.UsePostMultipartForm()
            Case Norvator.Method.Put
                Request.UsePut()
            Case Norvator.Method.Upload
                Request.UseUpload()
        End Select

        ' IE proxy settings win; explicit proxy settings apply only when that flag is off, and
        ' proxy credentials only when a user name is set.
        If My.Settings.UseIEProxySettings Then
            Http.UseIEProxy = True
        ElseIf My.Settings.UseProxy Then
            Http.ProxyDomain = My.Settings.ProxyDomain
            ' CInt throws if the stored port is not numeric.
            Http.ProxyPort = CInt(My.Settings.ProxyPort)
            If My.Settings.ProxyUserName <> "" Then
                Http.ProxyLogin = My.Settings.ProxyUserName
                Http.ProxyPassword = My.Settings.ProxyPassword
            End If
        End If

        Http.CookieDir = "memory"
        Http.SendCookies = True
        Http.SaveCookies = True

        'Mimic Browsers
        Http.ReadTimeout = 120
        Http.UserAgent = "Mozilla/4.0 (compatible; MSIE 7.0; Windows NT 5.1; .NET CLR 2.0.50727; InfoPath.2; .NET CLR 3.0.04506.648; .NET CLR 3.5.21022; .NET CLR 3.0.4506.2152; .NET CLR 3.5.30729)"

    End Sub

    Public Function GetResponse() As Chilkat.HttpResponse

        GetResponse = Http.SynchronousRequest(UrlInfo.Host, UrlInfo.Port, (UrlInfo.Scheme.ToLower = "https"), Request)

    End Function

    Public Sub Dispose()
        Http.Dispose()
    End Sub

End Class
End Namespace
