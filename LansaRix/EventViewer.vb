''' <summary>
''' The error log: the rows that ErrorHandlers.LogEvent adds to AppDataSet.Events, newest first.
''' </summary>
Public Class EventViewer

    Private Sub EventViewer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = New DataView(AppDataSet.Events, "", "DateAndTime DESC", DataViewRowState.CurrentRows)
    End Sub

    ''' <summary>
    ''' The columns fit their text once the rows are shown: Mono leaves them at their least width
    ''' when the rows are bound before the grid is shown.
    ''' </summary>
    Private Sub EventViewer_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        DataGridView1.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

End Class
