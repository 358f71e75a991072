''' <summary>
''' The licence server's answer, as JSON
''' </summary>
Public Class Subscription

    Public Property Success As Boolean

    Public Property ResultText As String

End Class
