' Restores jobs from a backup file into the application's data set, and also handles the history,
' scheduling and security menu actions. Restore reads either a zip-compressed ".bak" or a plain
' XML ".soijob" file into a separate DataDataSet. The user picks jobs in a BackupOptions dialog.
' Each chosen job and its per-job rows, from custom fields through order items, are then copied
' into AppDataSet under the job's new key, saved, and the job tree is rebuilt. EraseHistory,
' ConfigureSecurity and ClearPassword guard their changes with a confirmation, a login or a
' dialog, and the security methods save or reload My.Settings depending on the dialog result.
Imports System.IO
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Web
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Text.RegularExpressions
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports Infragistics.Shared
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTree

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Backup and Restore"

    ''' <summary>
    ''' Nothing happens if the file dialog is cancelled. The file type is chosen by extension only,
    ''' and the chosen jobs are appended to AppDataSet; existing jobs are not replaced.
    ''' </summary>
    Private Sub Restore()
        If OpenFileDialogRestore.ShowDialog() = DialogResult.OK Then

            ' Stays Nothing for unrecognised extensions, or for a ".bak" with no file entries, and
            ' the whole import is then skipped without a message.
            Dim ds2 As DataDataSet = Nothing

            ' The extension is lowered first, so ".BAK" and ".SoiJob" match the cases as well.
            Select Case System.IO.Path.GetExtension(OpenFileDialogRestore.FileName).ToLower

                Case ".bak"


                    Dim b() As Byte = Nothing
                    Dim chilkatZip = New Chilkat.Zip
                    chilkatZip.UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")

                    ''these zip files can't always be opened by the normal .net routines,
                    '' so using the Chilkat library to decompress.

                    chilkatZip.OpenZip(OpenFileDialogRestore.FileName)

                    Dim entry As Chilkat.ZipEntry
                    Dim n As Long
                    ' Each non-directory entry is inflated in turn into b, so when the archive
                    ' holds several files, the bytes of the last one are what get read as XML.
                    For n = 0 To chilkatZip.NumEntries - 1
                        entry = chilkatZip.GetEntryByIndex(CInt(n))

                        If Not entry.IsDirectory Then
                            b = entry.Inflate
                        End If

                    Next

                    ' The archive is closed before parsing, because all needed data is already in
                    ' memory in b.
                    chilkatZip.CloseZip()
                    chilkatZip.Dispose()

                    If Not b Is Nothing Then
                        Dim strm = New MemoryStream(b)
                        ds2 = New DataDataSet
                        ' InferSchema takes the layout from the XML itself, so the backup may lack
                        ' columns that AppDataSet has. The copy loops below check for this with
                        ' Columns.Contains.
                        ds2.ReadXml(strm, System.Data.XmlReadMode.InferSchema)
                        strm.Close()
                    End If

                Case ".soijob"
                    ds2 = New DataDataSet
                    ' A ".soijob" file is plain dataset XML and is read straight from disk, with
                    ' no decompression.
                    ds2.ReadXml(OpenFileDialogRestore.FileName, XmlReadMode.InferSchema)
            End Select

            If Not ds2 Is Nothing Then

                ' Marks every loaded row as unchanged, giving a settled baseline before the
                ' deletions below.
                ds2.AcceptChanges()

                ' The dialog lists the jobs from ds2 as tree nodes. Only nodes the user leaves
                ' checked are imported.
                Dim ofrm As New BackupOptions(ds2, False)
                ofrm.Text = "Restore/Import Job(s)"
                ofrm.GroupBox3.Text = "The selected jobs found in the backup file will restored"

                If ofrm.ShowDialog = DialogResult.OK Then
                    ' This query is deferred, so it is evaluated again each time it is counted or
                    ' enumerated below.
                    Dim jobnodes = (From nodes As Infragistics.Win.UltraWinTree.UltraTreeNode In ofrm.UltraTree1.Nodes Where nodes.CheckedState = CheckState.Checked)
                    If jobnodes.Count > 0 Then

                        ''First Delete the jobs that were not selected, so only the selected jobs are restored.
                        Dim JobsToDelete = (From j1 As DataDataSet.JobsRow In ds2.Jobs Where (From nodes As Infragistics.Win.UltraWinTree.UltraTreeNode In jobnodes Where CInt(nodes.Tag.ToString) = j1.JobID).Count = 0).ToList
                        ' JobsToDelete is materialised with ToList first, so deleting rows does
                        ' not change the collection being enumerated. Each node's Tag must hold a
                        ' numeric job id, or CInt throws.
                        For Each job As DataDataSet.JobsRow In JobsToDelete
                            ' Dropping unselected jobs from the temporary set means the copy loop
                            ' only has to walk ds2.Jobs. Their child rows remain in ds2, but they
                            ' are only reached through a job's JobID filter.
                            job.Delete()
                        Next

                        ' Commits the deletions so the deleted rows leave ds2.Jobs. Reading JobID
                        ' from a row that is still marked deleted in the loop below would throw.
                        ds2.AcceptChanges()

                        If ds2.Jobs.Count > 0 Then

                            ' Every job is copied column by column by name, not with ImportRow.
                            ' This lets key columns be skipped and lets the two schemas differ.
                            For Each job As DataDataSet.JobsRow In ds2.Jobs

                                Dim newj As DataDataSet.JobsRow = AppDataSet.Jobs.NewJobsRow
                                For Each col2 As DataColumn In AppDataSet.Jobs.Columns
                                    ' JobID is skipped, so the new row keeps the key that
                                    ' NewJobsRow gave it and does not clash with existing jobs.
                                    ' Columns missing from the backup also keep the new row's
                                    ' initial values.
                                    If col2.ColumnName <> "JobID" AndAlso job.Table.Columns.Contains(col2.ColumnName) Then
                                        If job(col2.ColumnName) IsNot DBNull.Value Then
                                            newj(col2.ColumnName) = job(col2.ColumnName)
                                        Else
                                            ' Nulls in the backup are replaced by the column's
                                            ' declared default instead of being copied as DBNull.
                                            newj(col2.ColumnName) = col2.DefaultValue
                                        End If
                                    End If
                                Next
                                ' After this add, newj.JobID is the key that every child row below
                                ' is re-pointed to. For example, a backup job with JobID 7 whose
                                ' new row holds 12 has its custom fields, mappings, customers and
                                ' orders written with JobID 12.
                                AppDataSet.Jobs.AddJobsRow(newj)

                                ''custom fields
                                Dim customfields = (From cf As DataDataSet.CustomFieldsRow In ds2.CustomFields Where cf.JobID = job.JobID)
                                For Each cfield As DataDataSet.CustomFieldsRow In customfields
                                    Dim newcf As DataDataSet.CustomFieldsRow = AppDataSet.CustomFields.NewCustomFieldsRow
                                    For Each cfieldCol As DataColumn In AppDataSet.CustomFields.Columns
                                        ' CustomFieldID is skipped so the new field gets its own
                                        ' key. newcf.CustomFieldID is then used below to link its
                                        ' data rows.
                                        If cfieldCol.ColumnName <> "CustomFieldID" AndAlso cfield.Table.Columns.Contains(cfieldCol.ColumnName) Then
                                            If cfield(cfieldCol.ColumnName) IsNot DBNull.Value Then
                                                newcf(cfieldCol.ColumnName) = cfield(cfieldCol.ColumnName)
                                            Else
                                                newcf(cfieldCol.ColumnName) = cfieldCol.DefaultValue
                                            End If
                                        End If
                                        ' This is set inside the column loop after each copy, so
                                        ' any JobID value copied from the backup is always
                                        ' overwritten with the new job's key.
                                        newcf.JobID = newj.JobID
                                    Next
                                    AppDataSet.CustomFields.AddCustomFieldsRow(newcf)

                                    ''custom field data
                                    Dim cfielddata = (From data As DataDataSet.CustomFieldDataRow In ds2.CustomFieldData Where data.CustomFieldID = cfield.CustomFieldID)
                                    For Each data As DataDataSet.CustomFieldDataRow In cfielddata
                                        Dim newfd As DataDataSet.CustomFieldDataRow = AppDataSet.CustomFieldData.NewCustomFieldDataRow
                                        For Each cfdataCol As DataColumn In AppDataSet.CustomFieldData.Columns
                                            ' Both ID and CustomFieldID are skipped. ID gets a
                                            ' fresh value, and CustomFieldID is replaced with the
                                            ' new field's key on the next lines.
                                            If cfdataCol.ColumnName <> "ID" And cfdataCol.ColumnName <> "CustomFieldID" AndAlso data.Table.Columns.Contains(cfdataCol.ColumnName) Then
                                                If data(cfdataCol.ColumnName) IsNot DBNull.Value Then
                                                    newfd(cfdataCol.ColumnName) = data(cfdataCol.ColumnName)
                                                Else
                                                    newfd(cfdataCol.ColumnName) = cfdataCol.DefaultValue
                                                End If
                                            End If
                                            newfd.CustomFieldID = newcf.CustomFieldID
                                            ' The data row is re-pointed to both the new custom
                                            ' field and the new job, so it stays consistent with
                                            ' its parent after the keys change.
                                            newfd.JobID = newj.JobID
                                        Next
                                        AppDataSet.CustomFieldData.AddCustomFieldDataRow(newfd)
                                    Next

                                Next

                                ''CSV mapping
                                Dim csvmapping = (From csv As DataDataSet.CsvMappingRow In ds2.CsvMapping Where csv.JobID = job.JobID)
                                For Each csv As DataDataSet.CsvMappingRow In csvmapping
                                    Dim newcsv As DataDataSet.CsvMappingRow = AppDataSet.CsvMapping.NewCsvMappingRow
                                    For Each csvcol As DataColumn In AppDataSet.CsvMapping.Columns
                                        ' No column is excluded here, so every column in the
                                        ' backup's CSV mapping is copied as it stands, apart from
                                        ' JobID, which is reset below.
                                        If csv.Table.Columns.Contains(csvcol.ColumnName) Then
                                            If csv(csvcol.ColumnName) IsNot DBNull.Value Then
                                                newcsv(csvcol.ColumnName) = csv(csvcol.ColumnName)
                                            Else
                                                newcsv(csvcol.ColumnName) = csvcol.DefaultValue
                                            End If
                                        End If
                                        newcsv.JobID = newj.JobID
                                    Next
                                    AppDataSet.CsvMapping.AddCsvMappingRow(newcsv)
                                Next

                                ''default value
                                Dim defValues = (From val As DataDataSet.DefaultValuesRow In ds2.DefaultValues Where val.JobID = job.JobID)
                                For Each val As DataDataSet.DefaultValuesRow In defValues
                                    Dim newval As DataDataSet.DefaultValuesRow = AppDataSet.DefaultValues.NewDefaultValuesRow
                                    For Each valcol As DataColumn In AppDataSet.DefaultValues.Columns
                                        ' As with the CSV mapping, every shared column is copied
                                        ' and only JobID is replaced.
                                        If val.Table.Columns.Contains(valcol.ColumnName) Then
                                            If val(valcol.ColumnName) IsNot DBNull.Value Then
                                                newval(valcol.ColumnName) = val(valcol.ColumnName)
                                            Else
                                                newval(valcol.ColumnName) = valcol.DefaultValue
                                            End If
                                        End If
                                        newval.JobID = newj.JobID
                                    Next
                                    AppDataSet.DefaultValues.AddDefaultValuesRow(newval)
                                Next

                                '' FIELD MAPPINGS
                                Dim fmappings = (From mapping As DataDataSet.FieldMappingsRow In ds2.FieldMappings Where mapping.JobID = job.JobID)
                                For Each mapping As DataDataSet.FieldMappingsRow In fmappings
                                    Dim newmap As DataDataSet.FieldMappingsRow = AppDataSet.FieldMappings.NewFieldMappingsRow
                                    For Each mapcol As DataColumn In AppDataSet.FieldMappings.Columns
                                        ' MappingID is skipped so each restored mapping gets its
                                        ' own key rather than the backup's.
                                        If mapcol.ColumnName <> "MappingID" AndAlso mapping.Table.Columns.Contains(mapcol.ColumnName) Then
                                            If mapping(mapcol.ColumnName) IsNot DBNull.Value Then
                                                newmap(mapcol.ColumnName) = mapping(mapcol.ColumnName)
                                            Else
                                                newmap(mapcol.ColumnName) = mapcol.DefaultValue
                                            End If
                                        End If
                                        newmap.JobID = newj.JobID
                                    Next
                                    AppDataSet.FieldMappings.AddFieldMappingsRow(newmap)
                                Next

                                ''Customer Match
                                Dim matches = (From match As DataDataSet.CustomerMatchFieldsRow In ds2.CustomerMatchFields Where match.JobID = job.JobID)
                                For Each match As DataDataSet.CustomerMatchFieldsRow In matches
                                    Dim newmatch As DataDataSet.CustomerMatchFieldsRow = AppDataSet.CustomerMatchFields.NewCustomerMatchFieldsRow
                                    For Each matchcol As DataColumn In AppDataSet.CustomerMatchFields.Columns
                                        ' The column skipped here is CustomFieldID, not a row ID.
                                        ' The new match row therefore keeps its initial value for
                                        ' that column instead of the backup's.
                                        If matchcol.ColumnName <> "CustomFieldID" AndAlso match.Table.Columns.Contains(matchcol.ColumnName) Then
                                            If match(matchcol.ColumnName) IsNot DBNull.Value Then
                                                newmatch(matchcol.ColumnName) = match(matchcol.ColumnName)
                                            Else
                                                newmatch(matchcol.ColumnName) = matchcol.DefaultValue
                                            End If
                                        End If
                                        newmatch.JobID = newj.JobID
                                    Next
                                    AppDataSet.CustomerMatchFields.AddCustomerMatchFieldsRow(newmatch)
                                Next

                                ''Customers 

                                ''miss out ID column - autincrement column - we don't want to restore this state, and ID wont work with SAV
                                ''Otherwise Goods code when posted to SAGE will FAIL (SAGE commandoes use ID not PRCode) 
                                Dim customers = (From cust As DataDataSet.CustomersRow In ds2.Customers Where cust.JobID = job.JobID)
                                For Each cust As DataDataSet.CustomersRow In customers
                                    Dim newcust As DataDataSet.CustomersRow = AppDataSet.Customers.NewCustomersRow
                                    For Each custcol As DataColumn In AppDataSet.Customers.Columns
                                        ' Skipping ID gives restored customers new values from the
                                        ' target table, not the backup's IDs.
                                        If custcol.ColumnName <> "ID" AndAlso cust.Table.Columns.Contains(custcol.ColumnName) Then
                                            If cust(custcol.ColumnName) IsNot DBNull.Value Then
                                                newcust(custcol.ColumnName) = cust(custcol.ColumnName)
                                            Else
                                                newcust(custcol.ColumnName) = custcol.DefaultValue
                                            End If
                                        End If
                                        newcust.JobID = newj.JobID
                                    Next
                                    AppDataSet.Customers.AddCustomersRow(newcust)
                                Next

                                ''Orders 
                                ''miss out ID column - autincrement column - we don't want to restore this state, and ID wont work with SAV
                                ''Otherwise Goods code when posted to SAGE will fail (SAGE commandoes use ID not PRCode) 
                                Dim orders = (From ord As DataDataSet.OrdersRow In ds2.Orders Where ord.JobID = job.JobID)
                                For Each order As DataDataSet.OrdersRow In orders
                                    Dim newOrder As DataDataSet.OrdersRow = AppDataSet.Orders.NewOrdersRow
                                    For Each ordcol As DataColumn In AppDataSet.Orders.Columns
                                        ' Order IDs are not carried over either. Orders are linked
                                        ' to the job only through JobID.
                                        If ordcol.ColumnName <> "ID" AndAlso order.Table.Columns.Contains(ordcol.ColumnName) Then
                                            If order(ordcol.ColumnName) IsNot DBNull.Value Then
                                                newOrder(ordcol.ColumnName) = order(ordcol.ColumnName)
                                            Else
                                                newOrder(ordcol.ColumnName) = ordcol.DefaultValue
                                            End If
                                        End If
                                        newOrder.JobID = newj.JobID
                                    Next
                                    AppDataSet.Orders.AddOrdersRow(newOrder)
                                Next

                                ''OrderItems
                                ''miss out ID column - autincrement column - we don't want to restore this state, and ID wont work with SAV
                                ''Otherwise Goods code when posted to SAGE will fail (SAGE commandoes use ID not PRCode) 
                                Dim orderitems = (From ord As DataDataSet.OrderItemsRow In ds2.OrderItems Where ord.JobID = job.JobID)
                                For Each oitem As DataDataSet.OrderItemsRow In orderitems
                                    Dim newOrderitem As DataDataSet.OrderItemsRow = AppDataSet.OrderItems.NewOrderItemsRow
                                    For Each ordcol As DataColumn In AppDataSet.OrderItems.Columns
                                        If ordcol.ColumnName <> "ID" AndAlso oitem.Table.Columns.Contains(ordcol.ColumnName) Then
                                            If oitem(ordcol.ColumnName) IsNot DBNull.Value Then
                                                newOrderitem(ordcol.ColumnName) = oitem(ordcol.ColumnName)
                                            Else
                                                newOrderitem(ordcol.ColumnName) = ordcol.DefaultValue
                                            End If
                                        End If
                                        newOrderitem.JobID = newj.JobID
                                    Next
                                    AppDataSet.OrderItems.AddOrderItemsRow(newOrderitem)
                                Next

                            Next

                            ' The save happens once after all chosen jobs and their child rows are
                            ' added, not once per job.
                            SharedCode.SaveData(False)


                            ' The tree is cleared and rebuilt from every job in AppDataSet, so
                            ' existing jobs and newly restored ones appear together.
                            TreeView1.Nodes.Clear()
                            For Each row As DataRow In AppDataSet.Jobs.Rows
                                AddJobToTree(row, False)
                            Next

                            ' Refreshes the displayed counts once the rebuilt tree reflects the
                            ' imported jobs.
                            UpdateCounts()

                        End If
                    End If
                End If
                ' Runs whether the options dialog was accepted or not, so the form is always
                ' released once it has been shown.
                ofrm.Close()
                ofrm.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs when history is not locked in settings, or when IsLoggedIn succeeds. IsLoggedIn is only
    ''' evaluated if the lock is on.
    ''' </summary>
    Private Sub EraseHistory()
        If My.Settings.LockHistoryData = False OrElse IsLoggedIn() Then
            ' Only Yes proceeds. No and Cancel both leave the history untouched.
            If MsgBox("This will erase all history items for all jobs, are you sure?", MsgBoxStyle.Question Or MsgBoxStyle.YesNoCancel, "Confirm") = MsgBoxResult.Yes Then
                For Each node As Infragistics.Win.UltraWinTree.UltraTreeNode In TreeView1.Nodes
                    ' Every top-level tree node is treated as a job whose Tag holds a numeric job
                    ' ID. UpdateCounts runs after each job, so the counts refresh as each one is
                    ' cleared.
                    ClearHistory(CInt(node.Tag.ToString))
                    UpdateCounts()
                Next
                MsgBox("History items erased", MsgBoxStyle.Information, "Done")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Shows the reports form modally, owned by this form, and disposes it once it returns.
    ''' </summary>
    Private Sub ShowHistoryReports()
        Dim NewForm As New Reports()
        NewForm.ShowDialog(Me)
        NewForm.Close()
        NewForm.Dispose()
    End Sub

#End Region

    Private Sub OpenTaskScheduler()
        Try
            ' Asks the Windows control panel to open the scheduled tasks view. A failure to start
            ' the process is reported in a message box instead of being thrown.
            Process.Start("control.exe", "schedtasks")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Open Task Scheduler")
        End Try
    End Sub


    Private Sub ConfigureSecurity()
        ' Saving first means a later Reload restores the state as it was on entry, keeping the
        ' user's earlier unsaved changes instead of discarding them.
        My.Settings.Save() 'save whatever settings the user might have changed
        Dim sec = New Security
        sec.ShowDialog(Me)

        ' OK keeps whatever the security dialog changed in My.Settings. Any other result reloads
        ' the last saved values, undoing the dialog's changes.
        If sec.DialogResult = Windows.Forms.DialogResult.OK Then
            My.Settings.Save()
        Else
            My.Settings.Reload()
        End If
        sec.Close()
        sec.Dispose()
    End Sub

    Private Sub ClearPassword()
        ' The dialog must return OK for the password to be cleared. Any other result leaves
        ' AdminPassword as it was.
        Dim check = New CheckLogin("nopasswordplease")
        check.Text = "Remove Password"
        check.GroupBox1.Text = "Type Master Password"
        check.ShowDialog(Me)

        If check.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Pending settings are saved before AdminPassword is blanked, then saved again so the
            ' cleared password persists.
            My.Settings.Save()
            My.Settings.AdminPassword = ""
            My.Settings.Save()
        Else
            ' Closing or cancelling the dialog also reaches this branch, so the message is shown
            ' for any result other than OK.
            MsgBox("Your Password cannot be removed without the correct Master Password!", MsgBoxStyle.Exclamation, "Remove Password")
        End If
        check.Close()
        check.Dispose()

    End Sub

End Class
