''' <summary>
''' Shows a list of errors, such as a failed validation or an order's last error, in a read-only
''' box; the caller sets the text and the titles.
''' </summary>
Public Class ErrorViewer

End Class
