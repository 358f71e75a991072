' Imports a job saved as XML into AppDataSet and sets which order-related toolbar tools are
' enabled. ImportJob reads the file into a separate DataDataSet and copies its single job row
' under a name that does not clash with existing jobs. It then copies the job's field mappings,
' CSV mappings, custom fields and customer match rows, pointing each one at the new row's JobID.
' After that it calls SharedCode.SaveData and AddJobToTree. OpenHelpContents shows the help file
' stored next to the executable. The toolbar handler runs before a menu drops down and uses the
' selected tree node's Tag and the grid selection.
Imports System.Xml.XPath
Imports SageDataObject120
Imports QuameVo
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports BrabeViaControls
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTabControl
Imports RenvozaHelper.MiviRio
Imports QueryADataset
Imports SageSDOObjects
Imports LansaRix.DataDataSet

Partial Public Class Form1
    Inherits Form




#Region "Import / Export Job"

    Private Sub ImportJob()
        If OpenFileDialogImportJob.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            ' The file is loaded into its own dataset so its key values never mix with AppDataSet
            ' until each row is copied on purpose.
            Dim DataSet1 As New DataDataSet

            DataSet1.ReadXml(OpenFileDialogImportJob.FileName)

            If Not DataSet1.Jobs Is Nothing Then
                ' Import only goes ahead when the file holds exactly one job. With zero jobs or
                ' several, the method ends without any message.
                If DataSet1.Jobs.Rows.Count = 1 Then
                    Dim NewJobRow As JobsRow = Nothing

                    For Each ojobrow As DataRow In DataSet1.Jobs.Rows
                        NewJobRow = AppDataSet.Jobs.NewJobsRow

                        Dim OriginalJobName As String = ojobrow("JobName")
                        Dim NewJobName As String = OriginalJobName
                        Dim NameNumber As Integer = 1

                        ' Adds a number to the name until no job has it. If "Payroll" exists, the
                        ' first try is "Payroll2", then "Payroll3", because NameNumber becomes 2
                        ' before first use. Single quotes are doubled so names containing quotes
                        ' still make a valid Select filter.
                        While AppDataSet.Jobs.Select("JobName='" & NewJobName.Replace("'", "''") & "'").Length > 0
                            NameNumber += 1
                            NewJobName = OriginalJobName & NameNumber
                        End While

                        ' Columns are matched by name, so every column in the imported table must
                        ' also exist in AppDataSet.Jobs. JobID is skipped so the new row keeps the
                        ' ID that NewJobsRow gave it.
                        For Each oColumn As DataColumn In DataSet1.Jobs.Columns
                            If oColumn.ColumnName <> "JobID" Then
                                NewJobRow.Item(oColumn.ColumnName) = ojobrow(oColumn.ColumnName)
                            End If
                        Next
                        ' Set after the copy loop, because the loop has just copied the original
                        ' name back in.
                        NewJobRow.JobName = NewJobName

                        ' NewJobRow keeps the last added row after the loop, and the child rows
                        ' below take their JobID from it.
                        AppDataSet.Jobs.AddJobsRow(NewJobRow)
                    Next

                    'now add in the associated field mappings
                    If Not DataSet1.FieldMappings Is Nothing Then
                        If DataSet1.FieldMappings.Rows.Count > 0 Then
                            For Each ofieldmaprow As DataRow In DataSet1.FieldMappings.Rows
                                Dim newfieldmaprow As FieldMappingsRow = AppDataSet.FieldMappings.NewFieldMappingsRow
                                For Each oColumn As DataColumn In DataSet1.FieldMappings.Columns
                                    ' The key and parent columns are left as the new row created
                                    ' them. The file's old JobID is replaced by the new job's ID
                                    ' on the next step.
                                    If oColumn.ColumnName <> "JobID" And oColumn.ColumnName <> "MappingID" Then
                                        newfieldmaprow.Item(oColumn.ColumnName) = ofieldmaprow(oColumn.ColumnName)
                                    End If
                                Next
                                newfieldmaprow.JobID = NewJobRow.JobID
                                AppDataSet.FieldMappings.AddFieldMappingsRow(newfieldmaprow)

                            Next
                        End If
                    End If

                    'now add in the associated csv mappings
                    If Not DataSet1.CsvMapping Is Nothing Then
                        If DataSet1.CsvMapping.Rows.Count > 0 Then
                            For Each ofieldmaprow As DataRow In DataSet1.CsvMapping.Rows
                                Dim newfieldmaprow As CsvMappingRow = AppDataSet.CsvMapping.NewCsvMappingRow
                                For Each oColumn As DataColumn In DataSet1.CsvMapping.Columns
                                    ' Every column is copied here with no exclusions. JobID is
                                    ' then overwritten, so the mapping belongs to the new job and
                                    ' not to the ID stored in the file.
                                    newfieldmaprow.Item(oColumn.ColumnName) = ofieldmaprow(oColumn.ColumnName)
                                Next
                                newfieldmaprow.JobID = NewJobRow.JobID
                                AppDataSet.CsvMapping.AddCsvMappingRow(newfieldmaprow)

                            Next
                        End If
                    End If

                    'now add in the associated custom fields
                    If Not DataSet1.CustomFields Is Nothing Then
                        If DataSet1.CustomFields.Rows.Count > 0 Then
                            For Each ofieldmaprow As DataRow In DataSet1.CustomFields.Rows
                                Dim newfieldmaprow As CustomFieldsRow = AppDataSet.CustomFields.NewCustomFieldsRow
                                For Each oColumn As DataColumn In DataSet1.CustomFields.Columns
                                    ' CustomFieldID is left to the new row, and JobID is
                                    ' reassigned below, as with field mappings.
                                    If oColumn.ColumnName <> "JobID" And oColumn.ColumnName <> "CustomFieldID" Then
                                        newfieldmaprow.Item(oColumn.ColumnName) = ofieldmaprow(oColumn.ColumnName)
                                    End If
                                Next
                                newfieldmaprow.JobID = NewJobRow.JobID
                                AppDataSet.CustomFields.AddCustomFieldsRow(newfieldmaprow)

                            Next
                        End If
                    End If

                    'now add in the associated customer matching
                    If Not DataSet1.CustomerMatchFields Is Nothing Then
                        If DataSet1.CustomerMatchFields.Rows.Count > 0 Then
                            For Each ofieldmaprow As DataRow In DataSet1.CustomerMatchFields.Rows
                                Dim newfieldmaprow As CustomerMatchFieldsRow = AppDataSet.CustomerMatchFields.NewCustomerMatchFieldsRow
                                For Each ocolumn As DataColumn In DataSet1.CustomerMatchFields.Columns
                                    ' The same two column names as the custom fields block are
                                    ' excluded before JobID is set to the new job.
                                    If ocolumn.ColumnName <> "JobID" And ocolumn.ColumnName <> "CustomFieldID" Then
                                        newfieldmaprow.Item(ocolumn.ColumnName) = ofieldmaprow(ocolumn.ColumnName)
                                    End If
                                Next
                                newfieldmaprow.JobID = NewJobRow.JobID
                                AppDataSet.CustomerMatchFields.AddCustomerMatchFieldsRow(newfieldmaprow)

                            Next
                        End If
                    End If

                    ' Runs only after all four child tables are filled, so the job and its related
                    ' rows reach SaveData together.
                    SharedCode.SaveData(False)
                    AddJobToTree(NewJobRow, False)

                End If
            End If

        End If
    End Sub

