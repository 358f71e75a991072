' Pulls orders whose flag column is 0, together with their customers and item lines, from a
' Jet/ACE database file into the in-memory AppDataSet, then marks the fetched orders in the source
' so they are not fetched again. The constructor stores the job and three deferred queries over
' the job's field mappings, one per app table, and both the SQL builders and the merge loop read
' those queries. ImportOrders opens a connection from NewConnection, counts, and fills three
' DataTables using the builders' SELECT statements. It then merges each new order with its
' customer and items and finally calls UpdateStatusSQL. All three selects filter on the same flag
' column being 0, so they describe the same set of orders.
Imports System
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports System.Text

Public Class AccessImporter
	Inherits BaseDatabaseImporter

	Public Sub New(ByVal JobInfo As DataDataSet.JobsRow)
		Job = JobInfo
		' The mapping queries are LINQ queries and run lazily, so each For Each over them reads
		' AppDataSet.FieldMappings again; mapping rows marked deleted are skipped.
		Dim ActiveMappings = From Rows In AppDataSet.FieldMappings Where Rows.RowState <> DataRowState.Deleted
		CustomerMapping = From Rows In ActiveMappings Where Rows.JobID = Job.JobID And Rows.AppTable = TableID.Customers
		OrderMapping = From Rows In ActiveMappings Where Rows.JobID = Job.JobID And Rows.AppTable = TableID.Orders
		OrderItemMapping = From Rows In ActiveMappings Where Rows.JobID = Job.JobID And Rows.AppTable = TableID.OrderItems
	End Sub


	Public Sub ImportOrders()
		Call DebugLogEvent("AccessImporter.ImportOrders Start, Job=" & Job.JobName, Job, False)

		Dim DbConn As Common.DbConnection
		Dim DbCmd As Common.DbCommand
		Dim DbAdapter As Common.DbDataAdapter

		Dim Row As DataRow
		Dim OrdRows, ItemsRows As DataRow()
		Dim NewRow, NewItem As DataRow
		Dim NewOrder As DataDataSet.OrdersRow
		Dim CustomerTbl, OrdersTbl, ItemsTbl As DataTable
		Dim JobDefs, CustomerDefs, OrdersDefs, ItemsDefs As EnumerableRowCollection(Of DataDataSet.DefaultValuesRow)

		DbConn = NewConnection()

		DbCmd = DbConn.CreateCommand()

		' A timeout of zero or less keeps the provider's default.
		If Job.DbCommandTimeOut > 0 Then
			DbCmd.CommandTimeout = Job.DbCommandTimeOut
		End If

		DbCmd.Connection = DbConn

		' The adapter comes from the factory of the connection's own provider, so it also matches
		' a connection returned by an override of NewConnection.
		DbAdapter = Common.DbProviderFactories.GetFactory(DbConn).CreateDataAdapter()
		DbAdapter.SelectCommand = DbCmd

		If Progress.Cancel Then GoTo ExitImport

		Try
			DbConn.Open()
		Catch ex As Exception
			' A connection failure is reported, not thrown; jumping to ExitImport still logs the
			' end and turns cancelling back on.
			RaiseError(ex)
			GoTo ExitImport
		End Try

		Try
			DbCmd.CommandText = GetRecordCountSQL()

			Progress.Value = 0
			' The maximum is the number of customers with unflagged orders, from
			' GetRecordCountSQL; it only applies during the fetch and is reset to the order count
			' before merging.
			Progress.Maximum = DbCmd.ExecuteScalar()
			Progress.Text = Job.JobName & " : " & "Fetching New Orders"
			Progress.Show(True)
			Application.DoEvents()

			DbAdapter.SelectCommand.CommandText = GetSelectCustomersSQL()
			CustomerTbl = New DataTable
			' The RowChanged handler is attached only while each Fill runs and removed right
			' after, so later edits to these tables do not raise it.
			AddHandler CustomerTbl.RowChanged, AddressOf DataTable_RowChanged
			DbAdapter.Fill(CustomerTbl)
			RemoveHandler CustomerTbl.RowChanged, AddressOf DataTable_RowChanged

			DbAdapter.SelectCommand.CommandText = GetSelectOrdersSQL()
			OrdersTbl = New DataTable
			AddHandler OrdersTbl.RowChanged, AddressOf DataTable_RowChanged
			DbAdapter.Fill(OrdersTbl)
			RemoveHandler OrdersTbl.RowChanged, AddressOf DataTable_RowChanged

			DbAdapter.SelectCommand.CommandText = GetSelectItemsSQL()
			ItemsTbl = New DataTable
			AddHandler ItemsTbl.RowChanged, AddressOf DataTable_RowChanged
			DbAdapter.Fill(ItemsTbl)
			RemoveHandler ItemsTbl.RowChanged, AddressOf DataTable_RowChanged

			If Progress.Cancel Then GoTo ExitImport

			' Discount updates run on the fetched tables before any row is copied into AppDataSet.
			Call UpdateDiscountsOrder(OrdersTbl)
			Call UpdateDiscountsItems(ItemsTbl)

			Progress.Value = 0
			Progress.Maximum = OrdersTbl.Rows.Count()
			Progress.Text = Job.JobName & " : " & "Merging New Orders"
			Application.DoEvents()

			If Progress.Cancel Then GoTo ExitImport

			' From here on the user can no longer cancel, because rows start being added to
			' AppDataSet; only the lines after ExitImport turn cancelling back on.
			Progress.CanCancel = False
			' Default values are filtered by job, then split by module ID: SalesOrderProcessing
			' defaults go to customers, InvoicingAndSaleAnalysis to orders and Stock to items.
			JobDefs = From Rows In AppDataSet.DefaultValues Where Rows.RowState <> DataRowState.Deleted AndAlso Rows.JobID = Job.JobID
			CustomerDefs = From Rows In JobDefs Where Rows.SoiModule = SOI_Modules.ModuleIDs.SalesOrderProcessing
			OrdersDefs = From Rows In JobDefs Where Rows.SoiModule = SOI_Modules.ModuleIDs.InvoicingAndSaleAnalysis
			ItemsDefs = From Rows In JobDefs Where Rows.SoiModule = SOI_Modules.ModuleIDs.Stock

			Rem Add the new order
			For Each Row In OrdersTbl.Rows
				' An order already in AppDataSet.Orders for this job is not added again. Single
				' quotes are doubled because the value sits inside a DataTable filter expression,
				' so an ID O'1 becomes 'O''1'.
				If AppDataSet.Orders.Select("JobID=" & Job.JobID & " AND OrderID='" & Row(Job.DbOrdTblOrderID).ToString().Replace("'", "''") & "'").Length = 0 Then
					OrdRows = CustomerTbl.Select("[" & Job.DbCustTblCustID & "]='" & Row(Job.DbOrdTblCustID).ToString().Replace("'", "''") & "'")
					' An order with no matching customer row or no item rows is not added. One with no
					' item rows stays in OrdersTbl, so it is still flagged at the source below.
					If OrdRows.Length > 0 Then
						ItemsRows = ItemsTbl.Select("[" & Job.DbItemsTblOrderID & "]='" & Row(Job.DbOrdTblOrderID).ToString().Replace("'", "''") & "'")
						If ItemsRows.Length > 0 Then
							' An existing customer is overwritten in place from the mappings but
							' gets no default values; only a newly created customer row gets them.
							Dim TheCustomer() As DataRow = AppDataSet.Customers.Select("JobID=" & Job.JobID & " AND CustomerID='" & OrdRows(0)(Job.DbCustTblCustID).ToString().Replace("'", "''") & "'")
							Dim CustomerRow As DataRow = Nothing
							If TheCustomer.Length = 0 Then
								NewRow = AppDataSet.Customers.NewRow

								NewRow("JobID") = Job.JobID
								NewRow("CustomerID") = OrdRows(0)(Job.DbCustTblCustID)
								For Each Map As DataDataSet.FieldMappingsRow In CustomerMapping
									' Mappings whose AppField is not a column of the target table
									' are skipped, for customers, orders and items alike.
									If NewRow.Table.Columns.Contains(Map.AppField) Then
										NewRow(Map.AppField) = OrdRows(0)(Map.DbField)
									End If
								Next
								ApplyDefaultValuesToRow(NewRow, CustomerDefs)
								AppDataSet.Customers.Rows.Add(NewRow)

								CustomerRow = NewRow
							Else
								TheCustomer(0)("JobID") = Job.JobID
								TheCustomer(0)("CustomerID") = OrdRows(0)(Job.DbCustTblCustID)
								For Each Map As DataDataSet.FieldMappingsRow In CustomerMapping
									If TheCustomer(0).Table.Columns.Contains(Map.AppField) Then
										TheCustomer(0)(Map.AppField) = OrdRows(0)(Map.DbField)
									End If
								Next
								CustomerRow = TheCustomer(0)
							End If

							Call ImportCustomFieldDataCustomers(OrdRows(0), Job.DbOrdTblCustID)
							Call DoCustomerCommonActions(CustomerRow)

							NewOrder = AppDataSet.Orders.NewOrdersRow
							NewOrder("OrderID") = Row(Job.DbOrdTblOrderID)
							NewOrder("CustomerID") = Row(Job.DbOrdTblCustID)
							NewOrder("JobID") = Job.JobID
							' A new order starts as not saved and not marked invalid.
							NewOrder("SavedToSage") = 0
							NewOrder("SaveToSageInvalid") = 0
							For Each Map As DataDataSet.FieldMappingsRow In OrderMapping
								If NewOrder.Table.Columns.Contains(Map.AppField) Then
									NewOrder(Map.AppField) = Row(Map.DbField)
								End If
							Next
							ApplyDefaultValuesToRow(NewOrder, OrdersDefs)
							AppDataSet.Orders.Rows.Add(NewOrder)

							SetOrderAddress(CustomerRow, NewOrder)

							Call DoOrderCommonActions(NewOrder)

							For Each ItemsRow As DataRow In ItemsRows
								NewItem = AppDataSet.OrderItems.NewRow
								NewItem("JobID") = Job.JobID
								' Each item's OrderID comes from the items table's own order ID
								' column, which the Select above matched to this order.
								NewItem("OrderID") = ItemsRow(Job.DbItemsTblOrderID)
								For Each Map As DataDataSet.FieldMappingsRow In OrderItemMapping
									If NewItem.Table.Columns.Contains(Map.AppField) Then
										NewItem(Map.AppField) = ItemsRow(Map.DbField)
									End If
								Next

								ApplyDefaultValuesToRow(NewItem, ItemsDefs)
								AppDataSet.OrderItems.Rows.Add(NewItem)

								Call DoItemCommonActions(NewItem)
							Next

							' Discounts are applied only after all of the order's items have been
							' added.
							Call ApplyDiscounts(NewOrder)
						End If
					End If
				End If

				' The custom field imports run for every fetched order, including ones skipped
				' above as already present or lacking a customer or items.
				Call ImportCustomFieldDataOrders(Row, Job.DbOrdTblOrderID)
				Dim ProductCodeField As String = ""
				' If several item mappings target ProductCode, the last one wins; with none, item
				' and product custom fields are not imported.
				For Each Map As DataDataSet.FieldMappingsRow In OrderItemMapping
					If Map.AppField = "ProductCode" Then
						ProductCodeField = Map.DbField
					End If
				Next
				If ProductCodeField <> "" Then
					' This loop goes over every row of ItemsTbl, not only this order's items, and
					' runs once per fetched order.
					For Each ItemsRow As DataRow In ItemsTbl.Rows
						ImportCustomFieldDataOrderItems(ItemsRow, Job.DbItemsTblOrderID, ProductCodeField)
						ImportCustomFieldDataProducts(ItemsRow, Job.DbItemsTblOrderID, ProductCodeField)
					Next
				End If
				Progress.PerformStep(False)
			Next

			FinishImport()

			' An order whose customer row was not fetched is taken out, so it is not flagged and
			' is fetched again on the next run.
			For Each Row In OrdersTbl.Select()
				If CustomerTbl.Select("[" & Job.DbCustTblCustID & "]='" & Row(Job.DbOrdTblCustID).ToString().Replace("'", "''") & "'").Length = 0 Then Row.Delete()
			Next
			' AcceptChanges removes the deleted rows, so the count and the UPDATE below only see
			' orders whose customer was fetched.
			OrdersTbl.AcceptChanges()

			Rem Update Import Flags
			If Not(Job.DisableFetchNotifications) And OrdersTbl.Rows.Count > 0 Then
				' Flags are only set when notifications are enabled and at least one order
				' remains, which UpdateStatusSQL needs.
				Call UpdateStatusSQL(DbCmd, OrdersTbl)
			End If
		Finally
			' Leaving this Try by GoTo ExitImport still runs this Finally first.
			DbConn.Close()
		End Try

