''' <summary>
''' The program's settings: the proxy, the simple schedule, the live update key and the welcome
''' screen. The controls are bound to My.Settings, so ShowPreferences saves them on OK and
''' reloads them on Cancel.
''' </summary>
Public Class Preferences

    ''' <summary>
    ''' The simple schedule takes effect at once: the main window's timer is set from it again.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        MyMainForm.SetTimer()
    End Sub

End Class
