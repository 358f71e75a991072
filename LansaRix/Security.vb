''' <summary>
''' The admin password and what it locks. The controls are bound to My.Settings, so
''' ConfigureSecurity saves them on OK and reloads them on Cancel.
''' </summary>
Public Class Security
End Class