#End Region

    Private Sub OpenHelpContents()
        ' StartupPath puts help.chm in the application's own folder, whatever the current working
        ' directory is.
        System.Windows.Forms.Help.ShowHelp(Me, System.Windows.Forms.Application.StartupPath & "\help.chm")
    End Sub

    Private Sub UltraToolbarsManager1_BeforeToolDropdown(sender As Object, e As BeforeToolDropdownEventArgs) Handles UltraToolbarsManager1.BeforeToolDropdown
        ' Only these three menus have their item states recalculated. Other dropdowns open
        ' unchanged.
        Select Case e.Tool.Key
            Case "PopupMenuOrders", "Orders", "PopupMenuGrids"
                ' With no tree selection, the Else branch turns off ClearSavedOrders and
                ' SetAsUnsaved and leaves the other tools as they were.
                If TreeView1.SelectedNodes.Count > 0 Then
                    UltraToolbarsManager1.Tools("ClearSavedOrders").SharedProps.Enabled = True
                    ' Only nodes tagged Unsaved, Invalid or Saved allow order editing. Any other
                    ' tag turns off every per-order tool and returns.
                    Select Case TreeView1.SelectedNodes(0).Tag.ToString
                        Case "Unsaved", "Invalid", "Saved"
                        Case Else
                            UltraToolbarsManager1.Tools("DeleteOrder").SharedProps.Enabled = False
                            UltraToolbarsManager1.Tools("EditOrder").SharedProps.Enabled = False
                            UltraToolbarsManager1.Tools("ChangeCustomerID").SharedProps.Enabled = False
                            UltraToolbarsManager1.Tools("ChangeOrderID").SharedProps.Enabled = False
                            UltraToolbarsManager1.Tools("SetAsUnsaved").SharedProps.Enabled = False
                            Exit Sub
                    End Select

                    ' Per-order tools need a child node (one with a parent) and at least one
                    ' selected grid row. Both conditions are checked, because And does not
                    ' short-circuit.
                    If Not TreeView1.SelectedNodes(0).Parent Is Nothing And UltraGrid1.Selected.Rows.Count > 0 Then
                        UltraToolbarsManager1.Tools("DeleteOrder").SharedProps.Enabled = True
                        UltraToolbarsManager1.Tools("EditOrder").SharedProps.Enabled = True
                        UltraToolbarsManager1.Tools("ChangeCustomerID").SharedProps.Enabled = True
                        UltraToolbarsManager1.Tools("ChangeOrderID").SharedProps.Enabled = True
                    Else
                        UltraToolbarsManager1.Tools("DeleteOrder").SharedProps.Enabled = False
                        UltraToolbarsManager1.Tools("EditOrder").SharedProps.Enabled = False
                        UltraToolbarsManager1.Tools("ChangeCustomerID").SharedProps.Enabled = False
                        UltraToolbarsManager1.Tools("ChangeOrderID").SharedProps.Enabled = False
                        UltraToolbarsManager1.Tools("SetAsUnsaved").SharedProps.Enabled = False
                    End If

                    Select Case TreeView1.SelectedNodes(0).Tag
                        Case "Unsaved"
                            UltraToolbarsManager1.Tools("SetAsUnsaved").SharedProps.Enabled = False
                            Exit Sub
                        Case "Invalid"
                            UltraToolbarsManager1.Tools("SetAsUnsaved").SharedProps.Enabled = False
                            Exit Sub
                        Case "Saved"
                            UltraToolbarsManager1.Tools("SetAsUnsaved").SharedProps.Enabled = True
                            UltraToolbarsManager1.Tools("ChangeCustomerID").SharedProps.Enabled = False
                            UltraToolbarsManager1.Tools("ChangeOrderID").SharedProps.Enabled = False
                            Exit Sub
                    End Select
                Else
                    UltraToolbarsManager1.Tools("ClearSavedOrders").SharedProps.Enabled = False
                    UltraToolbarsManager1.Tools("SetAsUnsaved").SharedProps.Enabled = False
                End If
        End Select
    End Sub

End Class
