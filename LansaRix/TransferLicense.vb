''' <summary>
''' Deactivates this machine's licence so it can be moved to another one. The dialog returns OK
''' only when the licence server accepted the deactivation; the program then exits.
''' </summary>
Public Class TransferLicense

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim ResultText As String = ""
        Cursor = Cursors.WaitCursor
        Dim Deactivated As Boolean = Applicense.License.Deactivate(ResultText)
        Cursor = Cursors.Default
        LabelResult.Text = ResultText
        If Deactivated Then
            MsgBox(ResultText, MsgBoxStyle.Information, Me.Text)
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

End Class
