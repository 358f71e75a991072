''' <summary>
''' The error log: the rows that ErrorHandlers.LogEvent adds to AppDataSet.Events, newest first.
''' </summary>
Public Class EventViewer

    Private Sub EventViewer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = New DataView(AppDataSet.Events, "", "DateAndTime DESC", DataViewRowState.CurrentRows)
    End Sub

End Class
