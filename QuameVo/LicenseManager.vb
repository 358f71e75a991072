''' <summary>
''' Settings the licence calls to the server share
''' </summary>
Public Class LicenseManager

    ''' <summary>
    ''' The proxy handed to the REST client, when one is set
    ''' </summary>
    Public Shared Property ProxyServer As System.Net.IWebProxy

End Class
