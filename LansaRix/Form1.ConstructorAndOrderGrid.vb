' Sets up the main form and drives the orders grid. Each top-level grid row gets a sort date, a
' display name, a subtotal summed from the active job's order items, and an error tooltip.
' Double-clicking a row or pressing its Edit button opens the order, and other cell buttons show
' the row's last error. The delete routine removes unsaved orders, open purchase orders and/or
' orders flagged SavedToSage, as chosen in a dialog. It then prunes customers, saves and refreshes
' counts.
Imports DataStreams
Imports SageSDOObjects
Imports System.IO
Imports System.Security.Permissions
Imports MiviRio
Imports QueryADataset
Imports LansaRix.DataDataSet

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private IdleTimoutTarget As Date = Date.Now()
    Private CarriageNominalCode As String = ""
    Private BankAmount As Double = 0
    Private DecimalPlaces As Integer = 2
    Private QuantityPlaces As Integer = 2
    Private AllowNegativeStock As Boolean = False

    'Required by the Windows Form Designer

    Public Sub New()
        ' The style set is loaded before InitializeComponent so that the controls created there
        ' are styled from the start.
        Infragistics.Win.AppStyling.StyleManager.Load(New MemoryStream(My.Resources.StyleSet))
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub EmptyOrdersDB()
        Dim Response As New DataDelete
        Response.ShowDialog(Me)
        If Response.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Nothing is deleted unless at least one box is ticked, and a single confirmation
            ' covers all the chosen kinds.
            If (Response.ChkCustOrd.Checked Or Response.ChkOpenPOPs.Checked Or Response.ChkReportHistory.Checked) Then
                If MsgBox("You will not be able to undo this, are you sure you want to delete this data?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirm Data Delete") = MsgBoxResult.Yes Then
                    Cursor = Cursors.WaitCursor
                    If Response.ChkCustOrd.Checked Then
                        ' Rows are copied into a list before deleting, because deleting a newly
                        ' added row removes it from the table mid-enumeration. Already deleted
                        ' rows are filtered out, since their fields can no longer be read.
                        Dim RowsToDelete As List(Of OrdersRow) = (From Rows As OrdersRow In AppDataSet.Orders Where Rows.RowState <> DataRowState.Deleted AndAlso Rows.SavedToSage = False).ToList
                        For Each Rows In RowsToDelete
                            Rows.Delete()
                        Next
                    End If

                    If Response.ChkOpenPOPs.Checked Then
                        ' Clear removes these rows outright rather than marking them Deleted,
                        ' unlike the order deletions.
                        AppDataSet.OpenPurchaseOrders.Rows.Clear()
                    End If

                    If Response.ChkReportHistory.Checked Then
                        ' This is the history counterpart of the unsaved-orders branch: only
                        ' orders already flagged SavedToSage are removed.
                        Dim RowsToDelete As List(Of OrdersRow) = (From Rows As OrdersRow In AppDataSet.Orders Where Rows.RowState <> DataRowState.Deleted AndAlso Rows.SavedToSage = True).ToList
                        For Each Rows In RowsToDelete
                            Rows.Delete()
                        Next

                    End If
                    ' Customers are pruned only after the order rows are gone, so that customers
                    ' emptied by this delete are caught too.
                    ClearCustomersWithNoOrders(AppDataSet.Customers)
                    SharedCode.SaveData(False)
                    UpdateCounts()
                    Cursor = Cursors.Default

                End If
            End If
        End If
        ' The dialog is closed and disposed whatever the user chose.
        Response.Close()
        Response.Dispose()
    End Sub

    Private Sub UltraGrid1_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles UltraGrid1.InitializeRow
        ' Only band 0 rows get the computed cells; child band rows are left untouched.
        If e.Row.Band.Index = 0 Then
            ' Concatenating with "" turns a null or DBNull value into an empty string, so blank
            ' dates are skipped instead of failing the conversion.
            If "" & e.Row.Cells("OrderDate").Value <> "" Then
                e.Row.Cells("SortDate").Value = CType(e.Row.Cells("OrderDate").Value, Date)
            End If
            ' The company name is shown when present; otherwise the contact name is used.
            If "" & e.Row.Cells("CompanyName").Value <> "" Then
                e.Row.Cells("Name").Value = e.Row.Cells("CompanyName").Value
            Else
                e.Row.Cells("Name").Value = e.Row.Cells("ContactName").Value
            End If

            Dim SubTotal As Double = 0
            ' Quotes in OrderID are doubled for the Select filter, so O'Neil becomes 'O''Neil'.
            ' Example: items priced 2.5 ×4 and 10 ×1 give a subtotal of 20.
            For Each Row As DataRow In AppDataSet.OrderItems.Select("JobID=" & ActiveJob.JobID & " AND OrderID='" & ("" & e.Row.Cells("OrderID").Value).Replace("'", "''") & "'")
                If IsNumeric(Row.Item("Price")) Then
                    SubTotal += CType(Row.Item("Price"), Double) * CType(Row.Item("Quantity"), Double)
                End If
            Next
            e.Row.Cells("SubTotal").Value = SubTotal
            ' The check limits the tooltip to rows whose layout belongs to UltraGrid1 itself.
            If e.Row.Band.Layout.Grid Is UltraGrid1 Then
                e.Row.ToolTipText = "" & e.Row.Cells("LastError").Value
            End If
        End If
    End Sub

    Private Sub UltraGrid1_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles UltraGrid1.DoubleClickRow
        EditOrder(e.Row.Cells("OrderID").Value)
    End Sub

    Private Sub UltraGrid1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles UltraGrid1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim Grid As Infragistics.Win.UltraWinGrid.UltraGrid = CType(sender, Infragistics.Win.UltraWinGrid.UltraGrid)
            ' The click point is hit-tested and walked up to its row. This yields Nothing over
            ' headers or empty space.
            Dim Row As Infragistics.Win.UltraWinGrid.UltraGridRow = CType(Grid.DisplayLayout.UIElement.ElementFromPoint(New System.Drawing.Point(e.X, e.Y)).GetContext(GetType(Infragistics.Win.UltraWinGrid.UltraGridRow)), Infragistics.Win.UltraWinGrid.UltraGridRow)

            If Not Row Is Nothing Then
                ' The previous selection is cleared so that a right-click leaves exactly the
                ' clicked row selected.
                Grid.Selected.Rows.Clear()
                Row.Selected = True
            End If
        End If
    End Sub

    Private Sub UltraGrid1_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles UltraGrid1.ClickCellButton
        Select Case e.Cell.Column.Key
            Case "Edit"
                EditOrder(e.Cell.Row.Cells("OrderID").Value)
            ' Any button column other than Edit shows the row's LastError text in a modal viewer.
            Case Else
                Dim Response As New ErrorViewer
                Response.TextBox1.Text = e.Cell.Row.Cells("LastError").Value
                Response.ShowDialog(Me)
                Response.Close()
                Response.Dispose()
        End Select
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        ' Cancel the current progress loop
        Progress.Cancel = True
    End Sub

End Class
