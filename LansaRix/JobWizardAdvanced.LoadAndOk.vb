' Sets up and saves an advanced job-settings dialog for the job whose JobID is set before the form
' loads. The Load handler points binding sources, grid defaults, value lists and a field picker at
' that job's rows in the shared AppDataSet. It also enables or disables panels according to the
' job's InsertAs, customer association type, detected SageVersion and SageProgramType.
' OK_Button_Click first validates the custom fields. When CSV source columns exist, it rebuilds
' the job's CsvMapping rows and checks required fields. It then writes the default-value grid back
' into DefaultValues and sets DialogResult to OK. Cancel only sets the dialog result, and deleting
' a customer match rule also clears its linked CustomFieldData rows.
Partial Public Class JobWizardAdvanced
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The order of steps matters: DataDataSet is assigned first because the later views read from
    ''' it. The InsertAs switch runs before the program-type switch, so the program type can still
    ''' disable GrpPOPOptions. The field list rows are deleted before the OK handler enumerates
    ''' them.
    ''' </summary>
    Private Sub JobWizardAdvanced_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' After this assignment, DataDataSet and AppDataSet name the same object, so views built
        ' on either one below read the same CustomFields table.
        DataDataSet = AppDataSet
        ' Each binding source takes its view's filter first: Mono's BindingSource otherwise sets
        ' the view's RowFilter to its own empty one, and the view then shows every row.
        JobsBindingSource.Filter = JobRecord.RowFilter
        JobsBindingSource.DataSource = JobRecord
        ' Takes the first Jobs row matching JobID. If no row matches, indexing the empty array
        ' throws, so JobID must exist before the form is shown.
        Job = AppDataSet.Jobs.Select("JobID=" & JobID)(0)

        ' Probes the company data only when no version is known yet and the job has a data path.
        ' Any failure is swallowed and leaves SageVersion at 0. For example, with SageVersion 0
        ' and an empty path nothing is probed, SageVersion stays 0, and the custom field tab below
        ' is disabled with the warning shown.
        If SageVersion = 0 AndAlso Not Job.SageAccDataPath = "" Then
            Try
                Dim TmpSageConnector As New SageSDOObjects.Sage.SageConnector
                TmpSageConnector.CompanyPath = Job.SageAccDataPath
                SageVersion = TmpSageConnector.Version
            Catch ex As Exception
            End Try
        End If


        ' The comparison ignores case through ToUpper, so "use existing" also disables the panel.
        ' Every other value, including an empty string, enables it.
        If Job.CustomerAssociationType.ToUpper = "USE EXISTING" Then
            PanelCustomerMatchFields.Enabled = False
        Else
            PanelCustomerMatchFields.Enabled = True
        End If

        ' The two order/invoice cases enable the same three panels. An InsertAs value that matches
        ' none of the cases leaves the panels in their designer state.
        Select Case Job.InsertAs.ToUpper
            Case "PURCHASE ORDER (POP)"
                GrpPayment.Enabled = False
                PanelGlobeNomCode.Enabled = False
                GrpPOPOptions.Enabled = False
            Case "SALES ORDER (SOP)"
                GrpPayment.Enabled = True
                PanelGlobeNomCode.Enabled = True
                GrpPOPOptions.Enabled = True
            Case "INVOICE"
                GrpPayment.Enabled = True
                PanelGlobeNomCode.Enabled = True
                GrpPOPOptions.Enabled = True
        End Select

        ' Appends to the existing caption. A failed or skipped probe therefore shows version 0.
        Me.Text &= ": Sage Data Version " & SageVersion

        ' All four custom field grids follow one pattern. Each binding source and its DataView get
        ' the identical filter string. For example, JobID 7 gives "JobID=7 AND AppTable=" followed
        ' by the numeric value of that grid's AppTableNumber member.
        If SageVersion > 0 Then
            'configure custom field data grids
            CustomerBindingSource.Filter = "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Customer
            CustomerBindingSource.DataSource = New DataView(DataDataSet.CustomFields, "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Customer, _
                                                      "", DataViewRowState.CurrentRows)
            OrdersBindingSource.Filter = "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Order
            OrdersBindingSource.DataSource = New DataView(DataDataSet.CustomFields, "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Order, _
                                                     "", DataViewRowState.CurrentRows)
            OrderItemsBindingSource.Filter = "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.OrderItem
            OrderItemsBindingSource.DataSource = New DataView(DataDataSet.CustomFields, "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.OrderItem, _
                                                     "", DataViewRowState.CurrentRows)
            ProductsBindingSource.Filter = "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Product
            ProductsBindingSource.DataSource = New DataView(DataDataSet.CustomFields, "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Product, _
                                                    "", DataViewRowState.CurrentRows)

            'set extra default properties for each data grid so that new rows get bound to the correct data (easier than doing it in code!)
            UltraGridCustomers.DisplayLayout.Bands(0).Columns("AppTable").DefaultCellValue = SageSDOObjects.Sage.AppTableNumber.Customer
            ' A new row without these defaults would not match the view's RowFilter and would drop
            ' out of the grid as soon as it was committed.
            UltraGridCustomers.DisplayLayout.Bands(0).Columns("JobID").DefaultCellValue = JobID

            ' Offers only field definitions whose SageVersion is at or below the detected one.
            ' With version 15, entries marked 15 or lower are listed and entries marked 16 are
            ' hidden. The list displays Description and stores ID.
            UltraGridCustomers.DisplayLayout.Bands(0).Columns("SageField").ValueList = ValueListFromDataView(New DataView(SageFieldInfoDataSet.SageFieldInfo, "SageVersion<=" & SageVersion & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Customer, "Description", DataViewRowState.CurrentRows), "Description", "ID")

            UltraGridOrders.DisplayLayout.Bands(0).Columns("AppTable").DefaultCellValue = SageSDOObjects.Sage.AppTableNumber.Order
            UltraGridOrders.DisplayLayout.Bands(0).Columns("JobID").DefaultCellValue = JobID
            UltraGridOrders.DisplayLayout.Bands(0).Columns("SageField").ValueList = ValueListFromDataView(New DataView(SageFieldInfoDataSet.SageFieldInfo, "SageVersion<=" & SageVersion & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Order, "Description", DataViewRowState.CurrentRows), "Description", "ID")
            UltraGridOrderItems.DisplayLayout.Bands(0).Columns("AppTable").DefaultCellValue = SageSDOObjects.Sage.AppTableNumber.OrderItem
            UltraGridOrderItems.DisplayLayout.Bands(0).Columns("JobID").DefaultCellValue = JobID
            UltraGridOrderItems.DisplayLayout.Bands(0).Columns("SageField").ValueList = ValueListFromDataView(New DataView(SageFieldInfoDataSet.SageFieldInfo, "SageVersion<=" & SageVersion & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.OrderItem, "Description", DataViewRowState.CurrentRows), "Description", "ID")

            UltraGridProducts.DisplayLayout.Bands(0).Columns("AppTable").DefaultCellValue = SageSDOObjects.Sage.AppTableNumber.Product
            UltraGridProducts.DisplayLayout.Bands(0).Columns("JobID").DefaultCellValue = JobID
            UltraGridProducts.DisplayLayout.Bands(0).Columns("SageField").ValueList = ValueListFromDataView(New DataView(SageFieldInfoDataSet.SageFieldInfo, "SageVersion<=" & SageVersion & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Product, "Description", DataViewRowState.CurrentRows), "Description", "ID")

            UltraTabControlCustomFields.Enabled = True
            LblCustomFieldWarning.Visible = False
        Else
            UltraTabControlCustomFields.Enabled = False
            LblCustomFieldWarning.Visible = True
        End If

        ' Customer match fields are filtered by job only, with no AppTable condition. The filter
        ' is again set before the data source.
        CustomerMatchFieldsBindingSource.Filter = "JobID=" & JobID
        CustomerMatchFieldsBindingSource.DataSource = New DataView(DataDataSet.CustomerMatchFields, "JobID=" & JobID, "", DataViewRowState.CurrentRows)
        'rule value list - used for custom fields as well as sage fields
        Dim RuleFieldValueList As Infragistics.Win.ValueList
        ' Builds the rule list from the customer-module fields of SoiFieldList1, using Name as
        ' both text and value. The loop below then appends the job's customer custom fields, with
        ' ImportField as both text and value.
        RuleFieldValueList = ValueListFromDataView(New DataView(SoiFieldList1.Fields, "SoiModule=" & SageSDOObjects.Sage.AppTableNumber.Customer, "Name", DataViewRowState.CurrentRows), "Name", "Name")

        'add custom fields to match field value list
        Dim MyCustomFields = New DataView(AppDataSet.CustomFields, "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Customer, "", DataViewRowState.CurrentRows)
        For Each CustomField As DataRowView In MyCustomFields
            RuleFieldValueList.ValueListItems.Add(CustomField("ImportField"), CustomField("ImportField"))
        Next

        'customer match rules
        UltraGridCustomerMatchRules.DisplayLayout.Bands(0).Columns("JobID").DefaultCellValue = JobID
        ' The ImportField column uses the combined list built above, so rules can name either a
        ' standard field or a customer custom field.
        UltraGridCustomerMatchRules.DisplayLayout.Bands(0).Columns("ImportField").ValueList = RuleFieldValueList
        ' Unlike the custom field grids, this SageField list is filtered only by AppTable and not
        ' by SageVersion. It therefore lists customer field definitions for every version, and it
        ' is filled even when SageVersion is 0.
        UltraGridCustomerMatchRules.DisplayLayout.Bands(0).Columns("SageField").ValueList = ValueListFromDataView(New DataView(SageFieldInfoDataSet.SageFieldInfo, "AppTable=" & SageSDOObjects.Sage.AppTableNumber.Customer, "Description", DataViewRowState.CurrentRows), "Description", "ID")


        'add things to FieldPicker components data table, for filter rules etc.

        'add an empty field
        Dim FieldRow As DataRow
        ' The first picker row has empty Section, FieldName and DisplayText, which gives the
        ' picker a blank choice.
        FieldRow = AppFieldPicker.Tables("Fields").NewRow()
        FieldRow("Section") = ""
        FieldRow("FieldName") = ""
        FieldRow("DisplayText") = ""
        AppFieldPicker.Tables("Fields").Rows.Add(FieldRow)

        'make a dataset to imitate sage data
        Dim FakeSageData As New DsOrders
        ' The DsOrders instance is only read for its column names. Each Customers column becomes a
        ' Customer-section picker entry whose name and display text are the column name.
        For Each Col As DataColumn In FakeSageData.Customers.Columns
            FieldRow = AppFieldPicker.Tables("Fields").NewRow()
            FieldRow("Section") = "Customer"
            FieldRow("FieldName") = Col.ColumnName
            FieldRow("DisplayText") = Col.ColumnName
            AppFieldPicker.Tables("Fields").Rows.Add(FieldRow)
        Next

        ' Each custom field is added inside its own Try, so a failure on one row skips that field
        ' and the loop continues. Only these custom rows set IsCustomField. Rows taken from
        ' columns leave it at its default.
        For Each CustomField As DataRowView In MyCustomFields
            Try
                FieldRow = AppFieldPicker.Tables("Fields").NewRow()
                FieldRow("Section") = "Customer"
                FieldRow("FieldName") = CustomField("ImportField").ToString
                FieldRow("DisplayText") = CustomField("ImportField").ToString
                FieldRow("IsCustomField") = True
                AppFieldPicker.Tables("Fields").Rows.Add(FieldRow)

            Catch ex As Exception
            End Try
        Next

        ' Order-section entries follow the same pattern: first the DsOrders Orders columns, then
        ' the job's order custom fields.
        For Each Col As DataColumn In FakeSageData.Orders.Columns
            FieldRow = AppFieldPicker.Tables("Fields").NewRow()
            FieldRow("Section") = "Order"
            FieldRow("FieldName") = Col.ColumnName
            FieldRow("DisplayText") = Col.ColumnName
            AppFieldPicker.Tables("Fields").Rows.Add(FieldRow)
        Next

        Dim MyCustomFieldsOrder = New DataView(AppDataSet.CustomFields, "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Order, "", DataViewRowState.CurrentRows)
        For Each CustomField As DataRowView In MyCustomFieldsOrder
            Try
                FieldRow = AppFieldPicker.Tables("Fields").NewRow()
                FieldRow("Section") = "Order"
                FieldRow("FieldName") = CustomField("ImportField").ToString
                FieldRow("DisplayText") = CustomField("ImportField").ToString
                FieldRow("IsCustomField") = True
                AppFieldPicker.Tables("Fields").Rows.Add(FieldRow)

            Catch ex As Exception
            End Try
        Next

        ' OrderItem-section entries come from the DsOrders OrderItems columns, followed by the
        ' job's order-item custom fields.
        For Each Col As DataColumn In FakeSageData.OrderItems.Columns
            FieldRow = AppFieldPicker.Tables("Fields").NewRow()
            FieldRow("Section") = "OrderItem"
            FieldRow("FieldName") = Col.ColumnName
            FieldRow("DisplayText") = Col.ColumnName
            AppFieldPicker.Tables("Fields").Rows.Add(FieldRow)
        Next

        Dim MyCustomFieldsOrderItem = New DataView(AppDataSet.CustomFields, "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.OrderItem, "", DataViewRowState.CurrentRows)
        For Each CustomField As DataRowView In MyCustomFieldsOrderItem
            Try
                FieldRow = AppFieldPicker.Tables("Fields").NewRow()
                FieldRow("Section") = "OrderItem"
                FieldRow("FieldName") = CustomField("ImportField").ToString
                FieldRow("DisplayText") = CustomField("ImportField").ToString
                FieldRow("IsCustomField") = True
                AppFieldPicker.Tables("Fields").Rows.Add(FieldRow)

            Catch ex As Exception
            End Try
        Next

        ' The Product section gets only the job's product custom fields. No DsOrders table is read
        ' for it.
        Dim MyCustomFieldsProduct = New DataView(AppDataSet.CustomFields, "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Product, "", DataViewRowState.CurrentRows)
        For Each CustomField As DataRowView In MyCustomFieldsProduct
            Try
                FieldRow = AppFieldPicker.Tables("Fields").NewRow()
                FieldRow("Section") = "Product"
                FieldRow("FieldName") = CustomField("ImportField").ToString
                FieldRow("DisplayText") = CustomField("ImportField").ToString
                FieldRow("IsCustomField") = True
                AppFieldPicker.Tables("Fields").Rows.Add(FieldRow)

            Catch ex As Exception
            End Try
        Next

        ' Clears any designer sort and then sorts the picker by Section and then DisplayText.
        ' Passing False means ascending for both columns.
        UltraDropDown1.DisplayLayout.Bands(0).SortedColumns.Clear()
        UltraDropDown1.DisplayLayout.Bands(0).SortedColumns.Add("Section", False)
        UltraDropDown1.DisplayLayout.Bands(0).SortedColumns.Add("DisplayText", False)

        ' The column count of this grid later decides whether OK_Button_Click rebuilds the CSV
        ' mapping and runs the required-field check.
        UltraGridCSVSourceFields.DataSource = TblCsvData.DefaultView


        ' For InstantAccounts, GrpPOPOptions keeps whatever the InsertAs switch set. Accounts and
        ' InstantSIM disable it whatever the InsertAs value is.
        Select Case SageProgramType
            Case SageSDOObjects.Sage.ProgramType.InstantAccounts
            Case SageSDOObjects.Sage.ProgramType.Accounts, SageSDOObjects.Sage.ProgramType.InstantSIM
                GrpPOPOptions.Enabled = False
        End Select

        ' Only InstantSIM disables CheckBox10. The empty cases leave it as designed.
        Select Case SageProgramType
            Case SageSDOObjects.Sage.ProgramType.InstantSIM
                CheckBox10.Enabled = False
            Case SageSDOObjects.Sage.ProgramType.InstantAccounts
            Case SageSDOObjects.Sage.ProgramType.Accounts

        End Select

        'set up default field/value info in grid

        Dim Defaults As New DataView(AppDataSet.DefaultValues, "JobID=" & JobID, "", DataViewRowState.CurrentRows)
        ' Uses the same filter-before-source order as the other binding sources, so the job filter
        ' survives the binding.
        BsDefaultValues.Filter = Defaults.RowFilter
        BsDefaultValues.DataSource = Defaults

        'remove customerid and orderid from lists, they will almost certainly be overridden when importing from another order system
        For Each Row As SOIFieldList.FieldsRow In SoiFieldList1.Fields.Select("Name='CustomerID' OR Name='OrderID'")
            Row.Delete()
        Next
        SoiFieldList1.AcceptChanges()

        'populate default values grids
        For Each CustomerSoiRow As Infragistics.Win.UltraWinGrid.UltraGridRow In GridCustomerSoiFields.Rows
            ' For each child row of the default-value grid, this looks up a saved DefaultValues
            ' row with the same SoiModule, Name and JobID, and copies its value into the cell.
            ' Rows with no saved match are left unchanged.
            For Each DefaultValueRow As Infragistics.Win.UltraWinGrid.UltraGridRow In CustomerSoiRow.ChildBands(0).Rows
                Dim ThisDefaultValueRow = (From ThisRow In AppDataSet.DefaultValues Where ThisRow.SoiModule = DefaultValueRow.Cells("SoiModule").Value AndAlso ThisRow.FieldName = DefaultValueRow.Cells("Name").Value AndAlso ThisRow.JobID = JobID).FirstOrDefault
                If ThisDefaultValueRow IsNot Nothing Then
                    DefaultValueRow.Cells("DefaultValue").Value = ThisDefaultValueRow.DefaultValue
                End If
            Next
        Next

        ' Sizes the columns only from the rows currently visible, not from every row in the band.
        UltraGridOrders.DisplayLayout.Bands(0).PerformAutoResizeColumns(False, Infragistics.Win.UltraWinGrid.PerformAutoSizeType.VisibleRows)
        UltraGridOrderItems.DisplayLayout.Bands(0).PerformAutoResizeColumns(False, Infragistics.Win.UltraWinGrid.PerformAutoSizeType.VisibleRows)
    End Sub
    ''' <summary>
    ''' Checks run in order: custom field completeness, then CSV mapping and required fields, then
    ''' the default-value save. Each Exit Sub leaves the dialog open with DialogResult unset.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim ThisJobRow = (From Rows In AppDataSet.Jobs Where Rows.JobID = JobID).FirstOrDefault

        'only accept if required custom fields are all OK
        'check match rules for missing or empty data
        Dim CustomFieldRecords = DataDataSet.CustomFields.Select("JobID=" & JobID)
        For Each CustomFieldRow As DataDataSet.CustomFieldsRow In CustomFieldRecords
            If CustomFieldRow.ImportField.Trim = "" Or CustomFieldRow.Item("SageField") Is System.DBNull.Value Then
                MsgBox("At least one of your custom fields is not defined correcly, values for both Import Field and Sage Field are required", MsgBoxStyle.Exclamation, "Custom Fields Invalid")
                Exit Sub
            End If
        Next

        'make sure required fields are mapped
        If UltraGridCSVSourceFields.DisplayLayout.Bands(0).Columns.Count > 0 Then
            ' The job's old mappings are deleted first so the rebuild does not duplicate them.
            ' Select returns only current rows, so the later mapping lookups ignore these deleted
            ' rows. Once rebuilt, the mapping stays in AppDataSet even if the required-field check
            ' below then exits.
            Dim OldMappingRows() = AppDataSet.CsvMapping.Select("JobID=" & ThisJobRow.JobID)
            For Each OldRow As DataDataSet.CsvMappingRow In OldMappingRows
                OldRow.Delete()
            Next
            ' Each cell's column key is a CSV column name, and its value is the chosen field name.
            ' For example, column "Email" with value "EmailAddress" adds a mapping with CsvField
            ' Email and SoiField EmailAddress. Null or empty cells add nothing.
            For Each Cell As Infragistics.Win.UltraWinGrid.UltraGridCell In CsvFieldPickerRow.Cells
                If Not Cell.Value Is System.DBNull.Value AndAlso Not Cell.Value.ToString = "" Then
                    Dim NewRow As DataDataSet.CsvMappingRow
                    NewRow = AppDataSet.CsvMapping.NewCsvMappingRow
                    NewRow.JobID = ThisJobRow.JobID
                    NewRow.SoiField = Cell.Value.ToString
                    NewRow.CsvField = Cell.Column.Key
                    AppDataSet.CsvMapping.AddCsvMappingRow(NewRow)
                End If
            Next

            'make sure all required fields are mapped
            Dim MissingRequiredFields As String = ""
            For Each FieldRow As SOIFieldList.FieldsRow In SoiFieldList1.Fields
                ' A field counts as unmapped only when all three conditions hold: it is
                ' ImportRequired, the CSV has no column of the same name, and no mapping names it.
                ' A required "Postcode" is therefore satisfied by a CSV column called Postcode
                ' even without a mapping row.
                If FieldRow.ImportRequired AndAlso Not TblCsvData.Columns.Contains(FieldRow.Name) AndAlso AppDataSet.CsvMapping.Select("JobID=" & ThisJobRow.JobID & " AND SoiField='" & FieldRow.Name & "'").Length = 0 Then
                    ' Only the Customers and OrderItems modules are checked. Fields of any other
                    ' module are skipped.
                    Select Case FieldRow.SoiModule
                        Case AppTableType.Customers
                            ' When the job fills missing customer data from the accounts data,
                            ' unmapped customer fields are accepted.
                            If ThisJobRow.GetMissingCustomerDataFromSage = True Then
                                Continue For
                            End If

                            'ignore if there is a default value set
                            For Each CustomerSoiRow As Infragistics.Win.UltraWinGrid.UltraGridRow In GridCustomerSoiFields.Rows
                                For Each DefaultValueRow As Infragistics.Win.UltraWinGrid.UltraGridRow In CustomerSoiRow.ChildBands(0).Rows
                                    If CInt(DefaultValueRow.Cells("SoiModule").Value) = FieldRow.SoiModule And DefaultValueRow.Cells("Name").Text = FieldRow.Name And DefaultValueRow.Cells("DefaultValue").Text = "" Then
                                        MissingRequiredFields &= FieldRow.Name & vbCrLf
                                    End If
                                Next
                            Next

                        Case AppTableType.OrderItems
                            ' Mirrors the customer case, using the product flag and the same grid
                            ' search.
                            If ThisJobRow.GetMissingProductDataFromSage = True Then
                                Continue For
                            Else
                                'ignore if there is a default value set
                                For Each CustomerSoiRow As Infragistics.Win.UltraWinGrid.UltraGridRow In GridCustomerSoiFields.Rows
                                    For Each DefaultValueRow As Infragistics.Win.UltraWinGrid.UltraGridRow In CustomerSoiRow.ChildBands(0).Rows
                                        If CInt(DefaultValueRow.Cells("SoiModule").Value) = FieldRow.SoiModule And DefaultValueRow.Cells("Name").Text = FieldRow.Name And DefaultValueRow.Cells("DefaultValue").Text = "" Then
                                            MissingRequiredFields &= FieldRow.Name & vbCrLf
                                        End If
                                    Next
                                Next
                            End If
                        Case Else
                            Continue For
                    End Select


                End If
            Next
            ' An empty string means nothing was reported, so execution falls through to saving the
            ' default values.
            If MissingRequiredFields = "" Then
                'continue to save default values if present
            Else
                MsgBox("Required fields not mapped, missing fields are:" & vbCrLf & vbCrLf & MissingRequiredFields, MsgBoxStyle.Exclamation, "Required Fields")
                Exit Sub
            End If
        End If

        'load default values grid
        For Each CustomerSoiRow As Infragistics.Win.UltraWinGrid.UltraGridRow In GridCustomerSoiFields.Rows
            For Each DefaultValueRow As Infragistics.Win.UltraWinGrid.UltraGridRow In CustomerSoiRow.ChildBands(0).Rows
                Dim ThisDefaultValueRow = (From ThisRow In AppDataSet.DefaultValues Where ThisRow.SoiModule = DefaultValueRow.Cells("SoiModule").Value AndAlso ThisRow.FieldName = DefaultValueRow.Cells("Name").Value AndAlso ThisRow.JobID = JobID).FirstOrDefault
                If ThisDefaultValueRow IsNot Nothing Then
                    If DefaultValueRow.Cells("DefaultValue").Text <> "" Then
                        ThisDefaultValueRow.DefaultValue = DefaultValueRow.Cells("DefaultValue").Value
                    Else
                        ThisDefaultValueRow.Delete()
                    End If
                Else
                    If DefaultValueRow.Cells("DefaultValue").Text <> "" Then
                        ThisDefaultValueRow = AppDataSet.DefaultValues.NewDefaultValuesRow
                        ThisDefaultValueRow.JobID = JobID
                        ThisDefaultValueRow.SoiModule = DefaultValueRow.Cells("SoiModule").Text
                        ThisDefaultValueRow.FieldName = DefaultValueRow.Cells("Name").Text
                        ThisDefaultValueRow.DefaultValue = DefaultValueRow.Cells("DefaultValue").Text
                        AppDataSet.DefaultValues.AddDefaultValuesRow(ThisDefaultValueRow)
                    End If
                End If
            Next
        Next

        ' Setting DialogResult on a form shown with ShowDialog closes it and returns OK to the
        ' caller.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Only sets the result. No code shown here reverts the rows the dialog edited in AppDataSet.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Runs before the grid removes the rows, so each row's CustomFieldID can still be read.
    ''' </summary>
    Private Sub UltraGridCustomerMatchRules_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles UltraGridCustomerMatchRules.BeforeRowsDeleted
        'make sure linked custom data records are deleted
        For Index As Integer = 0 To e.Rows.Length - 1
            ' For each row being deleted, this builds a view of CustomFieldData filtered to this
            ' job, the Customer app table and that row's CustomFieldID, then calls DeleteAll on
            ' the wrapper. For example, JobID 3 and CustomFieldID 12 give a filter ending "AND
            ' CustomFieldID=12".
            Dim ThisDeletionAssistant As New CustomFieldDataWrapper(New DataView(DataDataSet.CustomFieldData, "JobID=" & JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Customer & " AND CustomFieldID=" & e.Rows(Index).Cells("CustomFieldID").Value, "", DataViewRowState.CurrentRows))
            ThisDeletionAssistant.DeleteAll()
        Next
    End Sub

End Class
