' Handles the custom-field grids, the CSV/Excel column mapping and the purchase-order options of
' the job wizard form. When a custom field row is deleted from any of the four grids, the field's
' stored values for this job are removed too; for customers, the match rules that use it are
' removed as well. A single cell-update handler rejects an import field name that the job already
' uses in any section. Opening a file stores its folder and name and calls RefreshGrid, which
' loads the file into TblCsvData, checks its headers and adds a fixed picker row, kept in
' CsvFieldPickerRow, where each source column is mapped. RefreshPOPCheckBoxes keeps the three
' purchase-order check boxes consistent with one another.
Imports Infragistics
Imports Norvator.UiControls
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class JobWizardAdvanced
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The JobID of this row scopes the CsvMapping lookups in RefreshGrid and
    ''' BtnResetCsvMapping_Click, so it must be set before either of them runs.
    ''' </summary>
    Private Job As DataDataSet.JobsRow

#Region " Custom Fields Tab "

    ''' <summary>
    ''' For each customer custom field being deleted, removes its values for this job and any
    ''' customer match rules whose ImportField equals the field's import name, so no match rule is
    ''' left pointing at a field that no longer exists.
    ''' </summary>
    Private Sub UltraGridCustomers_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles UltraGridCustomers.BeforeRowsDeleted

        For i As Integer = 0 To e.Rows.Length - 1
            Dim cfv As New CustomFieldDataWrapper(New DataView(DataDataSet.CustomFieldData, "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Customer & " AND CustomFieldID=" & e.Rows(i).Cells("CustomFieldID").Value, "", DataViewRowState.CurrentRows))
            cfv.DeleteAll()

            ' Single quotes are doubled for the filter expression, so an import name O'Brien is
            ' matched as 'O''Brien'.
            Dim Matches As DataDataSet.CustomerMatchFieldsRow() = AppDataSet.CustomerMatchFields.Select("JobID=" & JobID & " AND ImportField='" & e.Rows(i).Cells("ImportField").Value.ToString().Replace("'", "''") & "'")
            For j As Integer = 0 To Matches.Length - 1
                Matches(j).Delete()
            Next
        Next

    End Sub

    ''' <summary>
    ''' Same cleanup as the customer grid, limited to order-level custom field values, because only
    ''' the customer handler touches match rules.
    ''' </summary>
    Private Sub UltraGridOrders_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles UltraGridOrders.BeforeRowsDeleted

        For i As Integer = 0 To e.Rows.Length - 1
            Dim cfv As New CustomFieldDataWrapper(New DataView(DataDataSet.CustomFieldData, "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Order & " AND CustomFieldID=" & e.Rows(i).Cells("CustomFieldID").Value, "", DataViewRowState.CurrentRows))
            cfv.DeleteAll()
        Next

    End Sub

    ''' <summary>
    ''' Removes the stored order-item values of each custom field being deleted for this job.
    ''' </summary>
    Private Sub UltraGridOrderItems_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles UltraGridOrderItems.BeforeRowsDeleted

        For i As Integer = 0 To e.Rows.Length - 1
            Dim cfv As New CustomFieldDataWrapper(New DataView(DataDataSet.CustomFieldData, "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.OrderItem & " AND CustomFieldID=" & e.Rows(i).Cells("CustomFieldID").Value, "", DataViewRowState.CurrentRows))
            cfv.DeleteAll()
        Next

    End Sub

    ''' <summary>
    ''' Removes the stored product values of each custom field being deleted for this job.
    ''' </summary>
    Private Sub UltraGridProducts_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles UltraGridProducts.BeforeRowsDeleted

        For i As Integer = 0 To e.Rows.Length - 1
            Dim cfv As New CustomFieldDataWrapper(New DataView(DataDataSet.CustomFieldData, "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Product & " AND CustomFieldID=" & e.Rows(i).Cells("CustomFieldID").Value, "", DataViewRowState.CurrentRows))
            cfv.DeleteAll()
        Next

    End Sub

    ''' <summary>
    ''' Shared by all four custom field grids. The lookup has no AppTable filter, so a name already
    ''' used in any section of the job is rejected, not just one used in the grid being edited.
    ''' </summary>
    Private Sub UltraGridCustomers_BeforeCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeCellUpdateEventArgs) Handles UltraGridCustomers.BeforeCellUpdate, UltraGridOrders.BeforeCellUpdate, UltraGridOrderItems.BeforeCellUpdate, UltraGridProducts.BeforeCellUpdate

        If e.Cell.Column.Key = "ImportField" Then
            ' Concatenating with an empty string turns a Nothing value into an empty string, so
            ' Replace cannot fail on it.
            Dim Newfield As String = "" & e.NewValue
            Dim fields() As DataDataSet.CustomFieldsRow = DataDataSet.CustomFields.Select("JobID=" & JobID & " AND ImportField='" & Newfield.Replace("'", "''") & "'")
            If fields.Length > 0 Then
                ' Only the first match is reported; its AppTable number is cast to AppTableType so
                ' the message shows the section name.
                Dim StrApp As String = CType(fields(0)("AppTable"), AppTableType).ToString
                MsgBox("Cannot use """ & Newfield & """ as a field name as its being used already in the """ & StrApp & """ section", _
                    MsgBoxStyle.Exclamation, "Duplicate Field")
                ' Cancelling leaves the cell with its previous value.
                e.Cancel = True
            End If
        End If

    End Sub

#End Region

    ''' <summary>
    ''' The extra fixed row that RefreshGrid appends to the source grid; its cells hold the target
    ''' field chosen for each file column. It is Nothing until a file has been loaded.
    ''' </summary>
    Private CsvFieldPickerRow As Infragistics.Win.UltraWinGrid.UltraGridRow

    ''' <summary>
    ''' Deletes every customer match rule of this job after confirmation.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' reset default fields
        If MsgBox("Are you sure you want to delete all defined match rules and restore the default settings?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirm") = MsgBoxResult.Yes Then
            Dim dv As New DataView(DataDataSet.CustomerMatchFields, "JobID=" & JobID, "", DataViewRowState.CurrentRows)
            ' The loop runs backwards because a deleted row leaves a CurrentRows view, which
            ' shifts later indexes; going forwards would skip every other row.
            For i As Integer = dv.Count - 1 To 0 Step -1
                dv.Item(i).Row.Delete()
            Next
        End If
    End Sub

    Private Sub UltraTabControl1_SelectedTabChanging(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangingEventArgs) Handles UltraTabControl1.SelectedTabChanging

        ' Runs before the tab changes, so the CustomFields case can veto the switch through
        ' e.Cancel.
        Select Case e.Tab.Key
            Case "CsvMapping"
                If (Not My.Settings.SuppressCsvMapperTips) Then
                    Dim c As New CsvMapperTips
                    ' The tips window is modeless and appears on each visit to the tab until the
                    ' setting suppresses it.
                    c.Show(Me)
                End If

            Case "CustomFields"
                If (Not My.Settings.HideCustomFieldsWarning) Then
                    Dim m As New CustomFieldsWarning
                    ' Any result other than OK, including closing the dialog, keeps the user on
                    ' the current tab.
                    If m.ShowDialog() <> DialogResult.OK Then
                        e.Cancel = True
                    ElseIf m.CheckBox1.Checked Then
                        My.Settings.HideCustomFieldsWarning = True
                        My.Settings.Save()
                    End If
                End If

            ' Rebuilt on every visit so that customer custom fields added since the last visit
            ' appear in the list. The list holds the customer fields, sorted by Name, followed by
            ' this job's customer custom fields.
            Case "CustomerMatchRules"
                ' must update the imported fields in customer match rules within import field column
                Dim ValueList As Infragistics.Win.ValueList = SharedCode.ValueListFromDataView(New DataView(SoiFieldList1.Fields, "SoiModule=" & SageSDOObjects.Sage.AppTableNumber.Customer, "Name", DataViewRowState.CurrentRows), "Name", "Name")
                Dim dv As New DataView(AppDataSet.CustomFields, "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Customer, "", DataViewRowState.CurrentRows)
                For Each dr As DataRowView In dv
                    ValueList.ValueListItems.Add(dr("ImportField"), "" & dr("ImportField"))
                Next
                UltraGridCustomerMatchRules.DisplayLayout.Bands(0).Columns("ImportField").ValueList = ValueList

        End Select
    End Sub

    ''' <summary>
    ''' Only the folder and file name are stored; the file itself is read in RefreshGrid.
    ''' </summary>
    Private Sub BtnOpenCsvFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOpenCsvFile.Click
        ' select CSV file
        OpenFileDialog1.Filter = "Import Files(*.CSV;*.XLS;*.XLSX;)|*.CSV;*.XLS;*.XLSX;|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            DirName = Path.GetDirectoryName(OpenFileDialog1.FileName)
            FileName = Path.GetFileName(OpenFileDialog1.FileName)
            ' The handler is attached here rather than with Handles, so toggling the check box
            ' before any file is chosen does not call RefreshGrid without a file name.
            AddHandler ChkFirstRowIsFieldNames.CheckedChanged, AddressOf ChkFirstRowIsFieldNames_CheckedChanged
            Button3.Enabled = True
            RefreshGrid()
        End If
    End Sub

    ''' <summary>
    ''' Returns False and shows a message at the first blank or duplicate header. Blank means empty
    ''' after Trim, but duplicates are compared untrimmed and case-sensitively: "Code","Code" fails,
    ''' while "Code","code" and "Code","Code " pass.
    ''' </summary>
    Function CsvColumnsAreValid(Headers() As String) As Boolean

        Dim s As New List(Of String)
        For Each hdr As String In Headers
            If hdr.Trim = "" Then
                MsgBox("At least one of the colum names is an empty string!", MsgBoxStyle.Exclamation, "Error")
                Return False
            Else
                If s.Contains(hdr) Then
                    MsgBox("Cannot open the file, the column """ & hdr & """ is duplicate in your file!", MsgBoxStyle.Exclamation, "Error")
                    Return False
                Else
                    s.Add(hdr)
                End If
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Picks a reader from the lower-cased extension, so .CSV and .csv are handled the same way;
    ''' any other extension leaves the table empty. TblCsvData is replaced only when the headers
    ''' pass validation.
    ''' </summary>
    Public Sub RefreshGrid()
        ' read and display the CSV data
        TblCsvData.Rows.Clear()
        TblCsvData.Columns.Clear()

        ' Starts as True, so files read without header names and unlisted extensions skip
        ' validation.
        Dim ColumnsAreValid As Boolean = True

        Select Case Path.GetExtension(FileName).ToLower
            Case ".csv"
                Dim rdr As New DataStreams.Csv.CsvReader(Path.Combine(DirName, FileName))
                Try
                    ' The whole file is read before the headers are checked, so a file with bad
                    ' headers is still read in full before being dropped.
                    Dim TblData As DataTable = rdr.ReadToEnd(ChkFirstRowIsFieldNames.Checked)

                    If ChkFirstRowIsFieldNames.Checked Then
                        ColumnsAreValid = CsvColumnsAreValid(rdr.Headers)
                    End If

                    If ColumnsAreValid Then
                        TblCsvData = TblData
                    End If

                Catch ex As Exception
                    ' Read errors in a CSV file are shown rather than raised; the Finally block
                    ' closes the reader in both cases.
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
                Finally
                    rdr.Close()
                End Try


            ' Unlike the CSV branch, this branch has no Try block, so a reader exception goes to
            ' the caller.
            Case ".xls"

                Dim rdr As New DataStreams.Xls.XlsReader(Path.Combine(DirName, FileName))
                rdr.Settings.HasHeaders = ChkFirstRowIsFieldNames.Checked
                ' Only the first worksheet is loaded.
                rdr.CurrentSheet = 0
                If ChkFirstRowIsFieldNames.Checked Then
                    ColumnsAreValid = CsvColumnsAreValid(rdr.Headers)
                End If

                If ColumnsAreValid Then
                    TblCsvData = rdr.Table
                End If

                rdr.Close()

            Case ".xlsx"

                Dim rdr As New DataStreams.Xlsx.XlsxReader(Path.Combine(DirName, FileName))
                rdr.Settings.HasHeaders = ChkFirstRowIsFieldNames.Checked
                rdr.CurrentSheet = 0
                If ChkFirstRowIsFieldNames.Checked Then
                    ColumnsAreValid = CsvColumnsAreValid(rdr.Headers)
                End If

                If ColumnsAreValid Then
                    TblCsvData = rdr.Table
                End If

                rdr.Close()

        End Select


        If ColumnsAreValid Then
            UltraGridCSVSourceFields.DataSource = TblCsvData.DefaultView

            ' AcceptChanges marks the added blank row as unchanged, so it does not count as a
            ' pending new row. The blank row is the last grid row and becomes the picker row.
            Dim NewRow As DataRow = TblCsvData.NewRow
            TblCsvData.Rows.Add(NewRow)
            TblCsvData.AcceptChanges()
            ' set the field picker cells
            CsvFieldPickerRow = UltraGridCSVSourceFields.Rows(UltraGridCSVSourceFields.Rows.Count - 1)
            CsvFieldPickerRow.Fixed = True
            CsvFieldPickerRow.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
            CsvFieldPickerRow.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
            For Each cell As Infragistics.Win.UltraWinGrid.UltraGridCell In CsvFieldPickerRow.Cells
                ' ButtonDisplayStyle belongs to the column, so the setting applies to that column
                ' in every row, not just the picker row.
                cell.Column.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
                cell.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
                cell.Activation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                cell.ValueList = Me.UltraDropDown1
            Next

            ' Each cell starts empty and editable. If the column name exactly matches a known
            ' target field, the cell maps to itself and is locked and greyed. Otherwise, a saved
            ' mapping for this job restores the chosen field. Example: a column named Col1 that is
            ' also a target field shows Col1 greyed; a column X with a saved mapping to Col1 shows
            ' Col1 and stays editable.
            For Each col As DataColumn In TblCsvData.Columns
                CsvFieldPickerRow.Cells.Item(col.ColumnName).Appearance.ForeColor = System.Drawing.Color.Empty
                CsvFieldPickerRow.Cells.Item(col.ColumnName).Activation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                CsvFieldPickerRow.Cells.Item(col.ColumnName).Value = System.DBNull.Value
                If AppFieldPicker.Tables("Fields").Select("FieldName='" & col.ColumnName.Replace("'", "''") & "'").Length > 0 Then
                    CsvFieldPickerRow.Cells.Item(col.ColumnName).Value = col.ColumnName
                    CsvFieldPickerRow.Cells.Item(col.ColumnName).Activation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
                    CsvFieldPickerRow.Cells.Item(col.ColumnName).Appearance.ForeColor = System.Drawing.Color.Silver
                Else
                    Dim CsvMapping As DataDataSet.CsvMappingRow() = AppDataSet.CsvMapping.Select("JobID=" & Job.JobID & " AND CsvField='" & col.ColumnName.Replace("'", "''") & "'")
                    If CsvMapping.Length > 0 Then
                        CsvFieldPickerRow.Cells.Item(col.ColumnName).Value = CsvMapping(0).SoiField
                    End If
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Reloads the file so that the grid and the header validation follow the new header setting.
    ''' </summary>
    Private Sub ChkFirstRowIsFieldNames_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RefreshGrid()
    End Sub

    ''' <summary>
    ''' Marks this job's CsvMapping rows as deleted and blanks every picker cell, including those
    ''' mapped automatically by name.
    ''' </summary>
    Private Sub BtnResetCsvMapping_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetCsvMapping.Click
        ' reset the csv mapping (delete from table)
        If MsgBox("This will clear all your field mappings, are you sure?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirm") = MsgBoxResult.Yes Then
            For Each dr As DataDataSet.CsvMappingRow In AppDataSet.CsvMapping.Select("JobID=" & Job.JobID)
                dr.Delete()
            Next
            ' The picker row does not exist until a file has been loaded.
            If Not CsvFieldPickerRow Is Nothing Then
                For Each cell As Infragistics.Win.UltraWinGrid.UltraGridCell In CsvFieldPickerRow.Cells
                    cell.Value = System.DBNull.Value
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empties the loaded data; DirName, FileName and the picker row field keep their values.
    ''' </summary>
    Private Sub BtnCloseFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCloseFile.Click
        TblCsvData.Rows.Clear()
        TblCsvData.Columns.Clear()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens the help file at the General topic.
        SharedCode.OpenHelpFileOnTopic("General.htm")
    End Sub

    Private Sub ChkAutoCreatePOP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkAutoCreatePOP.CheckedChanged
        ' you cannot re-use purchase orders if auto PO creation is disabled
        RefreshPOPCheckBoxes()
    End Sub

    Private Sub ChkReUsePOP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkReUsePOP.CheckedChanged
        RefreshPOPCheckBoxes()
    End Sub

    ''' <summary>
    ''' Purchase-order rules: re-use and sync both require auto-create, and re-use excludes sync.
    ''' With auto-create on and re-use on, sync is cleared and disabled; with auto-create on and
    ''' re-use off, sync is enabled; with auto-create off, both are cleared and disabled. Changing a
    ''' Checked value here raises CheckedChanged, which calls this method again, but the second pass
    ''' changes nothing, so it stops.
    ''' </summary>
    Public Sub RefreshPOPCheckBoxes()
        If ChkAutoCreatePOP.Checked Then
            ChkReUsePOP.Enabled = True
            ChkSyncSOPAndPOP.Enabled = True
            If ChkReUsePOP.Checked Then
                ' if we chose reuse PO then we cannot choose sync sop and pop
                ChkSyncSOPAndPOP.Checked = False
                ChkSyncSOPAndPOP.Enabled = False
            Else
                ' if we chose auto PO creation and not re use of PO then we can choose to sync PO and SO
                ChkSyncSOPAndPOP.Enabled = ChkAutoCreatePOP.Checked
            End If
        Else
            ChkReUsePOP.Checked = False
            ChkReUsePOP.Enabled = False
            ChkSyncSOPAndPOP.Checked = False
            ChkSyncSOPAndPOP.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Shows custom fields in bold in the picker dropdown, so they stand apart from the standard
    ''' fields.
    ''' </summary>
    Private Sub UltraDropDown1_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles UltraDropDown1.InitializeRow

        If Convert.ToBoolean(e.Row.Cells("IsCustomField").Value) Then
            e.Row.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
        Else
            e.Row.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.Default
        End If

    End Sub

End Class
