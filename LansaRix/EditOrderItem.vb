''' <summary>
''' Edits one OrderItems row, every column of it, in PropertyGrid1. OK keeps the changes and
''' Cancel throws them away.
''' </summary>
Public Class EditOrderItem

    Private Item As DataRowView

    Public Sub New(ByVal OrderID As String, ByVal JobID As String, ByVal ItemID As Integer)
        InitializeComponent()
        Dim ItemView As New DataView(AppDataSet.OrderItems, "ID=" & ItemID & " AND JobID=" & JobID & " AND OrderID='" & OrderID.Replace("'", "''") & "'", "", DataViewRowState.CurrentRows)
        Item = ItemView(0)
        Me.Text = "Editing Order Item: " & Item("ProductCode").ToString
    End Sub

    Private Sub EditOrderItem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Item.BeginEdit()
        PropertyGrid1.SelectedObject = Item
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Item.EndEdit()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub EditOrderItem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Cancel or a plain close: nothing was ended, so the edit is undone.
        If Item.IsEdit Then Item.CancelEdit()
    End Sub

End Class
