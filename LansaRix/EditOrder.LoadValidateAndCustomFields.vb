' Runs a dialog for editing one order. The constructor stores the order and job keys and looks up
' the job row. Load builds filtered DataViews over the shared application data set for the order,
' its items, its customer and the custom fields, and binds each view to the form's grids and
' binding sources. FullOrder gathers the job, customer row, order row and item view, so the total
' can be shown and ValidateOrder can check the edited data. The OK button commits pending binding
' edits before it validates. The custom-field grids read and write values through two wrappers
' whose RowFilter is reset on every event.
Imports Infragistics.Win.UltraWinEditors

Imports QueryADataset.SQLiteDB

Partial Public Class EditOrder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the job, customer row, order row and item view for this order. Load fills it, and the
    ''' OK button passes it to ValidateOrder.
    ''' </summary>
    Public FullOrder As New OrderInfo

    ''' <summary>
    ''' The keys and job row are set before InitializeComponent, so Load can use them. The job with
    ''' this JobID must exist, because element 0 of the Select result is read.
    ''' </summary>
    Public Sub New(ByVal OrderIDNo As String, ByVal JobIDNo As String)
        OrderID = OrderIDNo
        JobID = JobIDNo
        Job = AppDataSet.Jobs.Select("JobID=" & JobID)(0)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub EditOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Editing Order: " & Me.OrderID

        ' Every view below is built on the shared application data set, so bound edits change its
        ' rows directly.
        DataDataSet = AppDataSet

        ' ValueMember and DisplayMember are set before DataSource, so the list binds with the
        ' right columns.
        LstCountryCode.ValueMember = "COUNTRY_CODE"
        LstCountryCode.DisplayMember = "COUNTRY_NAME"
        LstCountryCode.DataSource = GetCountryCodes(Job)
        LstCurrencyList.ValueMember = "CODE"
        LstCurrencyList.DisplayMember = "NAME"
        LstCurrencyList.DataSource = GetCurrencys(Job)

        ' Each item's key is the numeric payment code as text, and the display text repeats that
        ' code.
        DrpPaymentType.Items.Add("1", "1 Sales Invoice (SI)")
        DrpPaymentType.Items.Add("2", "2 Sales Credit (SC)")
        DrpPaymentType.Items.Add("3", "3 Sales Receipt (SR)")
        DrpPaymentType.Items.Add("4", "4 Sales Receipt on Account (SA)")
        DrpPaymentType.Items.Add("5", "5 Sales Discount (SD)")
        DrpPaymentType.Items.Add("6", "6 Purchase Invoice (PI)")
        DrpPaymentType.Items.Add("7", "7 Purchase Credit (PC)")
        DrpPaymentType.Items.Add("10", "10 Purchase Discount (PD)")
        ' Code 25 is offered only when a connection is possible and the connector for the job's
        ' data path reports version 12 or later.
        If My.Application.CanConnectToSage Then
            Dim sdo As New SageSDOObjects.Sage.SageConnector
            sdo.CompanyPath = Job.SageAccDataPath
            If sdo.Version >= 12 Then
                DrpPaymentType.Items.Add("25", "25 Purchase Receipt (PR)")
            End If
        End If

        ' Builds an in-memory list of insert options from two string columns. The first row has an
        ' empty value and the text "Not Set".
        Dim InsertOptions As New DataTable("InsertAs")
        InsertOptions.Columns.Add("value")
        InsertOptions.Columns.Add("text")

        Dim NewRow As DataRow = InsertOptions.NewRow
        NewRow("value") = ""
        NewRow("text") = "Not Set"
        InsertOptions.Rows.Add(NewRow)
        NewRow = InsertOptions.NewRow
        NewRow("value") = "Invoice"
        NewRow("text") = "Invoice"
        InsertOptions.Rows.Add(NewRow)
        NewRow = InsertOptions.NewRow
        NewRow("value") = "SOP"
        NewRow("text") = "Sales Order"
        InsertOptions.Rows.Add(NewRow)
        NewRow = InsertOptions.NewRow
        NewRow("value") = "POP"
        NewRow("text") = "Purchase Order"
        InsertOptions.Rows.Add(NewRow)
        NewRow = InsertOptions.NewRow
        NewRow("value") = "TRANSACTION"
        NewRow("text") = "Transaction"
        InsertOptions.Rows.Add(NewRow)
        LstInsertAs.DataSource = InsertOptions.DefaultView

        ' Single quotes in OrderID are doubled so it fits inside the filter's quoted literal. For
        ' example, OrderID O'B with JobID 7 gives "OrderID='O''B' AND JobID=7". JobID is compared
        ' unquoted.
        OrderItemsDV = New DataView(DataDataSet.OrderItems, "OrderID='" & OrderID.Replace("'", "''") & "' AND JobID=" & JobID, "", DataViewRowState.CurrentRows)
        OrdersDV = New DataView(DataDataSet.Orders, "OrderID='" & OrderID.Replace("'", "''") & "' AND JobID=" & JobID, "", DataViewRowState.CurrentRows)
        UltraGrid1.DataSource = OrderItemsDV
        ' Each binding source takes its view's filter first: Mono's BindingSource otherwise sets
        ' the view's RowFilter to its own empty one, and the view then shows every row.
        OrdersSource1.Filter = OrdersDV.RowFilter
        OrdersSource1.DataSource = OrdersDV
        ' Setup stops here when no order matches, because the steps below read row 0 of the order
        ' and customer views.
        If OrdersDV.Count > 0 Then
            CustomersDV = New DataView(DataDataSet.Customers, "CustomerID='" & OrdersDV(0).Item("CustomerID").ToString.Replace("'", "''") & "' AND JobID=" & JobID, "", DataViewRowState.CurrentRows)
            CustomersSource.Filter = CustomersDV.RowFilter
            CustomersSource.DataSource = CustomersDV
        Else
            MsgBox("No Order found to edit")
            Me.Close()
            Exit Sub
        End If

        FullOrder.ActiveJob = Job
        ' Takes row 0 of the customer view, so the order's CustomerID must match a customer in
        ' this job.
        FullOrder.Customer = CustomersDV.Item(0).Row
        FullOrder.Order = OrdersDV(0).Row
        FullOrder.OrderItems = OrderItemsDV

        ' Custom field definitions are split by table type into two views, one for customers and
        ' one for orders, each feeding its own grid.
        CustomFieldsCustomersDV = New DataView(DataDataSet.CustomFields, "JobID=" & JobID & " AND AppTable=" & AppTableType.Customers, "", DataViewRowState.CurrentRows)

        CustomFieldsCustomersSource.Filter = CustomFieldsCustomersDV.RowFilter
        CustomFieldsCustomersSource.DataSource = CustomFieldsCustomersDV

        CustomFieldsOrdersDV = New DataView(DataDataSet.CustomFields, "JobID=" & JobID & " AND AppTable=" & AppTableType.Orders, "", DataViewRowState.CurrentRows)

        CustomFieldsOrdersSource.Filter = CustomFieldsOrdersDV.RowFilter
        CustomFieldsOrdersSource.DataSource = CustomFieldsOrdersDV


        ' The wrappers hold every custom value of the job for each table type. The grid events
        ' below narrow them by resetting RowFilter.
        CustomerData = New CustomFieldDataWrapper(New DataView(DataDataSet.CustomFieldData, "JobID=" & JobID & " AND AppTable=" & AppTableType.Customers, "", DataViewRowState.CurrentRows))
        OrderData = New CustomFieldDataWrapper(New DataView(DataDataSet.CustomFieldData, "JobID=" & JobID & " AND AppTable=" & AppTableType.Orders, "", DataViewRowState.CurrentRows))

        ' Reads the subtotal only after FullOrder has been filled above.
        LblTotal.Text = FullOrder.SubTotal
    End Sub

    ''' <summary>
    ''' EndEdit pushes pending edits from the customer, order and item bindings into their rows, so
    ''' validation sees the current input.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            CustomersSource.EndEdit()
            OrdersSource1.EndEdit()
            OrderItemsBindingSource.EndEdit()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Edit Order")
            CustomersDV = New DataView(DataDataSet.Customers, "CustomerID='" & OrdersDV(0).Item("CustomerID").ToString.Replace("'", "''") & "' AND JobID=" & JobID, "", DataViewRowState.CurrentRows)
            CustomersSource.Filter = CustomersDV.RowFilter
            CustomersSource.DataSource = CustomersDV
            Exit Sub
        End Try

        ' ValidateOrder checks FullOrder, whose rows are the ones just committed. The dialog
        ' closes with OK only when the order is valid.
        Dim valresult As ValidationResult = ValidateOrder(FullOrder)
        If valresult.IsValid Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            ' When validation fails, the customer binding is rebuilt and FailedReason is shown in
            ' a modal error viewer.
            CustomersDV = New DataView(DataDataSet.Customers, "CustomerID='" & OrdersDV(0).Item("CustomerID").ToString.Replace("'", "''") & "' AND JobID=" & JobID, "", DataViewRowState.CurrentRows)
            CustomersSource.Filter = CustomersDV.RowFilter
            CustomersSource.DataSource = CustomersDV
            Dim errorsform As New ErrorViewer
            errorsform.Text = "Validation Failed"
            errorsform.TextBox1.Text = valresult.FailedReason
            errorsform.ShowDialog(Me)
            errorsform.Close()
            errorsform.Dispose()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub CustomerCustomDataGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles CustomerCustomDataGrid.InitializeRow
        ' The shared wrapper is refiltered to this customer and the row's field. A stored value
        ' fills the ImportValue cell, and with no match the cell is left as it is.
        Me.CustomerData.RowFilter = "CustomerID='" & FullOrder.Customer.Item("CustomerID").ToString.Replace("'", "''") & "' AND CustomFieldID=" & e.Row.Cells.Item("CustomFieldID").Value
        If Me.CustomerData.Count > 0 Then
            e.Row.Cells.Item("ImportValue").Value = Me.CustomerData.ImportValue
        End If
    End Sub

    Private Sub OrderCustomDataGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles OrderCustomDataGrid.InitializeRow
        ' Same as the customer handler, but the match uses this order's OrderID.
        Me.OrderData.RowFilter = "OrderID='" & FullOrder.Order.Item("OrderID").ToString.Replace("'", "''") & "' AND CustomFieldID=" & e.Row.Cells.Item("CustomFieldID").Value
        If Me.OrderData.Count > 0 Then
            e.Row.Cells.Item("ImportValue").Value = Me.OrderData.ImportValue
        End If
    End Sub

    Private Sub CustomerCustomDataGrid_AfterCellUpdate(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles CustomerCustomDataGrid.AfterCellUpdate
        ' The wrapper filter is reset first, because InitializeRow may have pointed it at another
        ' field. A matching value is overwritten; otherwise a new wrapper row is filled with the
        ' table type, job, customer, field and text.
        Me.CustomerData.RowFilter = "CustomerID='" & FullOrder.Customer.Item("CustomerID").ToString.Replace("'", "''") & "' AND CustomFieldID=" & e.Cell.Row.Cells.Item("CustomFieldID").Value
        If Me.CustomerData.Count > 0 Then
            Me.CustomerData.ImportValue = e.Cell.Text
        Else
            Dim newrow As CustomFieldDataRowWrapper = Me.CustomerData.NewRow()
            newrow.AppTable = AppTableType.Customers
            newrow.JobID = JobID
            newrow.CustomerID = FullOrder.Customer.Item("CustomerID")
            newrow.CustomFieldID = e.Cell.Row.Cells.Item("CustomFieldID").Value
            newrow.ImportValue = e.Cell.Text
        End If
    End Sub

    Private Sub OrderCustomDataGrid_AfterCellUpdate(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles OrderCustomDataGrid.AfterCellUpdate
        ' Writes the edited cell text back to the stored value for this order and field. If none
        ' exists, a new row is filled with the table type, job, order, field and text.
        Me.OrderData.RowFilter = "OrderID='" & FullOrder.Order.Item("OrderID").ToString.Replace("'", "''") & "' AND CustomFieldID=" & e.Cell.Row.Cells.Item("CustomFieldID").Value
        If Me.OrderData.Count > 0 Then
            Me.OrderData.ImportValue = e.Cell.Text
        Else
            Dim newrow As CustomFieldDataRowWrapper = Me.OrderData.NewRow()
            newrow.AppTable = AppTableType.Orders
            newrow.JobID = JobID
            newrow.OrderID = FullOrder.Order.Item("OrderID")
            newrow.CustomFieldID = e.Cell.Row.Cells.Item("CustomFieldID").Value
            newrow.ImportValue = e.Cell.Text
        End If
    End Sub

    Private Sub UltraGrid1_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles UltraGrid1.ClickCellButton
        ' The item editor gets the ID from the grid's active row, not from e.Cell, and this dialog
        ' waits until it closes.
        Dim orderitemscreen As New EditOrderItem(OrderID, JobID, UltraGrid1.ActiveRow.Cells("ID").Value)
        orderitemscreen.ShowDialog(Me)
        orderitemscreen.Close()
        orderitemscreen.Dispose()
    End Sub
    ''' <summary>
    ''' Serves both TextBox30 and TextBox51. sender is the editor that was clicked, and the chosen
    ''' account goes back into it.
    ''' </summary>
    Private Sub ChooseSageAccount(ByVal sender As Object, ByVal e As EditorButtonEventArgs) Handles TextBox30.EditorButtonClick, TextBox51.EditorButtonClick
        Dim box As UltraTextEditor = sender
        Dim ShowCustomers As Boolean = True
        ' False is passed to the chooser only when the job's InsertAs text is exactly "Purchase
        ' Order (POP)".
        If Job.InsertAs = "Purchase Order (POP)" Then
            ShowCustomers = False
        End If
        Dim csform As New CustomerSupplierChooser(Job, box.Text, ShowCustomers)
        If csform.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            ' If no row is active after OK, the box keeps its current text.
            If Not csform.UltraGrid1.ActiveRow Is Nothing Then
                box.Text = csform.UltraGrid1.ActiveRow.Cells.Item("ACCOUNT_REF").Text
            End If
        End If
        csform.Close()
        csform.Dispose()
    End Sub

    ''' <summary>
    ''' Always passes False as the chooser's third argument, and copies the active row's ACCOUNT_REF
    ''' into TextBox52 on OK.
    ''' </summary>
    Private Sub TextBox52_EditorButtonClick(sender As Object, e As EditorButtonEventArgs) Handles TextBox52.EditorButtonClick
        Dim csform As New CustomerSupplierChooser(Job, TextBox52.Text, False)
        If csform.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            If Not csform.UltraGrid1.ActiveRow Is Nothing Then
                TextBox52.Text = csform.UltraGrid1.ActiveRow.Cells.Item("ACCOUNT_REF").Text
            End If
        End If
        csform.Close()
        csform.Dispose()
    End Sub
End Class
