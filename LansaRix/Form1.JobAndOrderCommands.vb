' Commands on the main form for jobs, which are the root nodes of TreeView1, and for the orders
' and customers selected in UltraGrid1, plus import and export of a job's data. Each command finds
' its job by climbing from the selected node to the root node, whose Tag holds the JobID;
' GetActiveJob turns that into a JobsRow. The commands change rows of the shared AppDataSet in
' memory and then call SaveData(False) to persist them. Editors open as modal dialogs; the changes
' are kept on OK or rolled back with RejectChanges, and then the dialog is closed and disposed.
' Most commands are blocked by a lock setting unless IsLoggedIn returns True.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the selected job and everything keyed by its JobID in eight tables. It then deletes
    ''' the job row, saves, removes the job's archive files and removes its tree node. Passing
    ''' Confirm = False lets callers delete without asking.
    ''' </summary>
    Public Sub DeleteJob(Optional Confirm As Boolean = True)
        If (My.Settings.LockJobEditor = False OrElse IsLoggedIn()) Then
            If (TreeView1.SelectedNodes.Count <> 0) Then
                Dim theNode As Infragistics.Win.UltraWinTree.UltraTreeNode = TreeView1.SelectedNodes(0)
                ' A selected order-level node is walked up to its root, so the job that owns it is
                ' the one deleted.
                While theNode.Level > 0
                    theNode = theNode.Parent
                End While
                Dim JID As String = theNode.Tag.ToString
                ' Checks that a current Jobs row exists for the Tag; if none matches, the whole
                ' call does nothing.
                Dim theView As New DataView(AppDataSet.Jobs, ("JobID=" & JID), "", DataViewRowState.CurrentRows)
                If (theView.Count > 0) Then
                    ' Only Yes goes ahead. Passing Confirm = False skips the dialog.
                    If (Confirm = False) OrElse (MsgBox(("Deleting this job will also erase its associated current orders and order history content, Do you still wish to delete job: " & Chr(34) & theNode.Text & Chr(34)), (MsgBoxStyle.Question Or MsgBoxStyle.YesNoCancel), "Confirm Delete") = MsgBoxResult.Yes) Then
                        Dim theRows() As DataRow
                        theRows = AppDataSet.Orders.Select(("JobID=" & JID))
                        ' Select returns a snapshot array, so deleting rows does not shift the
                        ' indexes being walked. The reverse loop matches the DataView loops in
                        ' this file, where deleting does shrink the view.
                        For currOrd As Integer = (theRows.Length - 1) To 0 Step -1
                            theRows(currOrd).Delete()
                        Next
                        theRows = AppDataSet.OrderItems.Select(("JobID=" & JID))
                        For currOrd As Integer = (theRows.Length - 1) To 0 Step -1
                            theRows(currOrd).Delete()
                        Next
                        theRows = AppDataSet.Customers.Select(("JobID=" & JID))
                        For currOrd As Integer = (theRows.Length - 1) To 0 Step -1
                            theRows(currOrd).Delete()
                        Next
                        theRows = AppDataSet.FieldMappings.Select(("JobID=" & JID))
                        For currOrd As Integer = (theRows.Length - 1) To 0 Step -1
                            theRows(currOrd).Delete()
                        Next
                        theRows = AppDataSet.CustomFields.Select(("JobID=" & JID))
                        For currOrd As Integer = (theRows.Length - 1) To 0 Step -1
                            theRows(currOrd).Delete()
                        Next
                        theRows = AppDataSet.CustomFieldData.Select(("JobID=" & JID))
                        For currOrd As Integer = (theRows.Length - 1) To 0 Step -1
                            theRows(currOrd).Delete()
                        Next
                        theRows = AppDataSet.CustomerMatchFields.Select(("JobID=" & JID))
                        For currOrd As Integer = (theRows.Length - 1) To 0 Step -1
                            theRows(currOrd).Delete()
                        Next
                        theRows = AppDataSet.OpenPurchaseOrders.Select(("JobID=" & JID))
                        For currPO As Integer = (theRows.Length - 1) To 0 Step -1
                            theRows(currPO).Delete()
                        Next
                        ' The job row itself is deleted only after every table holding its JobID
                        ' has been cleared.
                        theView(0).Row.Delete()
                        ' All of the deletes above exist only in memory until this save writes
                        ' them out.
                        If AppDataSet.HasChanges Then
                            SaveData(False)
                        End If
                        ' The archive on disk is cleared separately from the dataset. CInt throws
                        ' if the Tag is not numeric.
                        ClearHistory(CInt(JID))
                        theNode.Remove()
                        ' Selecting the first remaining root lets TreeSelectionsChanged refresh
                        ' against a real job; with an empty tree nothing is selected.
                        If TreeView1.Nodes.Count > 0 Then TreeView1.Nodes(0).Selected = True
                        TreeSelectionsChanged()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The empty-selection check runs before the lock check. The wizard edits AppDataSet in place
    ''' for this JobID, so OK keeps whatever it changed and any other result reverts seven tables.
    ''' </summary>
    Public Sub EditJob()
        If (TreeView1.SelectedNodes.Count = 0) Then Exit Sub
        If (My.Settings.LockJobEditor AndAlso IsLoggedIn() = False) Then Exit Sub
        Dim theNode As Infragistics.Win.UltraWinTree.UltraTreeNode = TreeView1.SelectedNodes(0)
        While theNode.Level > 0
            theNode = theNode.Parent
        End While
        ' The view is kept so that, after OK, the node text can be reloaded from the possibly
        ' renamed JobName.
        Dim theView As New DataView(AppDataSet.Jobs, ("JobID=" & theNode.Tag.ToString), "", DataViewRowState.CurrentRows)
        If (theView.Count > 0) Then
            Dim theWizard As New JobWizard(CInt(theNode.Tag))
            theWizard.ShowDialog(Me)
            If (theWizard.DialogResult = DialogResult.OK) Then
                If AppDataSet.HasChanges Then
                    SaveData(False)
                    ' The backup prompt is offered only when the wizard actually left changes to
                    ' save.
                    PromtForBackup()
                End If
                theNode.Text = theView(0)("JobName").ToString
                TreeSelectionsChanged()
            Else
                ' RejectChanges reverts every uncommitted change in each listed table, including
                ' changes made before the wizard opened, because nothing is saved first.
                AppDataSet.DefaultValues.RejectChanges()
                AppDataSet.FieldMappings.RejectChanges()
                AppDataSet.CustomFields.RejectChanges()
                AppDataSet.Jobs.RejectChanges()
                AppDataSet.CustomFieldData.RejectChanges()
                AppDataSet.CustomerMatchFields.RejectChanges()
                AppDataSet.CsvMapping.RejectChanges()
            End If
            theWizard.Close()
            theWizard.Dispose()
        End If
        ' Counts are refreshed on both OK and cancel, and also when no matching job row was found.
        UpdateCounts()
    End Sub

    ''' <summary>
    ''' Runs Backup only when the user answers Yes; any other answer leaves things as they are.
    ''' </summary>
    Public Sub PromtForBackup()
        If MsgBox("Your job setting have changed, would you like to run a backup?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Backup") = MsgBoxResult.Yes Then
            Backup()
        End If
    End Sub

    ''' <summary>
    ''' The Jobs row is added before the wizard opens so the wizard can load it by JobID. JobID is
    ''' read from the row after Add, so the table must have given it a value by then.
    ''' </summary>
    Public Sub NewJob()
        If (My.Settings.LockJobEditor = False OrElse IsLoggedIn()) Then
            Dim NewRow As DataRow = AppDataSet.Jobs.NewRow
            NewRow("JobName") = "New Job"
            AppDataSet.Jobs.Rows.Add(NewRow)
            Dim theWizard As New JobWizard(CInt(NewRow("JobID")))
            theWizard.ShowDialog(Me)
            If (theWizard.DialogResult = DialogResult.OK) Then
                If AppDataSet.HasChanges Then
                    SaveData(False)
                    ' The tree node is created only after a successful OK and save. The added row
                    ' is itself a pending change, so HasChanges is True on this path.
                    AddJobToTree(NewRow, True)
                    TreeSelectionsChanged()
                    PromtForBackup()
                End If
            Else
                AppDataSet.DefaultValues.RejectChanges()
                AppDataSet.FieldMappings.RejectChanges()
                ' Rejecting changes on Jobs removes the newly added row entirely, because an Added
                ' row has no original version to return to.
                AppDataSet.Jobs.RejectChanges()
                AppDataSet.CustomFields.RejectChanges()
                AppDataSet.CustomFieldData.RejectChanges()
                AppDataSet.CustomerMatchFields.RejectChanges()
                AppDataSet.CsvMapping.RejectChanges()
            End If
            theWizard.Close()
            theWizard.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Shift+D disables and Shift+E enables MainModule.ActiveJob, saving at once. Other keys, no
    ''' Shift, or no ActiveJob are ignored, and the tree selection is not consulted.
    ''' </summary>
    Private Sub TreeView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TreeView1.KeyUp
        If ActiveJob Is Nothing OrElse Not e.Shift Then Exit Sub
        Select Case e.KeyCode
            Case Windows.Forms.Keys.D
                MainModule.ActiveJob.Enabled = False
                SaveData(False)
                UpdateCounts()
            Case Windows.Forms.Keys.E
                MainModule.ActiveJob.Enabled = True
                SaveData(False)
                UpdateCounts()
        End Select
    End Sub

    Private Sub TreeView1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' A right-click selects the node under the pointer, so commands that read
            ' SelectedNodes act on the clicked node rather than the earlier selection.
            Dim selNode As Infragistics.Win.UltraWinTree.UltraTreeNode = TreeView1.GetNodeFromPoint(e.X, e.Y)
            If Not selNode Is Nothing Then selNode.Selected = True
        End If
    End Sub

    Private Sub ShowAbout()
        Dim NewForm As New AboutBox1()
        NewForm.ShowDialog(Me)
        NewForm.Close()
        NewForm.Dispose()
    End Sub

    ''' <summary>
    ''' Settings are saved before the dialog opens, so Reload on cancel returns them to their state
    ''' at opening and drops only the dialog's edits.
    ''' </summary>
    Private Sub ShowPreferences()
        If (My.Settings.LockPreferences = False OrElse IsLoggedIn()) Then
            My.Settings.Save()
            Dim NewForm As New Preferences()
            NewForm.ShowDialog(Me)
            If (NewForm.DialogResult = DialogResult.OK) Then
                My.Settings.Save()
            Else
                My.Settings.Reload()
            End If
            NewForm.Close()
            NewForm.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing when nothing is selected. A root node uses its own Tag; any other node uses
    ''' its parent's Tag, so a selection is expected to be a root or a direct child. Select(...)(0)
    ''' throws if no job row matches.
    ''' </summary>
    Public Function GetActiveJob() As DataDataSet.JobsRow
        If TreeView1.SelectedNodes.Count = 0 Then
            Return Nothing
        ElseIf TreeView1.SelectedNodes(0).Parent Is Nothing Then
            Return AppDataSet.Jobs.Select("JobID=" & TreeView1.SelectedNodes(0).Tag.ToString)(0)
        Else
            Return AppDataSet.Jobs.Select("JobID=" & TreeView1.SelectedNodes(0).Parent.Tag.ToString)(0)
        End If
    End Function

    ''' <summary>
    ''' Pending changes are saved before the dialog opens, so the cancel path's
    ''' AppDataSet.RejectChanges discards only what the dialog changed.
    ''' </summary>
    Public Sub EditOrder(ByVal OrderID As String)
        If (My.Settings.LockOrderEditor = False OrElse IsLoggedIn()) Then
            Dim JobRow As DataDataSet.JobsRow = GetActiveJob()
            If Not JobRow Is Nothing Then
                If (AppDataSet.HasChanges) Then SaveData(False)
                Dim TheForm As New EditOrder(OrderID, JobRow.JobID)
                TheForm.ShowDialog(Me)
                If (TheForm.DialogResult = Windows.Forms.DialogResult.OK) Then
                    If AppDataSet.HasChanges Then
                        ' After an OK edit that changed data, the order's invalid flag and
                        ' LastError are cleared before saving, so the edited order starts with no
                        ' recorded error.
                        TheForm.FullOrder.Order("SaveToSageInvalid") = False
                        TheForm.FullOrder.Order("LastError") = ""
                        SaveData(False)
                    End If
                    UpdateCounts()
                    ' Clears the first selected grid row after the edit.
                    If UltraGrid1.Selected.Rows.Count > 0 Then UltraGrid1.Selected.Rows(0).Selected = False
                Else
                    AppDataSet.RejectChanges()
                End If
                TheForm.Close()
                TheForm.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Renames the selected top-band customer within the current job, along with its orders and
    ''' custom field data. Prompt pre-fills the input box; after a rejected entry the method calls
    ''' itself with the typed text pre-filled.
    ''' </summary>
    Public Sub ChangeCustomerID(Optional ByVal Prompt As String = "")
        If (My.Settings.LockOrderEditor = False OrElse IsLoggedIn()) Then
            If UltraGrid1 Is Nothing Then Exit Sub
            If UltraGrid1.Selected.Rows.Count <> 1 Then Exit Sub
            If UltraGrid1.Selected.Rows(0).Band.Index <> 0 Then Exit Sub
            Dim curID As String = UltraGrid1.Selected.Rows(0).Cells("CustomerID").Value.ToString
            If Prompt = "" Then Prompt = curID
            Dim newID As String = InputBox("Enter New Customer/Supplier ID", "Change Customer/Supplier ID", Prompt)
            ' Cancel returns an empty string, so it exits here. Only the new value is trimmed, so
            ' with curID "ABC", typing " abc " exits as unchanged.
            If newID.Trim = "" OrElse newID.Trim.ToLower = curID.ToLower Then Exit Sub
            ' The length check uses the untrimmed text: a 31-character entry is rejected and
            ' offered again for editing.
            If newID.Length > 30 Then
                MsgBox("Customer/Supplier ID Cannot be more than 30 characters")
                ChangeCustomerID(newID)
                Exit Sub
            End If
            ' Pending changes are saved first, so the SaveData after the rename persists only the
            ' rename.
            SaveData(False)
            Dim JobID As String = ""
            ' The job comes from the parent of the selected tree node, so the selected node is
            ' expected to sit below a job node.
            JobID = TreeView1.SelectedNodes(0).Parent.Tag.ToString
            ' Single quotes are doubled for the filter literal: O'Neil becomes 'O''Neil'. A match
            ' means the new ID is already taken in this job.
            Dim theView As New DataView(AppDataSet.Customers, ("JobID=" & JobID & " AND CustomerID='" & newID.Replace("'", "''") & "'"), "", DataViewRowState.CurrentRows)
            If theView.Count = 0 Then
                theView = New DataView(AppDataSet.Customers, ("JobID=" & JobID & " AND CustomerID='" & curID.Replace("'", "''") & "'"), "", DataViewRowState.CurrentRows)
                ' Assumes a current customer row with the old ID exists; theView(0) throws if it
                ' does not.
                theView(0)("CustomerID") = newID
                'Update related information
                Dim orderView As New DataView(AppDataSet.Orders, ("JobID=" & JobID & " AND CustomerID='" & curID.Replace("'", "''") & "'"), "", DataViewRowState.CurrentRows)
                ' Changing CustomerID removes the row from a view filtered on the old ID. Walking
                ' from the end keeps the remaining indexes valid while the view shrinks.
                For i As Integer = (orderView.Count - 1) To 0 Step -1
                    orderView(i)("CustomerID") = newID
                Next
                Dim customFieldDataView As New DataView(AppDataSet.CustomFieldData, ("JobID=" & JobID & " AND CustomerID='" & curID.Replace("'", "''") & "'"), "", DataViewRowState.CurrentRows)
                For i As Integer = (customFieldDataView.Count - 1) To 0 Step -1
                    customFieldDataView(i)("CustomerID") = newID
                Next
                SaveData(False)
            Else
                MsgBox("That Customer/Supplier ID value is currently used by another Customer/Supplier")
                ChangeCustomerID(newID)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as ChangeCustomerID but for OrderID, renaming the order, its items and its custom
    ''' field data. The limit is 7 characters when the job uses its own order numbers, otherwise 30:
    ''' with own numbers, "ORD12345" (8 characters) is rejected.
    ''' </summary>
    Public Sub ChangeOrderID(Optional ByVal Prompt As String = "")
        If (My.Settings.LockOrderEditor = False OrElse IsLoggedIn()) Then
            If UltraGrid1 Is Nothing Then Exit Sub
            If UltraGrid1.Selected.Rows.Count <> 1 Then Exit Sub
            If UltraGrid1.Selected.Rows(0).Band.Index <> 0 Then Exit Sub
            Dim curID As String = UltraGrid1.Selected.Rows(0).Cells("OrderID").Value.ToString
            Dim JobID As String = ""
            JobID = TreeView1.SelectedNodes(0).Parent.Tag.ToString
            ' Select(...)(0) throws if the job row is missing.
            Dim theJob As DataDataSet.JobsRow = AppDataSet.Jobs.Select("JobID=" & JobID)(0)
            Dim MaxLength As Integer
            If theJob.UseMyOwnOrderNumbers Then
                MaxLength = 7
            Else
                MaxLength = 30
            End If
            If Prompt = "" Then Prompt = curID
            Dim newID As String = InputBox("Enter New Order ID", "Change Order ID", Prompt)
            If newID.Trim = "" OrElse newID.Trim.ToLower = curID.ToLower Then Exit Sub
            If newID.Length > MaxLength Then
                MsgBox("Order ID Cannot be more than " & MaxLength & " characters")
                ChangeOrderID(newID)
                Exit Sub
            End If
            SaveData(False)
            Dim theView As New DataView(AppDataSet.Orders, ("JobID=" & JobID & " AND OrderID='" & newID.Replace("'", "''") & "'"), "", DataViewRowState.CurrentRows)
            If theView.Count = 0 Then
                theView = New DataView(AppDataSet.Orders, ("JobID=" & JobID & " AND OrderID='" & curID.Replace("'", "''") & "'"), "", DataViewRowState.CurrentRows)
                theView(0)("OrderID") = newID
                'Update related information
                Dim itemView As New DataView(AppDataSet.OrderItems, ("JobID=" & JobID & " AND OrderID='" & curID.Replace("'", "''") & "'"), "", DataViewRowState.CurrentRows)
                ' As in ChangeCustomerID, the view shrinks as rows are renamed, so the loop walks
                ' backwards.
                For i As Integer = (itemView.Count - 1) To 0 Step -1
                    itemView(i)("OrderID") = newID
                Next
                Dim customFieldDataView As New DataView(AppDataSet.CustomFieldData, ("JobID=" & JobID & " AND OrderID='" & curID.Replace("'", "''") & "'"), "", DataViewRowState.CurrentRows)
                For i As Integer = (customFieldDataView.Count - 1) To 0 Step -1
                    customFieldDataView(i)("OrderID") = newID
                Next
                SaveData(False)
            Else
                MsgBox("That Order ID value is allready used by another order")
                ChangeOrderID(newID)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks the order's items deleted in memory only; the caller decides when to save.
    ''' </summary>
    Public Sub DeleteOrderItems(ByVal OrderID As String, ByVal JobID As String)
        Dim itemView As New DataView(AppDataSet.OrderItems, ("JobID=" & JobID & " AND OrderID='" & OrderID.Replace("'", "''") & "'"), "", DataViewRowState.CurrentRows)
        For i As Integer = (itemView.Count - 1) To 0 Step -1
            itemView(i).Row.Delete()
        Next
    End Sub

    ''' <summary>
    ''' Deletes the order rows and their custom field data for one order in one job, without saving.
    ''' </summary>
    Public Sub DeleteOrder(ByVal OrderID As String, ByVal JobID As String)
        Dim orderView As New DataView(AppDataSet.Orders, ("JobID=" & JobID & " AND OrderID='" & OrderID.Replace("'", "''") & "'"), "", DataViewRowState.CurrentRows)
        For i As Integer = (orderView.Count - 1) To 0 Step -1
            orderView(i).Row.Delete()
        Next
        'Update related information
        Dim customFieldDataView As New DataView(AppDataSet.CustomFieldData, ("JobID=" & JobID & " AND OrderID='" & OrderID.Replace("'", "''") & "'"), "", DataViewRowState.CurrentRows)
        For i As Integer = (customFieldDataView.Count - 1) To 0 Step -1
            customFieldDataView(i).Row.Delete()
        Next
    End Sub

    ''' <summary>
    ''' The customer is deleted only when no current order in the job still refers to it. Because
    ''' deleted rows drop out of CurrentRows, calling this after DeleteOrder removes a customer
    ''' whose last order was just deleted.
    ''' </summary>
    Public Sub DeleteCustomer(ByVal CustomerID As String, ByVal JobID As String)
        Dim orderView As New DataView(AppDataSet.Orders, ("JobID=" & JobID & " AND CustomerID='" & CustomerID.Replace("'", "''") & "'"), "", DataViewRowState.CurrentRows)
        If orderView.Count = 0 Then
            Dim customerView As New DataView(AppDataSet.Customers, ("JobID=" & JobID & " AND CustomerID='" & CustomerID.Replace("'", "''") & "'"), "", DataViewRowState.CurrentRows)
            For i As Integer = (customerView.Count - 1) To 0 Step -1
                customerView(i).Row.Delete()
            Next
            'Update related information
            Dim customFieldDataView As New DataView(AppDataSet.CustomFieldData, ("JobID=" & JobID & " AND CustomerID='" & CustomerID.Replace("'", "''") & "'"), "", DataViewRowState.CurrentRows)
            For i As Integer = (customFieldDataView.Count - 1) To 0 Step -1
                customFieldDataView(i).Row.Delete()
            Next
        End If
    End Sub

    Private Sub UltraGrid1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UltraGrid1.KeyUp
        Select Case e.KeyCode
            Case Keys.Delete
                ' The Delete key deletes the selected orders, showing the confirmation prompt.
                DeleteOrders(UltraGrid1)
        End Select
    End Sub

    ''' <summary>
    ''' Deletes each selected order with its items, its custom field data and, if no other order
    ''' uses it, its customer, then saves once for the whole batch.
    ''' </summary>
    Public Sub DeleteOrders(ByVal TheGrid As Infragistics.Win.UltraWinGrid.UltraGrid, Optional ByVal Prompt As Boolean = True)
        If (My.Settings.LockOrderEditor = False OrElse IsLoggedIn()) Then
            If TheGrid.Selected.Rows.Count > 0 Then
                Dim RowCount As Integer = TheGrid.Selected.Rows.Count
                ' As in DeleteJob, anything but Yes exits before any row is touched.
                If Prompt = True AndAlso MsgBox("Are you sure you want to delete the selected order/s", MsgBoxStyle.Question Or MsgBoxStyle.YesNoCancel, "Confirm Delete") <> MsgBoxResult.Yes Then Exit Sub
                Progress.Reset(True)
                Progress.Maximum = TheGrid.Selected.Rows.Count
                Progress.Text = "Deleting, please wait"
                Progress.Show(True)
                Application.DoEvents()
                Dim JobID As String = ""
                JobID = TreeView1.SelectedNodes(0).Parent.Tag.ToString
                ' The loop has no index: it ends only when TheGrid.Selected.Rows is empty, so each
                ' pass depends on the processed row leaving the selection.
                While TheGrid.Selected.Rows.Count > 0
                    Dim theRow As Infragistics.Win.UltraWinGrid.UltraGridRow = TheGrid.Selected.Rows(0)
                    ' A selected child-band row is mapped to its parent order row, so selecting an
                    ' item deletes its whole order.
                    If theRow.Band.Index <> 0 Then
                        theRow = theRow.ParentRow
                    End If
                    Dim OrderID As String = theRow.Cells("OrderID").Value.ToString
                    Dim CustomerID As String = theRow.Cells("CustomerID").Value.ToString
                    DeleteOrderItems(OrderID, JobID)
                    DeleteOrder(OrderID, JobID)
                    DeleteCustomer(CustomerID, JobID)
                    Progress.PerformStep(False)
                    Progress.Text = "Deleting:" & Progress.Value & " of " & RowCount
                    ' On cancel the method leaves without SaveData or UpdateCounts, so rows
                    ' already deleted stay deleted in memory but unsaved.
                    If Progress.Cancel Then
                        Progress.Hide()
                        Exit Sub
                    End If
                    Application.DoEvents()
                End While
                SaveData(False)
                ' Counts are refreshed for the job node above the current selection.
                UpdateCounts(TreeView1.SelectedNodes(0).Parent)
            End If
            Progress.Hide()
        End If
    End Sub

    Private Sub DeleteSelectedOrder()
        If UltraGrid1 Is Nothing Then Exit Sub
        DeleteOrders(UltraGrid1)
    End Sub

    Private Sub EditSelectedOrder()
        If UltraGrid1.Selected.Rows.Count = 0 Then Exit Sub
        ' The cell value is converted to the String parameter; nothing happens when no row is
        ' selected.
        EditOrder(UltraGrid1.Selected.Rows(0).Cells("OrderID").Value)
    End Sub

    Private Sub SaveJobOrdersToSage()
        Dim JobRow As DataDataSet.JobsRow = GetActiveJob()
        ' Does nothing when no job is selected.
        If Not JobRow Is Nothing Then SaveToSage(JobRow)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' IsRunningTask is True only while RetrieveOrders runs on this tick.
        IsRunningTask = True
        RetrieveOrders()
        IsRunningTask = False
    End Sub

    ''' <summary>
    ''' Deletes this job's archive XML files from a fixed folder under local application data; a
    ''' missing folder means there is nothing to delete.
    ''' </summary>
    Public Sub ClearHistory(ByVal JobID As Integer)
        Dim theFolder As String = System.IO.Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData), "NorvaTor\Order Importer\Archive")
        ' Only this job's archive files, named <JobID>-<date>.xml, are removed.
        If System.IO.Directory.Exists(theFolder) Then
            ' The pattern is anchored at the start of the name: job 12 gives "12-*.xml", which
            ' matches "12-x.xml" but not "112-x.xml".
            For Each ArchiveFile As String In System.IO.Directory.GetFiles(theFolder, JobID & "-*.xml")
                System.IO.File.Delete(ArchiveFile)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Erases only the archive files on disk; the job's rows in AppDataSet are untouched.
    ''' </summary>
    Private Sub EraseJobHistory()
        If (My.Settings.LockHistoryData = False OrElse IsLoggedIn()) Then
            If MsgBox("This will erase all history items for the selected job, are you sure?", (MsgBoxStyle.Question Or MsgBoxStyle.YesNoCancel), "Confirm") = MsgBoxResult.Yes Then
                ClearHistory(GetActiveJob().JobID)
                MsgBox("History items the selected job erased", MsgBoxStyle.Information, "Done")
            End If
        End If
    End Sub

    Public Sub ImportFiles()
        Dim theJob As DataDataSet.JobsRow = GetActiveJob()
        If Not theJob Is Nothing Then
            ' The cancel flag is cleared before the import, so a cancel left from an earlier run
            ' does not stop this one.
            Progress.Cancel = False
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Multiselect = True
            OpenFileDialog1.Filter = "Import Files (*.xml)|*.xml"
            If OpenFileDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel AndAlso OpenFileDialog1.FileNames.Length > 0 Then
                ' Checks again that the job still has a current row before importing.
                Dim ActJob As DataView = New DataView(AppDataSet.Jobs, "JobID=" & theJob.JobID, "", DataViewRowState.CurrentRows)
                If (ActJob.Count > 0) Then
                    Progress.Reset(True)
                    Progress.Maximum = OpenFileDialog1.FileNames.Length
                    Progress.Text = theJob.JobName & " : Importing File/s"
                    Progress.Show(True)
                    Application.DoEvents()
                    ' Every chosen file goes in one call; the progress maximum is set to the file
                    ' count beforehand.
                    SharedCode.ImportFiles(OpenFileDialog1.FileNames, theJob)
                    SaveAndRefresh(theJob)
                    Progress.Hide()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each CSVImporter does its work when constructed; the object is not used afterwards. Cancel
    ''' is checked after each file.
    ''' </summary>
    Public Sub ImportCsvFile()
        Dim theJob As DataDataSet.JobsRow = GetActiveJob()
        If Not theJob Is Nothing Then
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Multiselect = True
            OpenFileDialog1.Filter = "Import Files (*.csv)|*.csv"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Progress.Reset(True)
                Progress.Value = 0
                Progress.Text = "Importing CSV File"
                Progress.Show(True)
                Application.DoEvents()
                For Each FileName As String In OpenFileDialog1.FileNames
                    Dim newImporter As New CSVImporter(theJob, FileName)
                    If Progress.Cancel Then Exit For
                Next
                ' A cancelled import skips SaveAndRefresh, so rows already imported stay unsaved
                ' in memory.
                If Not Progress.Cancel Then
                    SaveAndRefresh(theJob)
                End If
                Progress.Hide()
                ' Multiselect is switched off only on the OK path, after the import.
                OpenFileDialog1.Multiselect = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as ImportCsvFile, using ExcelImporter for .xls and .xlsx files.
    ''' </summary>
    Public Sub ImportExcelFile()
        Dim theJob As DataDataSet.JobsRow = GetActiveJob()
        If Not theJob Is Nothing Then
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Multiselect = True
            OpenFileDialog1.Filter = "Excel Files (*.xls;*.xlsx)|*.xls;*.xlsx"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Progress.Reset(True)
                Progress.Value = 0
                Progress.Text = "Importing Excel File"
                Progress.Show(True)
                Application.DoEvents()
                For Each FileName As String In OpenFileDialog1.FileNames
                    Dim newImporter As New ExcelImporter(theJob, FileName)
                    If Progress.Cancel Then Exit For
                Next
                If Not Progress.Cancel Then
                    SaveAndRefresh(theJob)
                End If
                Progress.Hide()
                OpenFileDialog1.Multiselect = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes one job's setup to an XML file. It works on a copy of AppDataSet, drops the five
    ''' per-order and per-customer tables, strips other jobs' rows and removes empty tables.
    ''' </summary>
    Private Sub ExportJob()
        Dim theJob As DataDataSet.JobsRow = GetActiveJob()
        If Not theJob Is Nothing Then
            SaveFileDialogExportJob.FileName = theJob.JobName & ".soijob"
            If SaveFileDialogExportJob.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Dim newDataSet As DataDataSet = AppDataSet.Copy()
                ' Rows of other jobs are only marked deleted here; AcceptChanges later removes
                ' them from the copy.
                For Each TheRow As DataDataSet.JobsRow In newDataSet.Jobs.Rows
                    If TheRow.JobID <> theJob.JobID Then
                        TheRow.Delete()
                    End If
                Next
                ' Relations and constraints are cleared first, because DataSet.Tables.Remove
                ' refuses a table that still takes part in a relation or constraint.
                newDataSet.Relations.Clear()
                newDataSet.Customers.Constraints.Clear()
                newDataSet.Orders.Constraints.Clear()
                newDataSet.OrderItems.Constraints.Clear()
                newDataSet.OpenPurchaseOrders.Constraints.Clear()
                newDataSet.CustomFieldData.Constraints.Clear()
                newDataSet.Tables.Remove(newDataSet.Customers)
                newDataSet.Tables.Remove(newDataSet.Orders)
                newDataSet.Tables.Remove(newDataSet.OrderItems)
                newDataSet.Tables.Remove(newDataSet.OpenPurchaseOrders)
                newDataSet.Tables.Remove(newDataSet.CustomFieldData)
                ' Each remaining table that has a JobID column has other jobs' rows removed by a
                ' DELETE run through QueryADataset.DsCommand against the copy.
                For Each tbl As DataTable In newDataSet.Tables
                    If tbl.Columns.Contains("JobID") Then
                        QueryADataset.DsCommand.ExecuteNonQuery("DELETE FROM " & tbl.TableName & " WHERE JobID <> " & theJob.JobID, newDataSet)
                    End If
                Next
                ' Walks backwards because RemoveAt shifts the indexes of later tables.
                For t As Integer = newDataSet.Tables.Count - 1 To 0 Step -1
                    If newDataSet.Tables(t).Rows.Count = 0 Then
                        newDataSet.Tables(t).Constraints.Clear()
                        newDataSet.Tables.RemoveAt(t)
                    End If
                Next
                ' Committing turns the marked deletions into real removals, so only this job's
                ' rows are left when the file is written.
                newDataSet.AcceptChanges()
                ' The file name defaults to the job name with the .soijob extension, unless it is
                ' changed in the dialog.
                newDataSet.WriteXml(SaveFileDialogExportJob.FileName)
                newDataSet.Dispose()
            End If
        End If
    End Sub

End Class
