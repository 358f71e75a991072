' Shared import steps that derived importers run on each imported row and at the end of a run.
' Row-level helpers normalise addresses, company names and postcodes, fill blank fields, and apply
' configured default values. Other helpers copy generic discount columns into order and item
' discount columns, compute order and line discounts, and record custom field values in
' AppDataSet.CustomFieldData. Every method reads settings or the JobID from the protected Job row,
' so Job must be assigned before any of them is called. FinishImport then consolidates orders,
' saves and updates the counts.
Imports MiviRio

Public Class BaseImporter

    ''' <summary>
    ''' Job row whose settings drive every method here, including AddressFormat, CompanyNameFormat,
    ''' UpperCasePostCodes, ConsolidateOrders, JobID and JobName; nothing in this class assigns it,
    ''' so a derived importer must set it first.
    ''' </summary>
    Protected Job As DataDataSet.JobsRow

#Region "Sub DoCustomerCommonActions(ByVal ImportedRow As DataRow)"

    ''' <summary>
    ''' FormatAddress runs before FormatCompanyName, so CompanyName ends in the case set by
    ''' CompanyNameFormat while DelCompanyName keeps AddressFormat's case. "none" is matched
    ''' case-insensitively and skips a step; any other unrecognised setting reaches the formatter
    ''' and changes nothing.
    ''' </summary>
    Protected Sub DoCustomerCommonActions(ByVal ImportedRow As DataRow)

        If Job.AddressFormat.ToLower <> "none" Then
            FormatAddress(ImportedRow)
        End If
        If Job.CompanyNameFormat.ToLower <> "none" Then
            FormatCompanyName(ImportedRow)
        End If

        If Job.UpperCasePostCodes = True Then
            FormatPostCode(ImportedRow)
        End If


        ' DBNull.ToString gives "", so a null and an empty company name both count as blank; this
        ' runs after formatting, so the copied ContactName carries AddressFormat's case rather
        ' than CompanyNameFormat's.
        If ImportedRow("CompanyName").ToString = "" Then
            ImportedRow("CompanyName") = ImportedRow("ContactName").ToString & ""
        End If


    End Sub

#End Region

#Region "Sub DoOrderCommonActions(ByVal ImportedRow As DataRow)"

    Protected Sub DoOrderCommonActions(ByVal ImportedRow As DataRow)

        ' A DBNull or empty carriage tax code becomes 1.
        If ImportedRow("CarriageTaxCode").ToString = "" Then
            ImportedRow("CarriageTaxCode") = 1
        End If

        If ImportedRow("CarriageTaxCode").ToString = "" Then
            ImportedRow("CarriageTaxCode") = 1
        End If

        If Job.AddressFormat.ToLower <> "none" Then
            FormatAddress(ImportedRow)
        End If
        If Job.CompanyNameFormat.ToLower <> "none" Then
            FormatCompanyName(ImportedRow)
        End If

        If Job.UpperCasePostCodes = True Then
            FormatPostCode(ImportedRow)
        End If

        ' A delivery company name is only filled in when the row has delivery address text; a row
        ' with a blank DelAddress1 keeps its DelCompanyName blank.
        If ImportedRow("DelAddress1").ToString <> "" AndAlso ImportedRow("DelCompanyName").ToString = "" Then
            ImportedRow("DelCompanyName") = ImportedRow("DelContactName").ToString & ""
        End If

    End Sub

#End Region

#Region "Sub DoItemCommonActions(ByVal ImportedRow As DataRow)"

    ''' <summary>
    ''' Item-row defaults: blank ItemType becomes 0, and TaxCode is either forced to 0 for "M" lines
    ''' or given 1 when blank.
    ''' </summary>
    Protected Sub DoItemCommonActions(ByVal ImportedRow As DataRow)

        If ImportedRow("ItemType").ToString = "" Then
            ImportedRow("ItemType") = 0
        End If

        ' ProductCode "M", in any case, has its Quantity, TaxCode and Price zeroed; with a zero
        ' price the line falls outside ApplyDiscounts' totals and per-line discounts.
        If ImportedRow("ProductCode").ToString.ToUpper = "M" Then
            ImportedRow("Quantity") = 0
            ImportedRow("TaxCode") = 0
            ImportedRow("Price") = 0
        Else
            ' Only lines other than "M" receive the default tax code 1, and only when it is blank.
            If ImportedRow("TaxCode").ToString = "" Then
                ImportedRow("TaxCode") = 1
            End If
        End If

    End Sub

#End Region

#Region "Sub ApplyDefaultValuesToRow(ByVal TheRow As DataRow, ByVal DefaultValueRows As EnumerableRowCollection(Of DataDataSet.DefaultValuesRow))"

    ''' <summary>
    ''' A configured default replaces a field only when its value is blank or equal to the column's
    ''' own DefaultValue, so an imported value that happens to match the column default is treated
    ''' as unset. For example, with an Int32 column defaulting to 0 and a configured default of "5",
    ''' a value of 0 becomes 5 and a value of 3 is kept. Fields the table lacks are skipped here,
    ''' not added.
    ''' </summary>
    Public Sub ApplyDefaultValuesToRow(ByVal TheRow As DataRow, ByVal DefaultValueRows As EnumerableRowCollection(Of DataDataSet.DefaultValuesRow))


        ' Apply default values 
        If DefaultValueRows.Count > 0 Then
            For Each DefaultValueRow As DataDataSet.DefaultValuesRow In DefaultValueRows

                If TheRow.Table.Columns.Contains(DefaultValueRow.FieldName) Then
                    ' Columns with a DefaultValue of their own are compared per data type; columns
                    ' without one go to the Else branch below.
                    If Not TheRow.Table.Columns(DefaultValueRow.FieldName).DefaultValue Is DBNull.Value Then

                        ' Dispatches on the column's CLR type name, for example "System.Int32", so
                        ' types outside the listed ones use the text comparison in Case Else.
                        Select Case TheRow.Table.Columns(DefaultValueRow.FieldName).DataType.ToString

                            Case Is = "System.Int16"
                                ' A DBNull field takes the configured text, which the DataRow
                                ' converts to the column's type; text that cannot convert makes
                                ' the assignment throw.
                                If TheRow(DefaultValueRow.FieldName) Is DBNull.Value Then
                                    TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                                Else
                                    ' The column default is converted implicitly to Int16, so the
                                    ' comparison is numeric: a column default of 0 matches a
                                    ' stored 0.
                                    Dim IntValue1 As Int16 = TheRow.Table.Columns(DefaultValueRow.FieldName).DefaultValue
                                    Dim IntValue2 As Int16 = Convert.ToInt16(TheRow(DefaultValueRow.FieldName))
                                    If IntValue1.Equals(IntValue2) Then
                                        TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                                    End If
                                End If

                            Case Is = "System.Int32"
                                If TheRow(DefaultValueRow.FieldName) Is DBNull.Value Then
                                    TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                                Else
                                    Dim IntValue1 As Int32 = TheRow.Table.Columns(DefaultValueRow.FieldName).DefaultValue
                                    Dim IntValue2 As Int32 = Convert.ToInt32(TheRow(DefaultValueRow.FieldName))
                                    If IntValue1.Equals(IntValue2) Then
                                        TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                                    End If
                                End If

                            Case Is = "System.Int64"
                                If TheRow(DefaultValueRow.FieldName) Is DBNull.Value Then
                                    TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                                Else
                                    Dim IntValue1 As Int64 = TheRow.Table.Columns(DefaultValueRow.FieldName).DefaultValue
                                    Dim IntValue2 As Int64 = Convert.ToInt64(TheRow(DefaultValueRow.FieldName))
                                    If IntValue1.Equals(IntValue2) Then
                                        TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                                    End If
                                End If

                            ' Anything inside the Try that throws, such as a stored value that
                            ' cannot be cast to Double, drops to the Catch, which writes the
                            ' configured default without comparing.
                            Case Is = "System.Double"
                                Try
                                    If TheRow(DefaultValueRow.FieldName) Is DBNull.Value Then
                                        TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                                    Else
                                        Dim IntValue1 As Double = TheRow.Table.Columns(DefaultValueRow.FieldName).DefaultValue
                                        Dim IntValue2 As Double = TheRow(DefaultValueRow.FieldName)
                                        If IntValue1.Equals(IntValue2) Then
                                            TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                                        End If
                                    End If
                                Catch ex As Exception
                                    TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                                End Try

                            Case Is = "System.Decimal"
                                If TheRow(DefaultValueRow.FieldName) Is DBNull.Value Then
                                    TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                                Else
                                    Dim IntValue1 As Decimal = TheRow.Table.Columns(DefaultValueRow.FieldName).DefaultValue
                                    Dim IntValue2 As Decimal = TheRow(DefaultValueRow.FieldName)
                                    If IntValue1.Equals(IntValue2) Then
                                        TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                                    End If
                                End If

                            Case Is = "System.DateTime"
                                If TheRow(DefaultValueRow.FieldName) Is DBNull.Value Then
                                    TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                                Else
                                    ' Both sides go through Convert.ToDateTime, and Date.Equals
                                    ' compares ticks, so only the exact same date and time counts
                                    ' as unset.
                                    Dim IntValue1 As Date = Convert.ToDateTime(TheRow.Table.Columns(DefaultValueRow.FieldName).DefaultValue)
                                    Dim IntValue2 As Date = Convert.ToDateTime(TheRow(DefaultValueRow.FieldName))
                                    If IntValue1.Equals(IntValue2) Then
                                        TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                                    End If
                                End If

                            ' CBool accepts text such as "True" or "False". With a column default
                            ' of False, every False value is treated as unset, so a configured
                            ' "True" turns each False into True.
                            Case Is = "System.Boolean"
                                If TheRow(DefaultValueRow.FieldName) Is DBNull.Value Then
                                    TheRow(DefaultValueRow.FieldName) = CBool(DefaultValueRow.DefaultValue)
                                Else
                                    Dim BoolValue1 As Boolean = TheRow.Table.Columns(DefaultValueRow.FieldName).DefaultValue
                                    Dim BoolValue2 As Boolean = TheRow(DefaultValueRow.FieldName)
                                    If BoolValue1.Equals(BoolValue2) Then
                                        TheRow(DefaultValueRow.FieldName) = CBool(DefaultValueRow.DefaultValue)
                                    End If
                                End If

                            ' Text and other types only change when the configured default is
                            ' non-empty. Concatenating with "" turns DBNull into "", so a null, an
                            ' empty string or a value equal to the column default as text all take
                            ' the configured default.
                            Case Else
                                If DefaultValueRow.DefaultValue <> "" Then
                                    Dim StrValue1 As String = "" & TheRow(DefaultValueRow.FieldName)
                                    Dim StrValue2 As String = "" & TheRow.Table.Columns(DefaultValueRow.FieldName).DefaultValue
                                    If StrValue1 = "" Or StrValue1 = StrValue2 Then
                                        TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                                    End If

                                End If

                        End Select
                    Else
                        ' A column with no DefaultValue of its own takes the configured default
                        ' only when its value is blank: DBNull, or "" in a text column.
                        If "" & TheRow(DefaultValueRow.FieldName) = "" Then
                            TheRow(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                        End If
                    End If
                End If

            Next
        End If

    End Sub

#End Region

#Region "Sub ApplyDefaultValuesToTable(ByVal Table As DataTable)"

    ''' <summary>
    ''' Unlike ApplyDefaultValuesToRow, this adds any missing column and works on every row of the
    ''' table. It uses the current Job's DefaultValues rows and skips deleted ones. The query is
    ''' deferred, so Count and the loop each enumerate it.
    ''' </summary>
    Public Sub ApplyDefaultValuesToTable(ByVal Table As DataTable)

        ' Select Default Values
        Dim DefaultValueRows As EnumerableRowCollection(Of DataDataSet.DefaultValuesRow) = _
            From Rows In AppDataSet.DefaultValues _
            Where Rows.RowState <> DataRowState.Deleted AndAlso Rows.JobID = Job.JobID

        ' Apply default values 
        If DefaultValueRows.Count > 0 Then
            For Each DefaultValueRow As DataDataSet.DefaultValuesRow In DefaultValueRows

                ' Add the column if it does not exist
                If Table.Columns.Contains(DefaultValueRow.FieldName) = False Then
                    ' Columns.Add with only a name creates a String column whose DefaultValue is
                    ' DBNull, so every existing row starts as DBNull in it.
                    Table.Columns.Add(DefaultValueRow.FieldName)
                End If

                For Each Row In Table.Rows
                    ' Both sides are compared as text. For a column just added, each row's DBNull
                    ' gives "" and the default's DBNull also gives "", so every row receives the
                    ' configured default.
                    If "" & Row(DefaultValueRow.FieldName) = "" & Table.Columns(DefaultValueRow.FieldName).DefaultValue Then
                        Row(DefaultValueRow.FieldName) = DefaultValueRow.DefaultValue
                    End If
                Next

            Next
        End If

    End Sub

#End Region

#Region "Sub UpdateDiscountsOrder(ByVal Tbl As DataTable)"

    ''' <summary>
    ''' Copies the generic Discount and DiscountAmount columns into OrderDiscount and
    ''' OrderDiscountAmount, creating each target with the source's data type. Every row's target is
    ''' overwritten, DBNull included.
    ''' </summary>
    Protected Sub UpdateDiscountsOrder(ByVal Tbl As DataTable)

        ' Fix any WEE discount fields
        If Tbl.Columns.Contains("DiscountAmount") Then
            If Not Tbl.Columns.Contains("OrderDiscountAmount") Then
                Tbl.Columns.Add("OrderDiscountAmount", Tbl.Columns("DiscountAmount").DataType)
            End If
            For Each Row As DataRow In Tbl.Rows
                Row("OrderDiscountAmount") = Row("DiscountAmount")
            Next
        End If
        If Tbl.Columns.Contains("Discount") Then
            If Not Tbl.Columns.Contains("OrderDiscount") Then
                Tbl.Columns.Add("OrderDiscount", Tbl.Columns("Discount").DataType)
            End If
            For Each Row As DataRow In Tbl.Rows
                Row("OrderDiscount") = Row("Discount")
            Next
        End If


    End Sub

#End Region

#Region "Sub UpdateDiscountsItems(ByVal Tbl As DataTable)"

    ''' <summary>
    ''' Mirrors UpdateDiscountsOrder for item tables, copying into ItemDiscount and
    ''' ItemDiscountAmount.
    ''' </summary>
    Protected Sub UpdateDiscountsItems(ByVal Tbl As DataTable)

        ' Fix any WEE discount fields
        If Tbl.Columns.Contains("DiscountAmount") Then
            If Not Tbl.Columns.Contains("ItemDiscountAmount") Then
                Tbl.Columns.Add("ItemDiscountAmount", Tbl.Columns("DiscountAmount").DataType)
            End If
            For Each Row As DataRow In Tbl.Rows
                Row("ItemDiscountAmount") = Row("DiscountAmount")
            Next
        End If
        If Tbl.Columns.Contains("Discount") Then
            If Not Tbl.Columns.Contains("ItemDiscount") Then
                Tbl.Columns.Add("ItemDiscount", Tbl.Columns("Discount").DataType)
            End If
            For Each Row As DataRow In Tbl.Rows
                Row("ItemDiscount") = Row("Discount")
            Next
        End If

    End Sub

#End Region

#Region "Sub ApplyDiscounts(ByVal Order As DataDataSet.OrdersRow)"

    ''' <summary>
    ''' Items is a deferred query, so each loop below re-reads AppDataSet.OrderItems for this job
    ''' and order. ItemDiscount is overwritten with the combined percentage, so running this twice
    ''' on one order adds the order percentage twice; call it once per order.
    ''' </summary>
    Protected Sub ApplyDiscounts(ByVal Order As DataDataSet.OrdersRow)

        Dim Items As EnumerableRowCollection(Of DataDataSet.OrderItemsRow) = _
            From Rows In AppDataSet.OrderItems Where Rows.JobID = Order.JobID And Rows.OrderID = Order.OrderID

        ' Get total of items that are subject to discount
        Dim Total As Double = 0
        For Each Item As DataDataSet.OrderItemsRow In Items
            Dim Price As Double
            ' Price is parsed from its text, so DBNull or non-numeric prices fail TryParse and the
            ' line is left out of the total.
            If Double.TryParse("" & Item("Price"), Price) = True Then
                ' Positive-price lines count, and so do S1, S2 and S3 at any price, so a negative
                ' S-code price lowers the total.
                If Price > 0 OrElse Item("ProductCode").ToString.ToUpper = "S1" Or _
                        Item("ProductCode").ToString.ToUpper = "S2" Or _
                        Item("ProductCode").ToString.ToUpper = "S3" Then
                    ' Example: lines of 10 × 2 and 5 × 1 give a Total of 25.
                    Total += (Price * CDbl(Item("Quantity")))
                End If
            End If
        Next

        ' Set the discount amount and percentage on the order
        If Order.OrderDiscount > 0 Then
            ' A percentage takes precedence over an amount: 10% of a total of 25 gives an
            ' OrderDiscountAmount of 2.5.
            Order.OrderDiscountAmount = Math.Round(Total / 100 * Order.OrderDiscount, 2)
        ElseIf Order.OrderDiscountAmount > 0 Then
            ' With only an amount set, the percentage is derived from it: 5 on a total of 25 gives
            ' 20%. A zero total leaves OrderDiscount unchanged.
            If Total <> 0 Then Order.OrderDiscount = (Order.OrderDiscountAmount / Total) * 100
        Else
            ' When neither value is positive, both are reset to 0, negatives included.
            Order.OrderDiscount = 0
            Order.OrderDiscountAmount = 0
        End If

        ' Set the discounts on the line items
        For Each Row As DataDataSet.OrderItemsRow In Items

            Dim Price As Double
            If Double.TryParse("" & Row("Price"), Price) = True Then
                ' Only positive-price lines get discounts here, so S-codes at zero or negative
                ' prices are skipped even though they counted in the total.
                If Price > 0 Then
                    If Row.ItemDiscount = 0 Then
                        If Row.ItemDiscountAmount > 0 Then
                            ' A line that has only an amount gets its percentage from the unit
                            ' price, for example 1 on a price of 10 gives 10%. Continue For then
                            ' skips the order discount for that line.
                            Row.ItemDiscount = Row.ItemDiscountAmount / Row.Price * 100
                            Continue For
                        Else
                            Row.ItemDiscount = 0
                        End If
                    End If

                    ' Example: an order discount of 10% plus an item discount of 5% gives 15%; on
                    ' a price of 20 that is 3.0000, a per-unit amount that is not multiplied by
                    ' quantity.
                    Dim OrderDiscount As Double = Order.OrderDiscount + Row.ItemDiscount

                    If OrderDiscount > 0 Then
                        Dim DiscountAmount As Double = (Row.Price / 100 * OrderDiscount)
                        Row.ItemDiscount = OrderDiscount
                        Row.ItemDiscountAmount = Math.Round(DiscountAmount, 4)
                    Else
                        Row.ItemDiscount = 0
                        Row.ItemDiscountAmount = 0
                    End If
                End If
            End If

        Next

    End Sub

#End Region

#Region "Sub SetOrderAddress(ByVal Customer As DataRow, ByVal Order As DataRow)"

    ''' <summary>
    ''' The customer's address is copied only when the order's Address1 is blank, DBNull included.
    ''' All eight fields are then replaced together, even ones the order already had, and delivery
    ''' fields are untouched.
    ''' </summary>
    Protected Sub SetOrderAddress(ByVal Customer As DataRow, ByVal Order As DataRow)

        If "" & Order("Address1") = "" Then
            Order("ContactName") = Customer("ContactName")
            Order("Address1") = Customer("Address1")
            Order("Address2") = Customer("Address2")
            Order("Town") = Customer("Town")
            Order("County") = Customer("County")
            Order("PostCode") = Customer("PostCode")
            Order("CompanyName") = Customer("CompanyName")
            Order("Telephone") = Customer("Telephone")
        End If

    End Sub

#End Region

#Region "Sub ImportCustomFieldDataCustomers(ByVal ImportedRow As DataRow)"

    Protected Sub ImportCustomFieldDataCustomers(ByVal ImportedRow As DataRow)

        ' Selects this job's current custom field definitions for the customer table. Each
        ' definition names an ImportField column to read from the imported row.
        Dim CustomFields As New DataView(AppDataSet.CustomFields, "JobID=" & Job.JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Customer, "", DataViewRowState.CurrentRows)
        If CustomFields.Count > 0 Then
            For Each CustomField As DataRowView In CustomFields

                ' Definitions whose ImportField column is missing from the imported table are
                ' skipped, so their stored values stay as they are.
                If ImportedRow.Table.Columns.Contains(CustomField("ImportField")) Then
                    ' Existing data is found by job, CustomerID and CustomFieldID. Single quotes
                    ' are doubled so IDs containing an apostrophe still form a valid filter
                    ' literal.
                    Dim Rows() As DataRow = AppDataSet.CustomFieldData.Select("JobID=" & Job.JobID & " AND CustomerID='" & ImportedRow("CustomerID").ToString.Replace("'", "''") & "' AND CustomFieldID=" & CustomField("CustomFieldID"))

                    If Rows.Length = 0 Then
                        Dim NewRow As DataDataSet.CustomFieldDataRow = AppDataSet.CustomFieldData.NewCustomFieldDataRow
                        NewRow.CustomerID = ImportedRow("CustomerID")
                        NewRow.AppTable = SageSDOObjects.Sage.AppTableNumber.Customer
                        NewRow.CustomFieldID = CustomField("CustomFieldID")
                        ' A new record stores text, with DBNull becoming "". The update path below
                        ' assigns the raw value, so a DBNull stays null there.
                        NewRow.ImportValue = "" & ImportedRow(CustomField("ImportField"))
                        NewRow.JobID = Job.JobID
                        AppDataSet.CustomFieldData.Rows.Add(NewRow)
                    Else
                        ' Only the first matching record is updated; any further matches keep
                        ' their old value.
                        Rows(0)("ImportValue") = ImportedRow(CustomField("ImportField"))
                    End If
                End If


            Next
        End If

    End Sub

#End Region

#Region "Sub ImportCustomFieldDataOrders(ByVal ImportedRow As DataRow)"

    Protected Sub ImportCustomFieldDataOrders(ByVal ImportedRow As DataRow)

        ' Same pattern as the customer version, but definitions are for the order table and data
        ' is keyed by OrderID.
        Dim CustomFields As New DataView(AppDataSet.CustomFields, "JobID=" & Job.JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Order, "", DataViewRowState.CurrentRows)
        If CustomFields.Count > 0 Then
            For Each CustomField As DataRowView In CustomFields
                If ImportedRow.Table.Columns.Contains(CustomField("ImportField")) Then
                    Dim Rows() As DataRow = AppDataSet.CustomFieldData.Select("JobID=" & Job.JobID & " AND OrderID='" & ImportedRow("OrderID").ToString.Replace("'", "''") & "' AND CustomFieldID=" & CustomField("CustomFieldID"))

                    If Rows.Length = 0 Then
                        Dim NewRow As DataDataSet.CustomFieldDataRow = AppDataSet.CustomFieldData.NewCustomFieldDataRow
                        NewRow.OrderID = ImportedRow("OrderID")
                        NewRow.AppTable = SageSDOObjects.Sage.AppTableNumber.Order
                        NewRow.CustomFieldID = CustomField("CustomFieldID")
                        NewRow.ImportValue = "" & ImportedRow(CustomField("ImportField"))
                        NewRow.JobID = Job.JobID
                        AppDataSet.CustomFieldData.Rows.Add(NewRow)
                    Else
                        Rows(0)("ImportValue") = ImportedRow(CustomField("ImportField"))
                    End If
                End If
            Next
        End If

    End Sub

#End Region

#Region "Sub ImportCustomFieldDataOrderItems(ByVal ImportedRow As DataRow)"

    Protected Sub ImportCustomFieldDataOrderItems(ByVal ImportedRow As DataRow)

        Dim CustomFields As New DataView(AppDataSet.CustomFields, "JobID=" & Job.JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.OrderItem, "", DataViewRowState.CurrentRows)
        If CustomFields.Count > 0 Then
            For Each CustomField As DataRowView In CustomFields
                If ImportedRow.Table.Columns.Contains(CustomField("ImportField")) Then
                    ' Keyed by OrderID and ProductCode, so two lines for the same product on one
                    ' order share a single record, and the later import overwrites the earlier
                    ' one.
                    Dim Rows() As DataRow = AppDataSet.CustomFieldData.Select("JobID=" & Job.JobID & " AND OrderID='" & ImportedRow("OrderID").ToString.Replace("'", "''") & "' AND ProductCode='" & ImportedRow("ProductCode").ToString.Replace("'", "''") & "' AND CustomFieldID=" & CustomField("CustomFieldID"))

                    If Rows.Length = 0 Then
                        Dim NewRow As DataDataSet.CustomFieldDataRow = AppDataSet.CustomFieldData.NewCustomFieldDataRow
                        NewRow.OrderID = ImportedRow("OrderID")
                        NewRow.ProductCode = ImportedRow("ProductCode")
                        NewRow.AppTable = SageSDOObjects.Sage.AppTableNumber.OrderItem
                        NewRow.CustomFieldID = CustomField("CustomFieldID")
                        NewRow.ImportValue = "" & ImportedRow(CustomField("ImportField"))
                        NewRow.JobID = Job.JobID
                        AppDataSet.CustomFieldData.Rows.Add(NewRow)
                    Else
                        Rows(0)("ImportValue") = ImportedRow(CustomField("ImportField"))
                    End If
                End If
            Next
        End If

    End Sub

#End Region

#Region "Sub ImportCustomFieldDataProducts(ByVal ImportedRow As DataRow)"

    Protected Sub ImportCustomFieldDataProducts(ByVal ImportedRow As DataRow)

        ' Keyed the same way as order items, by OrderID and ProductCode, so the imported row must
        ' carry both columns.
        Dim CustomFields As New DataView(AppDataSet.CustomFields, "JobID=" & Job.JobID & " AND AppTable=" & SageSDOObjects.Sage.AppTableNumber.Product, "", DataViewRowState.CurrentRows)
        If CustomFields.Count > 0 Then
            For Each CustomField As DataRowView In CustomFields
                If ImportedRow.Table.Columns.Contains(CustomField("ImportField")) Then
                    Dim Rows() As DataRow = AppDataSet.CustomFieldData.Select("JobID=" & Job.JobID & " AND OrderID='" & ImportedRow("OrderID").ToString.Replace("'", "''") & "' AND ProductCode='" & ImportedRow("ProductCode").ToString.Replace("'", "''") & "' AND CustomFieldID=" & CustomField("CustomFieldID"))

                    If Rows.Length = 0 Then
                        Dim NewRow As DataDataSet.CustomFieldDataRow = AppDataSet.CustomFieldData.NewCustomFieldDataRow
                        NewRow.OrderID = ImportedRow("OrderID")
                        NewRow.ProductCode = ImportedRow("ProductCode")
                        NewRow.AppTable = SageSDOObjects.Sage.AppTableNumber.Product
                        NewRow.CustomFieldID = CustomField("CustomFieldID")
                        NewRow.ImportValue = "" & ImportedRow(CustomField("ImportField"))
                        NewRow.JobID = Job.JobID
                        AppDataSet.CustomFieldData.Rows.Add(NewRow)
                    Else
                        Rows(0)("ImportValue") = ImportedRow(CustomField("ImportField"))
                    End If
                End If
            Next
        End If

    End Sub

#End Region

#Region "Sub FinishImport()"

    Protected Sub FinishImport()

        DebugLogEvent("BaseImporter.FinishImport Start, Job=" & Job.JobName, Job, False)

        ' Consolidation runs before the save, so the consolidated orders are the ones that get
        ' saved.
        If Job.ConsolidateOrders = True Then
            ' Consolidate orders marked for consolidation
            SharedCode.ConsolidateOrders(Job)
        End If

        ' Save the data
        Progress.Value = 0
        ' A maximum of 1 with value 0 shows a single-step bar while the save runs.
        Progress.Maximum = 1
        Progress.Text = Job.JobName & " : Saving Data"
        ' DoEvents lets the progress label repaint before the save blocks the UI thread.
        System.Windows.Forms.Application.DoEvents()

        ' Customers are pruned after consolidation and before SaveData, so the prune sees the
        ' final set of orders and removed customers are never saved.
        LansaRix.ClearCustomersWithNoOrders(AppDataSet.Customers)

        SharedCode.SaveData(False)


        ' The label is updated and repainted, then hidden straight away, before UpdateCounts runs.
        Progress.Text = Job.JobName & " : Notifying remote server orders recived"
        System.Windows.Forms.Application.DoEvents()
        Progress.Hide()
        UpdateCounts()

        DebugLogEvent("BaseImporter.FinishImport End, Job=" & Job.JobName, Job, False)

    End Sub

#End Region

#Region "Formating Helpers"

#Region "Sub FormatAddress(ByVal Row As DataRow)"

    ''' <summary>
    ''' The delivery block runs only when DelAddress1 exists, and then indexes every Del* field
    ''' without checking, so such tables need all of them. The invoice block is keyed on Address1.
    ''' Company names are cased here too and later recased by FormatCompanyName.
    ''' </summary>
    Protected Sub FormatAddress(ByVal Row As DataRow)

        If Row.Table.Columns.Contains("DelAddress1") Then
            Select Case Job.AddressFormat.ToLower
                Case "upper case"
                    Row("DelContactName") = Row("DelContactName").ToString.ToUpper
                    Row("DelAddress1") = Row("DelAddress1").ToString.ToUpper
                    Row("DelAddress2") = Row("DelAddress2").ToString.ToUpper
                    Row("DelTown") = Row("DelTown").ToString.ToUpper
                    Row("DelCounty") = Row("DelCounty").ToString.ToUpper
                    Row("DelCountry") = Row("DelCountry").ToString.ToUpper
                    If Row.Table.Columns.Contains("CompanyName") Then
                        Row("CompanyName") = Row("CompanyName").ToString.ToUpper
                    End If
                    If Row.Table.Columns.Contains("DelCompanyName") Then
                        Row("DelCompanyName") = Row("DelCompanyName").ToString.ToUpper
                    End If
                Case "lower case"
                    Row("DelContactName") = Row("DelContactName").ToString.ToLower
                    Row("DelAddress1") = Row("DelAddress1").ToString.ToLower
                    Row("DelAddress2") = Row("DelAddress2").ToString.ToLower
                    Row("DelTown") = Row("DelTown").ToString.ToLower
                    Row("DelCounty") = Row("DelCounty").ToString.ToLower
                    Row("DelCountry") = Row("DelCountry").ToString.ToLower
                    If Row.Table.Columns.Contains("CompanyName") Then
                        Row("CompanyName") = Row("CompanyName").ToString.ToLower
                    End If
                    If Row.Table.Columns.Contains("DelCompanyName") Then
                        Row("DelCompanyName") = Row("DelCompanyName").ToString.ToLower
                    End If
                Case "proper case"
                    Row("DelContactName") = Text.ToProperCase(Row("DelContactName").ToString)
                    Row("DelAddress1") = Text.ToProperCase(Row("DelAddress1").ToString)
                    Row("DelAddress2") = Text.ToProperCase(Row("DelAddress2").ToString)
                    Row("DelTown") = Text.ToProperCase(Row("DelTown").ToString)
                    Row("DelCounty") = Text.ToProperCase(Row("DelCounty").ToString)
                    Row("DelCountry") = Text.ToProperCase(Row("DelCountry").ToString)
                    If Row.Table.Columns.Contains("CompanyName") Then
                        Row("CompanyName") = Text.ToProperCase(Row("CompanyName").ToString)
                    End If
                    If Row.Table.Columns.Contains("DelCompanyName") Then
                        Row("DelCompanyName") = Text.ToProperCase(Row("DelCompanyName").ToString)
                    End If
            End Select
        End If


        ' Invoice fields have no Country column, unlike the delivery block, which includes
        ' DelCountry.
        If Row.Table.Columns.Contains("Address1") Then
            Select Case Job.AddressFormat.ToLower
                Case "upper case"
                    Row("ContactName") = Row("ContactName").ToString.ToUpper
                    Row("Address1") = Row("Address1").ToString.ToUpper
                    Row("Address2") = Row("Address2").ToString.ToUpper
                    Row("Town") = Row("Town").ToString.ToUpper
                    Row("County") = Row("County").ToString.ToUpper
                    If Row.Table.Columns.Contains("CompanyName") Then
                        Row("CompanyName") = Row("CompanyName").ToString.ToUpper
                    End If
                    If Row.Table.Columns.Contains("DelCompanyName") Then
                        Row("DelCompanyName") = Row("DelCompanyName").ToString.ToUpper
                    End If
                Case "lower case"
                    Row("ContactName") = Row("ContactName").ToString.ToLower
                    Row("Address1") = Row("Address1").ToString.ToLower
                    Row("Address2") = Row("Address2").ToString.ToLower
                    Row("Town") = Row("Town").ToString.ToLower
                    Row("County") = Row("County").ToString.ToLower
                    If Row.Table.Columns.Contains("CompanyName") Then
                        Row("CompanyName") = Row("CompanyName").ToString.ToLower
                    End If
                    If Row.Table.Columns.Contains("DelCompanyName") Then
                        Row("DelCompanyName") = Row("DelCompanyName").ToString.ToLower
                    End If
                Case "proper case"
                    Row("ContactName") = Text.ToProperCase(Row("ContactName").ToString)
                    Row("Address1") = Text.ToProperCase(Row("Address1").ToString)
                    Row("Address2") = Text.ToProperCase(Row("Address2").ToString)
                    Row("Town") = Text.ToProperCase(Row("Town").ToString)
                    Row("County") = Text.ToProperCase(Row("County").ToString)
                    If Row.Table.Columns.Contains("CompanyName") Then
                        Row("CompanyName") = Text.ToProperCase(Row("CompanyName").ToString)
                    End If
                    If Row.Table.Columns.Contains("DelCompanyName") Then
                        Row("DelCompanyName") = Text.ToProperCase(Row("DelCompanyName").ToString)
                    End If
            End Select
        End If

    End Sub

#End Region

#Region "Sub FormatPostCode(ByVal Row As DataRow)"

    ''' <summary>
    ''' Only upper-casing is offered; each postcode column is checked on its own, so tables with
    ''' just one of them are fine.
    ''' </summary>
    Protected Sub FormatPostCode(ByVal Row As DataRow)

        If Row.Table.Columns.Contains("DelPostCode") Then Row("DelPostCode") = Row("DelPostCode").ToString.ToUpper
        If Row.Table.Columns.Contains("PostCode") Then Row("PostCode") = Row("PostCode").ToString.ToUpper

    End Sub

#End Region

#Region "Sub FormatCompanyName(ByVal Row As DataRow)"

    ''' <summary>
    ''' Only CompanyName is changed; a setting outside the three listed values leaves it unchanged.
    ''' </summary>
    Protected Sub FormatCompanyName(ByVal Row As DataRow)

        If Row.Table.Columns.Contains("CompanyName") Then
            Select Case Job.CompanyNameFormat.ToLower
                Case "upper case"
                    Row("CompanyName") = Row("CompanyName").ToString.ToUpper
                Case "lower case"
                    Row("CompanyName") = Row("CompanyName").ToString.ToLower
                Case "proper case"
                    Row("CompanyName") = Text.ToProperCase(Row("CompanyName").ToString)
            End Select
        End If

    End Sub

#End Region

#End Region

End Class
