Public Class CheckLogin

    ''' <summary>
    ''' The password the typed text must match.
    ''' </summary>
    Private Password As String

    ''' <summary>
    ''' Asks for the admin password set in the Security dialog.
    ''' </summary>
    Public Sub New()
        Me.New(My.Settings.AdminPassword)
    End Sub

    ''' <summary>
    ''' Asks for the given password instead, as ClearPassword does with the master password.
    ''' </summary>
    Public Sub New(ByVal Password As String)
        InitializeComponent()
        Me.Password = Password
    End Sub

    ''' <summary>
    ''' A wrong password closes the dialog with Cancel, so the caller refuses access.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If TxtPassword.Text = Password Then
            Me.DialogResult = DialogResult.OK
        Else
            Me.DialogResult = DialogResult.Cancel
        End If
    End Sub

End Class
