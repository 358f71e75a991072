''' <summary>
''' Hides the main form while this progress window is open and brings it back to the front on close;
''' Cancel sets the shared CancelCurrentTask flag and returns a Cancel dialog result.
''' </summary>
Public Class ProgressForm

    Private Sub ProgressForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MyMainForm.Visible = True
        MyMainForm.BringToFront()
    End Sub

    Private Sub ProgressForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clear any cancel left over from an earlier run so the new task starts uncancelled.
        CancelCurrentTask = False
        MyMainForm.Visible = False
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        BtnCancel.Enabled = False
        System.Windows.Forms.Application.DoEvents()
        CancelCurrentTask = True
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub
    Dim Count As Integer = 0
    Private Sub ProgressBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.ValueChanged
        Count = Count + 1
        ' Pump pending window messages only on every tenth value change (the 10th, 20th, 30th…),
        ' which keeps the form responsive, including the Cancel button.
        If Count >= 10 Then
            Count = 0
            Application.DoEvents()
        End If
    End Sub
End Class
