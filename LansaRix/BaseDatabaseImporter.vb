' Copies user-defined custom field values from an imported row into AppDataSet.CustomFieldData for
' the current Job. Each helper reads the CustomFields rows set up for the job and one AppTable
' kind (customer, order, order item or product). For each one whose ImportField names a column in
' the imported row, it adds a CustomFieldData row or overwrites the ImportValue of the first
' matching one. The result is an upsert keyed on JobID, the record key and CustomFieldID, so
' calling a helper twice for the same record updates the value rather than duplicating it. A
' row-changed handler lets a table being filled drive the shared Progress display.
Imports System.Resources

Public Class BaseDatabaseImporter
    Inherits BaseImporter

    ''' <summary>
    ''' Matches the DataTable.RowChanged signature so it can be attached to a table being filled.
    ''' Each row change advances Progress by one step, so the bar only ends full when
    ''' Progress.Maximum equals the number of changes raised.
    ''' </summary>
    Public Sub DataTable_RowChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        Progress.PerformStep(False)
    End Sub

    ''' <summary>
    ''' CustomerIDField names the column in ImportedRow that holds the customer key. That value is
    ''' both the lookup key and the CustomerID stored on a new CustomFieldData row.
    ''' </summary>
    Protected Sub ImportCustomFieldDataCustomers(ByVal ImportedRow As DataRow, ByVal CustomerIDField As String)
        ' Only current, non-deleted custom field definitions for this job and the customer
        ' AppTable are used, so an empty view writes nothing.
        Dim CFView As New DataView(AppDataSet.CustomFields, "JobID=" & Job.JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Customer, "", DataViewRowState.CurrentRows)
        If CFView.Count > 0 Then
            For Each CFRowView As DataRowView In CFView
                ' Concatenating with an empty string turns a DBNull ImportField into "", so
                ' definitions with no mapping fail the next test instead of throwing.
                Dim FieldName As String = "" & CFRowView("ImportField")
                If FieldName <> "" Then
                    ' A definition whose mapped column is absent from this source table is skipped
                    ' without raising a column error.
                    If ImportedRow.Table.Columns.Contains(FieldName) Then
                        ' Single quotes in the key are doubled for the Select filter literal, so
                        ' AB'C becomes 'AB''C'. Without this, an apostrophe would end the string
                        ' early and break the expression.
                        Dim ExistingRows() As DataRow = AppDataSet.CustomFieldData.Select("JobID=" & Job.JobID & " AND CustomerID='" & ImportedRow(CustomerIDField).ToString.Replace("'", "''") & "' AND CustomFieldID=" & CFRowView("CustomFieldID"))
                        ' With no match a row is added. With a match only ExistingRows(0) is
                        ' updated, so if duplicates already exist only the first one changes.
                        If ExistingRows.Length = 0 Then
                            Dim NewRow As DataDataSet.CustomFieldDataRow = AppDataSet.CustomFieldData.NewCustomFieldDataRow
                            NewRow.CustomerID = ImportedRow(CustomerIDField)
                            NewRow.AppTable = SageSDOObjects.Sage.AppTableNumber.Customer
                            NewRow.CustomFieldID = CFRowView("CustomFieldID")
                            ' A DBNull source value is stored as an empty string.
                            NewRow.ImportValue = "" & ImportedRow(FieldName)
                            NewRow.JobID = Job.JobID
                            AppDataSet.CustomFieldData.Rows.Add(NewRow)
                        Else
                            ExistingRows(0)("ImportValue") = "" & ImportedRow(FieldName)
                        End If
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same upsert as the customer version, keyed on the order key read from the OrderIDField
    ''' column and tagged with the order AppTable.
    ''' </summary>
    Protected Sub ImportCustomFieldDataOrders(ByVal ImportedRow As DataRow, ByVal OrderIDField As String)
        Dim CFView As New DataView(AppDataSet.CustomFields, "JobID=" & Job.JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Order, "", DataViewRowState.CurrentRows)
        If CFView.Count > 0 Then
            For Each CFRowView As DataRowView In CFView
                Dim FieldName As String = "" & CFRowView("ImportField")
                If FieldName <> "" Then
                    If ImportedRow.Table.Columns.Contains(FieldName) Then
                        Dim ExistingRows() As DataRow = AppDataSet.CustomFieldData.Select("JobID=" & Job.JobID & " AND OrderID='" & ImportedRow(OrderIDField).ToString.Replace("'", "''") & "' AND CustomFieldID=" & CFRowView("CustomFieldID"))
                        If ExistingRows.Length = 0 Then
                            Dim NewRow As DataDataSet.CustomFieldDataRow = AppDataSet.CustomFieldData.NewCustomFieldDataRow
                            NewRow.OrderID = ImportedRow(OrderIDField)
                            NewRow.AppTable = SageSDOObjects.Sage.AppTableNumber.Order
                            NewRow.CustomFieldID = CFRowView("CustomFieldID")
                            NewRow.ImportValue = "" & ImportedRow(FieldName)
                            NewRow.JobID = Job.JobID
                            AppDataSet.CustomFieldData.Rows.Add(NewRow)
                        Else
                            ExistingRows(0)("ImportValue") = "" & ImportedRow(FieldName)
                        End If
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' A line is identified by its order key plus product code. Two lines with the same product in
    ''' one order therefore share one CustomFieldData row per field.
    ''' </summary>
    Protected Sub ImportCustomFieldDataOrderItems(ByVal ImportedRow As DataRow, ByVal OrderIDField As String, ByVal ProductCodeField As String)
        Dim CFView As New DataView(AppDataSet.CustomFields, "JobID=" & Job.JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.OrderItem, "", DataViewRowState.CurrentRows)
        If CFView.Count > 0 Then
            For Each CFRowView As DataRowView In CFView
                Dim FieldName As String = "" & CFRowView("ImportField")
                If FieldName <> "" Then
                    If ImportedRow.Table.Columns.Contains(FieldName) Then
                        ' The product code part of the key is read from the column named
                        ' ProductCode, so ImportedRow must have that column or the indexer throws.
                        Dim ExistingRows() As DataRow = AppDataSet.CustomFieldData.Select("JobID=" & Job.JobID & " AND OrderID='" & ImportedRow(OrderIDField).ToString.Replace("'", "''") & "' AND ProductCode='" & ImportedRow("ProductCode").ToString.Replace("'", "''") & "' AND CustomFieldID=" & CFRowView("CustomFieldID"))
                        If ExistingRows.Length = 0 Then
                            Dim NewRow As DataDataSet.CustomFieldDataRow = AppDataSet.CustomFieldData.NewCustomFieldDataRow
                            NewRow.OrderID = ImportedRow(OrderIDField)
                            NewRow.ProductCode = ImportedRow("ProductCode")
                            NewRow.AppTable = SageSDOObjects.Sage.AppTableNumber.OrderItem
                            NewRow.CustomFieldID = CFRowView("CustomFieldID")
                            NewRow.ImportValue = "" & ImportedRow(FieldName)
                            NewRow.JobID = Job.JobID
                            AppDataSet.CustomFieldData.Rows.Add(NewRow)
                        Else
                            ' This branch copies the raw value without the empty-string
                            ' concatenation, so a DBNull source value is stored as DBNull here.
                            ExistingRows(0)("ImportValue") = ImportedRow(FieldName)
                        End If
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Product values use the same key as order lines (job, order key, ProductCode, field) and
    ''' differ only in the Product AppTable tag. Product values are therefore kept per order, not
    ''' once per product.
    ''' </summary>
    Protected Sub ImportCustomFieldDataProducts(ByVal ImportedRow As DataRow, ByVal OrderIDField As String, ByVal ProductCodeField As String)
        Dim CFView As New DataView(AppDataSet.CustomFields, "JobID=" & Job.JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Product, "", DataViewRowState.CurrentRows)
        If CFView.Count > 0 Then
            For Each CFRowView As DataRowView In CFView
                Dim FieldName As String = "" & CFRowView("ImportField")
                If FieldName <> "" Then
                    If ImportedRow.Table.Columns.Contains(FieldName) Then
                        Dim ExistingRows() As DataRow = AppDataSet.CustomFieldData.Select("JobID=" & Job.JobID & " AND OrderID='" & ImportedRow(OrderIDField).ToString.Replace("'", "''") & "' AND ProductCode='" & ImportedRow("ProductCode").ToString.Replace("'", "''") & "' AND CustomFieldID=" & CFRowView("CustomFieldID"))
                        If ExistingRows.Length = 0 Then
                            Dim NewRow As DataDataSet.CustomFieldDataRow = AppDataSet.CustomFieldData.NewCustomFieldDataRow
                            NewRow.OrderID = ImportedRow(OrderIDField)
                            NewRow.ProductCode = ImportedRow("ProductCode")
                            NewRow.AppTable = SageSDOObjects.Sage.AppTableNumber.Product
                            NewRow.CustomFieldID = CFRowView("CustomFieldID")
                            NewRow.ImportValue = "" & ImportedRow(FieldName)
                            NewRow.JobID = Job.JobID
                            AppDataSet.CustomFieldData.Rows.Add(NewRow)
                        Else
                            ExistingRows(0)("ImportValue") = ImportedRow(FieldName)
                        End If
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' These are LINQ to DataSet sequences over field-mapping rows. They are evaluated each time
    ''' they are enumerated, so they reflect the FieldMappings rows present at that moment.
    ''' </summary>
    Public CustomerMapping As EnumerableRowCollection(Of DataDataSet.FieldMappingsRow)
    Public OrderMapping As EnumerableRowCollection(Of DataDataSet.FieldMappingsRow)
    Public OrderItemMapping As EnumerableRowCollection(Of DataDataSet.FieldMappingsRow)

End Class