ExitImport:
		Call DebugLogEvent("AccessImporter.ImportOrders End, Job=" & Job.JobName, Job, False)

		Progress.CanCancel = True

		' This second Close covers the paths that jump here without passing the Finally; any error
		' from it is ignored.
		Try
			DbConn.Close()
		Catch ex As Exception

		End Try
	End Sub


	''' <summary>
	''' The connection to the job's database file; SqlServerImporter connects to a server instead.
	''' </summary>
	Protected Overridable Function NewConnection() As Common.DbConnection
		Dim sb As New OleDbConnectionStringBuilder

		' Only .mdb and .accdb, in any letter case, get a provider; any other extension leaves
		' Provider unset.
		Select Case IO.Path.GetExtension(Job.DatabaseName).ToLower()
			Case ".mdb"
				sb.Provider = "Microsoft.Jet.OLEDB.4.0"

			Case ".accdb"
				sb.Provider = "Microsoft.ACE.OLEDB.12.0"
		End Select


		sb.DataSource = Job.DatabaseName
		' With PersistSecurityInfo off, the password is not kept in the connection's
		' ConnectionString once it is open.
		sb.PersistSecurityInfo = False
		' The password is only added when the job has one.
		If Job.DatabasePassword <> "" Then
			sb("Database Password") = Job.DatabasePassword
		End If

		Return New OleDbConnection(sb.ConnectionString)
	End Function

	Private Function GetSelectOrdersSQL() As String
		' Each mapped column is listed. If its AppField is also an import field in CustomFields
		' for Orders, the column is aliased to that name, e.g. DbField Ref with AppField Reference
		' gives [Ref] AS [Reference],. The order and customer ID columns always end the list,
		' which also leaves no trailing comma.
		GetSelectOrdersSQL = "SELECT "
		For Each Map As DataDataSet.FieldMappingsRow In OrderMapping
			If AppDataSet.CustomFields.Select("JobID=" & Job.JobID & " AND AppTable=" & TableID.Orders & " AND ImportField='" & Map.AppField & "'").Count > 0 Then
				GetSelectOrdersSQL &= "[" & Map.DbField & "] AS [" & Map.AppField & "],"
			Else
				GetSelectOrdersSQL &= "[" & Map.DbField & "],"
			End If
		Next
		GetSelectOrdersSQL &= "[" & Job.DbOrdTblOrderID & "],"
		GetSelectOrdersSQL &= "[" & Job.DbOrdTblCustID & "]"
		GetSelectOrdersSQL &= " FROM [" & Job.DbOrdTbl & "]"
		' Only orders whose flag column is 0 are selected; UpdateStatusSQL sets it to 1 after an
		' import.
		GetSelectOrdersSQL &= " WHERE [" & Job.DbOrdTblFlagField & "]=0"
	End Function

	Private Function GetSelectCustomersSQL() As String
		GetSelectCustomersSQL = "SELECT "
		For Each Map As DataDataSet.FieldMappingsRow In CustomerMapping
			If AppDataSet.CustomFields.Select("JobID=" & Job.JobID & " AND AppTable=" & TableID.Customers & " AND ImportField='" & Map.AppField & "'").Count > 0 Then
				GetSelectCustomersSQL &= "[" & Map.DbField & "] AS [" & Map.AppField & "],"
			Else
				GetSelectCustomersSQL &= "[" & Map.DbField & "],"
			End If
		Next
		GetSelectCustomersSQL &= "[" & Job.DbCustTblCustID & "]"
		GetSelectCustomersSQL &= " FROM [" & Job.DbCustTbl & "]"
		' Customers are limited to those referenced by an unflagged order, the same set
		' GetRecordCountSQL counts.
		GetSelectCustomersSQL &= " WHERE [" & Job.DbCustTblCustID & "] IN(SELECT DISTINCT [" & Job.DbOrdTblCustID & "] FROM [" & Job.DbOrdTbl & "] WHERE [" & Job.DbOrdTblFlagField & "]=0)"
	End Function

	Private Function GetSelectItemsSQL() As String
		GetSelectItemsSQL = "SELECT "
		For Each Map As DataDataSet.FieldMappingsRow In OrderItemMapping
			If AppDataSet.CustomFields.Select("JobID=" & Job.JobID & " AND AppTable=" & TableID.OrderItems & " AND ImportField='" & Map.AppField & "'").Count > 0 Then
				GetSelectItemsSQL &= "[" & Map.DbField & "] AS [" & Map.AppField & "],"
			Else
				GetSelectItemsSQL &= "[" & Map.DbField & "],"
			End If
		Next
		GetSelectItemsSQL &= "[" & Job.DbItemsTblOrderID & "]"
		GetSelectItemsSQL &= " FROM [" & Job.DbItemsTbl & "]"
		' Items are limited to those belonging to unflagged orders.
		GetSelectItemsSQL &= " WHERE [" & Job.DbItemsTblOrderID & "] IN(SELECT DISTINCT [" & Job.DbOrdTblOrderID & "] FROM [" & Job.DbOrdTbl & "] WHERE [" & Job.DbOrdTblFlagField & "]=0)"
		' The sort type is appended as given after the sort column. The merge loop's Select
		' returns rows in table order, so this sort decides the order in which an order's items
		' are added.
		If Job.DbItemsTblSortColumn <> "" Then
			GetSelectItemsSQL &= " ORDER BY [" & Job.DbItemsTblSortColumn & "] " & Job.DbItemsTblSortType
		End If
	End Function

	Private Sub UpdateStatusSQL(ByVal Cmd As System.Data.IDbCommand, ByVal Tbl As DataTable)
		Call DebugLogEvent("AccessImporter.UpdateStatusSQL Start, Job=" & Job.JobName, Job, False)

		Progress.Value = 0
		Progress.Text = Job.JobName & " : " & "The database is updating fetched orders status"
		Application.DoEvents()

		Dim l As String
		Dim OrdersList As New StringBuilder
		Dim Delimit As String = ""

		' IDs from a string or char column are quoted; any other type, such as a number, goes into
		' the list bare.
		Select Case Tbl.Columns(Job.DbOrdTblOrderID).DataType.ToString()
			Case "System.String", "System.Char"
				Delimit = "'"
		End Select

		For Each row As DataRow In Tbl.Rows
			Dim OrderIdValue As String = Convert.ToString(row(Job.DbOrdTblOrderID))
			OrdersList.Append(Delimit & OrderIdValue.Replace("'", "''") & Delimit & ",")
		Next

		' The last character, the trailing comma, is dropped: IDs 7 and 9 build 7,9, and that
		' becomes 7,9. An empty table would make the length -1 and throw, so callers pass at least
		' one row.
		l = OrdersList.ToString(0, OrdersList.Length - 1)
		' The UPDATE runs against DbUpdateTbl but uses the order table's flag and ID column names.
		Cmd.CommandText = "UPDATE [" & Job.DbUpdateTbl & "] SET [" & Job.DbOrdTblFlagField & "]=1 WHERE [" & Job.DbOrdTblOrderID & "] IN(" & l & ")"

		Try
			Cmd.ExecuteNonQuery()
		Catch ex As Exception
			' A failed update is reported, not thrown, so those orders stay unflagged in the
			' source.
			RaiseError(ex, "Error Updating Order Status")
		End Try

		Call DebugLogEvent("AccessImporter.UpdateStatusSQL End, Job=" & Job.JobName, Job, False)
	End Sub

	Private Function GetRecordCountSQL() As String
		' Counts customer rows rather than orders; the result only sets the progress maximum for
		' the fetch phase.
		GetRecordCountSQL = "SELECT COUNT([" & Job.DbCustTblCustID & "]) AS RecordCount FROM [" & Job.DbCustTbl & "] WHERE [" & Job.DbCustTblCustID & "] IN(SELECT DISTINCT [" & Job.DbOrdTblCustID & "] FROM [" & Job.DbOrdTbl & "] WHERE [" & Job.DbOrdTblFlagField & "]=0)"
	End Function
End Class
