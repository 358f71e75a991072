' Merges a flat table from a CSV or Excel file into the shared Customers, Orders and OrderItems
' tables for the current Job, with one source row per order line. AddFlatDataToOrders first
' normalises the table by renaming columns per the job's CsvMapping, dropping blank rows and
' applying defaults. It then checks required columns and key values, and on failure shows a
' ValidationResult dialog and returns False. For valid rows, the first row of an order not yet in
' Orders upserts its customer, creates the order and creates every line with that OrderID, then
' applies discounts.
Imports System.Data.SqlClient

Public Class BaseFlatFileImporter
    Inherits BaseImporter

    ''' <summary>
    ''' Returns True when the merge completes. NotifyOrderList is ByRef and gets "," plus each newly
    ''' created OrderID appended, so an empty list becomes ",1001,1002".
    ''' </summary>
    Public Function AddFlatDataToOrders(ByVal Tbl As DataTable, Optional ByVal MapProgress As Boolean = True, Optional ByRef NotifyOrderList As String = "") As Boolean
        MainModule.DebugLogEvent("BaseFlatFileImporter.AddFlatDataToOrders Start, Job=" & Job.JobName, Job, False)

        'start adding 30/03/2010 for price and quantity csv problem when imported to soi invoice required tables
        Dim rowsMapping As DataRow() = MainModule.AppDataSet.CsvMapping.Select("JobID=" & Job.JobID)

        For i As Integer = 0 To rowsMapping.Length - 1
            Dim rowMapping As DataDataSet.CsvMappingRow = rowsMapping(i)

            ' The rename is skipped when the names differ only by case, or when the file lacks the
            ' source column. It is also skipped when the target name already exists, because a
            ' duplicate column name would make the rename throw.
            If rowMapping.CsvField.ToLower() <> rowMapping.SoiField.ToLower() Then
                If Tbl.Columns.Contains(rowMapping.CsvField) = True Then
                    If Tbl.Columns.Contains(rowMapping.SoiField) = False Then

                        Tbl.Columns(rowMapping.CsvField).ColumnName = rowMapping.SoiField

                    End If
                End If
            End If
        Next

        'End add 30/03/2010 for price and quantity csv problem when imported to soi invoice required tables

        'Remove any rows with nothing in them
        For RowIndex As Integer = Tbl.Rows.Count - 1 To 0 Step -1
            ' Rows are walked from the end because Delete removes a newly added row at once, which
            ' would shift the indexes of rows not yet visited. A row counts as empty when every
            ' column trims to "".
            Dim RowEmpty As Boolean = True
            For Each Col As DataColumn In Tbl.Columns
                If Tbl.Rows(RowIndex)(Col.ColumnName).ToString.Trim() <> "" Then
                    RowEmpty = False
                    Exit For
                End If
            Next
            If RowEmpty Then
                Tbl.Rows(RowIndex).Delete()
            End If
        Next
        ' Commits the deletions so rows only marked Deleted leave the collection; reading a field
        ' of a deleted row below would throw.
        Tbl.AcceptChanges()

        ApplyDefaultValuesToTable(Tbl)

        'Validation Check
        'Now check that we have all minimum required fields in the datatable at this point
        'If not return an error and cancel the import
        Dim MissingFields As New ArrayList
        For Each CheckField As String In SharedCode.RequiredFields
            Dim Found As Boolean = False

            For Each Col As DataColumn In Tbl.Columns
                If Col.ColumnName.ToLower() = CheckField.ToLower() Then
                    Found = True
                    Exit For
                End If
            Next
            If Found = False Then
                ' Customer address fields and product description and price may be absent when the
                ' job fetches that data from Sage. Every other required name that is not found is
                ' reported.
                Select Case CheckField.ToLower
                    Case "contactname", "address1", "town"
                        If Job.GetMissingCustomerDataFromSage Then
                            'this field may no longer be required as missing customer data was obtained from Sage
                        Else
                            MissingFields.Add(CheckField)
                        End If
                    Case "description", "price"
                        If Job.GetMissingProductDataFromSage Then
                            'this field may no longer be required as missing product data was obtained from Sage
                        Else
                            MissingFields.Add(CheckField)
                        End If
                    Case Else
                        MissingFields.Add(CheckField)
                End Select
            End If
        Next
        If MissingFields.Count > 0 Then
            Dim MissingFieldsList() As String = MissingFields.ToArray(GetType(String))

            Dim MissingFieldString As String = Join(MissingFieldsList, vbCrLf)

            ' This failure returns before any AppDataSet table is changed, and it is the only path
            ' that sets Progress.Cancel.
            Progress.Cancel = True
            Dim Dlg As New ValidationResult
            With Dlg
                .Title = "Required Fields Missing"
                .IsValid = False
                .FailedReason = "Invalid CSV/Excel file contents, the following required fields are missing or not mapped: " & vbCrLf & MissingFieldString & vbCrLf & vbCrLf & "Please include these fields in your file or map these fields to existing fields in your file by editing" & vbCrLf & "the CSV/Excel options in the advanced section of the Job Wizard." & vbCrLf & vbCrLf & "Alternativly you can check the appropriate box in the advanced section of the Job Wizard to" & vbCrLf & "specify customer and/or product data is obtained from Sage, this will allow you to avoid importing" & vbCrLf & "data already avalible in Sage."
                .DisplayError(Nothing)
            End With
            Return False
        End If

        'a little validation, we expect the file to contain the relevant id fields
        Dim ErrString As String = ""
        ' Each scan stops at its first blank value, so ErrString gets at most one line per key.
        ' For example, blank CustomerID and ProductCode cells give two messages.
        For Each tblRow As DataRow In Tbl.Rows
            If tblRow("CustomerID").ToString.Trim = "" Then
                ErrString &= "Not all rows have a CustomerID" & vbCrLf & vbCrLf
                Exit For
            End If
        Next
        For Each tblRow As DataRow In Tbl.Rows
            If tblRow("OrderID").ToString.Trim = "" Then
                ErrString &= "Not all rows have an OrderID" & vbCrLf & vbCrLf
                Exit For
            End If
        Next
        For Each tblRow As DataRow In Tbl.Rows
            If tblRow("ProductCode").ToString.Trim = "" Then
                ErrString &= "Not all rows have a Product Code" & vbCrLf & vbCrLf
                Exit For
            End If
        Next
        If ErrString <> "" Then
            Dim Dlg As New ValidationResult
            With Dlg
                .Title = "Error importing from file"
                .IsValid = False
                .FailedReason = ErrString
                .DisplayError(Nothing)
            End With
            Return False
        End If

        Dim wtblCust As DataTable = MainModule.AppDataSet.Customers
        Dim wtblOrd As DataTable = MainModule.AppDataSet.Orders
        Dim wtblItem As DataTable = MainModule.AppDataSet.OrderItems

        ' Maximum is the source row count because the loop steps once per row, including skipped
        ' rows. Cancelling is off during the merge and is turned back on at the end, even when
        ' MapProgress is False.
        If MapProgress Then
            Progress.Value = 0
            Progress.Maximum = Tbl.Rows.Count
            Progress.Text = Job.JobName & " : Merging New Orders"
            System.Windows.Forms.Application.DoEvents()
            Progress.CanCancel = False
        End If

        For Each ImportedRow As DataRow In Tbl.Rows
            If (ImportedRow("CustomerID").ToString.Trim = "" Or ImportedRow("OrderID").ToString.Trim = "") Then
                'do nothing
            Else
                Dim FoundRow() As DataRow
                ' An existing order for this job was created either by an earlier import or by an
                ' earlier row of this file, together with all its lines. The row is then skipped,
                ' so no order is merged twice.
                FoundRow = wtblOrd.Select("JobID=" & Job.JobID & " AND OrderID='" & ImportedRow("OrderID").ToString.Replace("'", "''") & "'")
                If FoundRow.Length = 0 Then

                    Dim FoundCust() As DataRow = wtblCust.Select("JobID=" & Job.JobID & " AND CustomerID='" & ImportedRow("CustomerID").ToString.Replace("'", "''") & "'")

                    Dim NewCust As DataRow = Nothing

                    ' With no CustomerID match for the job a new customer is added. Otherwise the
                    ' first match has every column shared with the file overwritten by this row.
                    If FoundCust.Length = 0 Then
                        NewCust = wtblCust.NewRow
                        NewCust("JobID") = Job.JobID
                        For Each DestCol As DataColumn In wtblCust.Columns
                            ' Columns are copied only where the names match. File columns with no
                            ' counterpart are ignored, and customer columns absent from the file
                            ' keep their defaults.
                            If Tbl.Columns.Contains(DestCol.ColumnName) Then
                                NewCust(DestCol.ColumnName) = ImportedRow(DestCol.ColumnName)
                            End If
                        Next
                        wtblCust.Rows.Add(NewCust)
                        DoCustomerCommonActions(NewCust)
                        ImportCustomFieldDataCustomers(ImportedRow)
                    Else
                        Dim Cust As DataRow = FoundCust(0)
                        For Each DestCol As DataColumn In wtblCust.Columns
                            If Tbl.Columns.Contains(DestCol.ColumnName) Then
                                Cust(DestCol.ColumnName) = ImportedRow(DestCol.ColumnName)
                            End If
                        Next
                        DoCustomerCommonActions(Cust)
                        ImportCustomFieldDataCustomers(ImportedRow)
                    End If

                    Dim NewOrderRow As DataDataSet.OrdersRow = MainModule.AppDataSet.Orders.NewOrdersRow
                    NewOrderRow("JobID") = Job.JobID
                    For Each DestCol As DataColumn In wtblOrd.Columns
                        If Tbl.Columns.Contains(DestCol.ColumnName) Then
                            NewOrderRow(DestCol.ColumnName) = ImportedRow(DestCol.ColumnName)
                        End If
                    Next
                    wtblOrd.Rows.Add(NewOrderRow)

                    ImportCustomFieldDataOrders(ImportedRow)

                    ' NewCust is set only for a new customer, so only then is the order address
                    ' filled from it; otherwise the order keeps the address copied from the file.
                    If NewCust IsNot Nothing Then
                        SetOrderAddress(NewCust, NewOrderRow)
                    End If

                    If Tbl.Columns.Contains("Carriage") Then
                        NewOrderRow("Carriage") = SharedCode.RemoveCurrencyFormating(ImportedRow("Carriage"))
                    End If


                    DoOrderCommonActions(NewOrderRow)


                    ' Every file row with this OrderID, the current one included, becomes a line
                    ' of the new order.
                    For Each FoundOrderItemRow As DataRow In Tbl.Select("OrderID='" & ImportedRow("OrderID").ToString.Replace("'", "''") & "'")
                        Dim NewItemRow As DataRow = wtblItem.NewRow

                        'redoing logic of below to tackle discount problems 23072007
                        For Each DestCol As DataColumn In wtblItem.Columns
                            NewItemRow("JobID") = Job.JobID

                            If Tbl.Columns.Contains(DestCol.ColumnName) Then
                                ' Flag and numeric columns are parsed rather than copied. A value
                                ' that fails to parse is not assigned, so that column keeps its
                                ' default.
                                Select Case DestCol.ColumnName.ToUpper
                                    Case "PRICE"
                                        NewItemRow(DestCol.ColumnName) = SharedCode.RemoveCurrencyFormating(FoundOrderItemRow(DestCol.ColumnName))

                                    Case "ALWAYSUSETHISTAXCODE"
                                        Dim data As Boolean
                                        If Boolean.TryParse("" & FoundOrderItemRow(DestCol.ColumnName), data) = True Then
                                            NewItemRow(DestCol.ColumnName) = data
                                        End If
                                    Case "QUANTITY"
                                        Dim data As Double
                                        If Double.TryParse("" & FoundOrderItemRow(DestCol.ColumnName), data) = True Then
                                            NewItemRow(DestCol.ColumnName) = data
                                        End If
                                    Case "TAXCODE" 'easipay uses T1 t1 etc for tax codes
                                        Dim data As Integer
                                        ' Upper-casing and removing T turns T1 or t9 into 1 or 9,
                                        ' and a plain number passes through unchanged.
                                        If Integer.TryParse(("" & FoundOrderItemRow(DestCol.ColumnName)).ToUpper.Replace("T", ""), data) = True Then
                                            NewItemRow(DestCol.ColumnName) = data
                                        End If


                                    Case Else
                                        NewItemRow(DestCol.ColumnName) = FoundOrderItemRow(DestCol.ColumnName)
                                End Select


                            End If
                        Next

                        wtblItem.Rows.Add(NewItemRow)

                        DoItemCommonActions(NewItemRow)

                        ImportCustomFieldDataOrderItems(FoundOrderItemRow)
                        ImportCustomFieldDataProducts(FoundOrderItemRow)

                    Next
                    ' Discounts run only after every line has been added, so they see the complete
                    ' order.
                    ApplyDiscounts(NewOrderRow)

                    NotifyOrderList &= "," & ImportedRow("OrderID")
                End If
            End If
            If MapProgress Then
                Progress.PerformStep(False)
            End If
        Next

        MainModule.DebugLogEvent("BaseFlatFileImporter.AddFlatDataToOrders End, Job=" & Job.JobName, Job, False)

        ' Consolidation runs once, after all rows, and only on the success path.
        If Job.ConsolidateOrders Then
            SharedCode.ConsolidateOrders(Job)
        End If

        Progress.CanCancel = True
        Return True

    End Function


End Class
