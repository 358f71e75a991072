''' <summary>
''' Tips for the CSV/Excel mapping tab, shown beside JobWizardAdvanced until the box is ticked.
''' </summary>
Public Class CsvMapperTips

    Private Sub CsvMapperTips_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If CheckBox1.Checked Then
            My.Settings.SuppressCsvMapperTips = True
            My.Settings.Save()
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
