''' <summary>
''' Shows a remote server's error page: ErrorHandlers.RaiseHtmlError sets the title and the
''' page's HTML.
''' </summary>
Public Class HtmlErrorReport
End Class
