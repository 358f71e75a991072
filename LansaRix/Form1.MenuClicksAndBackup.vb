' Routes toolbar tool clicks to job, order, import, help and licensing actions, and backs up
' selected jobs to a zip archive. Most keys call one method on the form. A few cases edit the
' orders table directly, then call UpdateCounts and SaveData(False) so the counts and stored data
' follow the change. Order deletions also call ClearCustomersWithNoOrders first. Backup works on a
' copy of AppDataSet, so removing jobs for export never touches the live data.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Xml
Imports System.Xml.XPath
Imports System.Data.SqlClient
Imports System.Xml.Serialization
Imports BrabeVia.MiviRio


Partial Public Class Form1
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Dispatches on e.Tool.Key, and any key that matches no case is ignored;
  ''' "BackupData"/"ExportJobs" and "RestoreData"/"ImportJobs" share their handlers.
  ''' </summary>
  Private Sub UltraToolbarsManager1_ToolClick(sender As Object, e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles UltraToolbarsManager1.ToolClick
    Select Case e.Tool.Key
      Case "CheckForUpdates" : CheckForUpdates()
      Case "NewJob" : NewJob()
      Case "EditJob" : EditJob()
      Case "ImportJob" : ImportJob()
      Case "DeleteJob" : DeleteJob(True)
      Case "Exit" : Application.Exit()
      Case "EmptyOrdersDB" : EmptyOrdersDB()
      Case "ClearPassword" : ClearPassword()
      Case "RetrieveOrders" : RetrieveOrders()
      Case "SaveToSage" : SaveAllToSage()
      Case "OpenTaskScheduler" : OpenTaskScheduler()
      Case "SchedulingHelp" : OpenHelpFileOnTopic("Scheduler.htm")
      Case "Reports" : ShowHistoryReports()
      Case "Erase All" : EraseHistory()
      Case "Preferences" : ShowPreferences()
      Case "Contents" : OpenHelpContents()
      Case "About" : ShowAbout()
      Case "Configure" : ConfigureSecurity()
      Case "XmlOrderFiles" : ImportFiles()
      Case "CsvFile" : ImportCsvFile()
      Case "ExcelSpreadsheet" : ImportExcelFile()
      Case "JobEraseHistory" : EraseJobHistory()
      Case "Export" : ExportJob()
      ' Retrieving orders for the active job does nothing when no job is active.
      Case "JobRetrieveOrders" : If ActiveJob IsNot Nothing Then DownloadOrders(ActiveJob)
      Case "JobSaveToSage" : SaveJobOrdersToSage()
      Case "EditOrder" : EditSelectedOrder()
      Case "DeleteOrder" : DeleteSelectedOrder()
      Case "OrderImporterOnline" : ViewOrderImporterOnline()
      Case "ProductUpdateHistory"
      Case "ChangeCustomerID" : ChangeCustomerID("")
      Case "ChangeOrderID" : ChangeOrderID("")
      Case "SampleFiles" : System.Diagnostics.Process.Start(Application.StartupPath & "\Demo Data")
      Case "BackupData", "ExportJobs" : Backup()
      Case "RestoreData", "ImportJobs" : Restore()
      Case "TransferLicense" : TransferLicense()
      Case "SubscriptionRenewal" : Process.Start("http://www.vendor-site.example/products.aspx?SerialNo=" & Applicense.License.SerialNumber)
      Case "ClearSavedOrders"
        If ActiveJob Is Nothing Then Exit Sub
        ' Rows already marked Deleted are filtered out first, because reading their columns
        ' throws; ToList fixes the result set before any rows are deleted in the loop.
        Dim SavedOrders = (From rows In AppDataSet.Orders Where rows.RowState <> DataRowState.Deleted AndAlso (rows.JobID = ActiveJob.JobID And rows.SavedToSage)).ToList
        For Each row In SavedOrders
          row.Delete()
        Next
        ' Deleting orders can leave customers with none, so those are cleared before the counts
        ' are refreshed and the data is saved.
        ClearCustomersWithNoOrders(AppDataSet.Customers)
        UpdateCounts()
        SaveData(False)
      Case "ClearSavedOrdersAll"
        ' Same clean-up as above, but across every job, so no active job is needed.
        Dim SavedOrders = (From rows In AppDataSet.Orders Where rows.RowState <> DataRowState.Deleted AndAlso rows.SavedToSage).ToList
        For Each row In SavedOrders
          row.Delete()
        Next
        ClearCustomersWithNoOrders(AppDataSet.Customers)
        UpdateCounts()
        SaveData(False)
      Case "SetAsUnsaved"
        ' Maps each selected grid row back to its typed orders row through the DataRowView it is
        ' bound to.
        Dim selected = UltraGrid1.Selected.Rows.Cast(Of Infragistics.Win.UltraWinGrid.UltraGridRow)().Select(Function(Rows) CType(CType(Rows.ListObject, DataRowView).Row, DataDataSet.OrdersRow)).ToList
        For Each Row In selected
          Row.SavedToSage = False
          ' The save date is set to DBNull through the indexer, so no earlier save date is left on
          ' the row.
          Row("SaveToSageDate") = DBNull.Value
        Next
        UpdateCounts()
        SaveData(False)
      Case "ErrorLog"
        Dim Viewer As New EventViewer
        Viewer.ShowDialog(Me)
        Viewer.Close()
        Viewer.Dispose()
    End Select
  End Sub

  Public Sub TransferLicense()
    Dim Transfer As New TransferLicense
    ' Closing the transfer dialog with OK exits the application; any other result only disposes
    ' the dialog.
    If Transfer.ShowDialog = Windows.Forms.DialogResult.OK Then
      Application.Exit()
    Else
      Transfer.Close()
      Transfer.Dispose()
    End If
  End Sub

#Region " Backup/Restore "
#End Region

  Private Sub Backup()
    Dim InstanceForm As New BackupOptions(AppDataSet, True)
    InstanceForm.Text = "Backup/Export Job(s)"
    InstanceForm.GroupBox3.Text = "The selected jobs will be backed up"
    If InstanceForm.ShowDialog = Windows.Forms.DialogResult.OK Then
      Dim CheckedNodes = (From nodes As Infragistics.Win.UltraWinTree.UltraTreeNode In InstanceForm.UltraTree1.Nodes Where nodes.CheckedState = CheckState.Checked)
      If CheckedNodes.Count > 0 Then
        ' Copy duplicates both schema and data, so the deletions below leave AppDataSet as it was.
        Dim BackupDataSet = CType(AppDataSet.Copy, DataDataSet)
        ' Removes every job whose ID matches no checked node's DataKey; for example, with jobs 1,
        ' 2 and 3 and only node 2 checked, jobs 1 and 3 are deleted.
        Dim JobsToDelete = BackupDataSet.Jobs.Where(Function(Rows) Not CheckedNodes.Any(Function(nodes) CType(nodes.DataKey, Integer) = Rows.JobID)).ToList
        For Each JobRow In JobsToDelete
          JobRow.Delete()
        Next
        ' AcceptChanges drops the deleted rows, so GetXml writes only the kept jobs.
        BackupDataSet.AcceptChanges()
        If BackupDataSet.Jobs.Count > 0 Then
          ' A single job puts its cleaned name into the suggested file name; several jobs get a
          ' generic name.
          If BackupDataSet.Jobs.Count = 1 Then
            SaveFileDialogBackup.FileName = "SOIBackup-" & RemoveInvalidFileNameChars(BackupDataSet.Jobs(0).JobName) & "-" & Date.Now.ToString("yyyy-MM-d_HH-mm") & ".bak"
          Else
            SaveFileDialogBackup.FileName = "SOIBackup-" & "Multiple-Jobs-" & Date.Now.ToString("yyyy-MM-d_HH-mm") & ".bak"
          End If
          If SaveFileDialogBackup.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim zip As New Chilkat.Zip
            zip.UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")
            ' The dataset XML is stored as one entry, Data.xml, in the archive written to the
            ' chosen path; if writing fails, the library's error text is shown.
            zip.AppendString("Data.xml", BackupDataSet.GetXml)
            zip.FileName = SaveFileDialogBackup.FileName
            If Not zip.WriteZipAndClose Then
              MsgBox(zip.LastErrorText)
            End If
            zip.Dispose()
          End If
        End If
        BackupDataSet.Dispose()
      End If
    End If
    ' The options dialog is closed and disposed whether or not a backup was written.
    InstanceForm.Close()
    InstanceForm.Dispose()
  End Sub

End Class
