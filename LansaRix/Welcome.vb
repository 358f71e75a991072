' Shows Read Me.rtf from the application startup folder. Pressing OK saves user settings and then
' closes the window.
Imports System.Windows.Forms

Public Class Welcome

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        My.Settings.Save()

        Me.Close()
    End Sub

    Private Sub Welcome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RichTextBox1.LoadFile(Application.StartupPath & "\Read Me.rtf", RichTextBoxStreamType.RichText)
    End Sub
End Class
