Imports MySql.Data.MySqlClient
Public Class MySqlImporter
    Inherits BaseDatabaseImporter

    Sub New(ByVal JobInfo As DataDataSet.JobsRow)

        Job = JobInfo

        ' Where is deferred, so these mappings are re-read from FieldMappings each time they are
        ' enumerated, not fixed at construction.
        Dim FieldMappingsDataRows = MainModule.AppDataSet.FieldMappings.Where(Function(Rows) (Rows.RowState <> DataRowState.Deleted))

        ' AppTable 1, 2 and 3 select the customer, order and order item mappings. The same numbers
        ' are used as SoiModule for the default values.
        CustomerMapping = FieldMappingsDataRows.Where(Function(Rows) ((Rows.JobID = Job.JobID) And Rows.AppTable = TableID.Customers))
        OrderMapping = FieldMappingsDataRows.Where(Function(Rows) ((Rows.JobID = Job.JobID) And Rows.AppTable = TableID.Orders))
        OrderItemMapping = FieldMappingsDataRows.Where(Function(Rows) ((Rows.JobID = Job.JobID) And Rows.AppTable = TableID.OrderItems))

    End Sub

    Public Sub ImportOrders()

        MainModule.DebugLogEvent("MySqlImporter.ImportOrders Start, Job=" & Job.JobName, Job, False)
        Dim ConnectionString As New MySqlConnectionStringBuilder
        ConnectionString.Database = Job.DatabaseName
        ConnectionString.Server = Job.DatabaseHost
        ConnectionString.UserID = Job.DatabaseUserName
        ConnectionString.Password = Job.DatabasePassword
        ' An empty port keeps the connector's default. A non-numeric value makes CUInt throw.
        If Not (Job.DataBasePort = "") Then
            ConnectionString.Port = CUInt(Job.DataBasePort)
        End If

        Dim DbConnection As New MySqlConnection(ConnectionString.ConnectionString)
        Dim Cmd As MySqlCommand = New MySqlCommand()
        ' A zero or negative timeout keeps the command's default.
        If Not (Job.DbCommandTimeOut <= 0) Then
            Cmd.CommandTimeout = Job.DbCommandTimeOut
        End If
        Cmd.Connection = DbConnection

        Dim DA As New MySqlDataAdapter

        DA.SelectCommand = Cmd

        ' Abort if the user clicked the cancel button
        If MainModule.Progress.Cancel = True Then

            ' finish database import here
            GoTo CloseConnection
        End If

        ' A failed connect is reported, and the jump to CloseConnection skips all fetching.
        Try
            DbConnection.Open()
        Catch ex As Exception
            RaiseError(ex, "Error Connecting To Database")
            GoTo CloseConnection
        End Try

        Try
            Cmd.CommandText = GetRecordCountSQL()

            ' Reset the status bar
            MainModule.Progress.Value = 0
            ' COUNT returns a 64-bit value; CInt narrows it and throws above Integer.MaxValue.
            MainModule.Progress.Maximum = CInt(Cmd.ExecuteScalar())
            MainModule.Progress.Text = Job.JobName & " : Fetching New Orders"
            MainModule.Progress.Show(True)
            Application.DoEvents()

            Dim ds As New DataSet

            DA.SelectCommand.CommandText = GetSelectCustomersSQL()
            Dim TblCust As DataTable = ds.Tables.Add("Customers")
            ' for speed disable all column notifications while filling the table
            AddHandler TblCust.RowChanged, AddressOf DataTable_RowChanged
            DA.Fill(TblCust)
            RemoveHandler TblCust.RowChanged, AddressOf DataTable_RowChanged

            DA.SelectCommand.CommandText = GetSelectOrdersSQL()
            Dim TblOrders As DataTable = ds.Tables.Add("Orders")
            ' for speed disable all column notifications while filling the table
            AddHandler TblOrders.RowChanged, AddressOf DataTable_RowChanged
            DA.Fill(TblOrders)
            RemoveHandler TblOrders.RowChanged, AddressOf DataTable_RowChanged

            DA.SelectCommand.CommandText = GetSelectItemsSQL()
            Dim TblOrderItems As DataTable = ds.Tables.Add("OrderItems")
            ' for speed disable all column notifications while filling the table
            AddHandler TblOrderItems.RowChanged, AddressOf DataTable_RowChanged
            DA.Fill(TblOrderItems)
            RemoveHandler TblOrderItems.RowChanged, AddressOf DataTable_RowChanged

            ' The relations are created without constraints, so duplicate or orphan keys do not throw.
            ' Orders are only reached through a customer's child rows, so an order whose customer was
            ' not fetched is never merged.
            ds.Relations.Add("Customer_To_Orders", TblCust.Columns("SOI_CustomerID"), TblOrders.Columns("SOI_CustomerID"), False)
            ds.Relations.Add("Orders_To_OrderItems", TblOrders.Columns("SOI_OrderID"), TblOrderItems.Columns("SOI_OrderID"), False)


            UpdateDiscountsOrder(TblOrders)

            UpdateDiscountsItems(TblOrderItems)


            ' A cancel during the fetch leaves before any validation or merge.
            If MainModule.Progress.Cancel = True Then
                ' finish database import here
                GoTo CloseConnection

            Else
                ' OK

                Dim ProductCodeField As String = ""
                ' The last ProductCode mapping wins. With none, ProductCodeField stays empty and the
                ' custom item and product data are skipped.
                For Each dr In Me.OrderItemMapping
                    If dr.AppField = "ProductCode" Then ProductCodeField = dr.DbField
                Next

                Dim RowCounter As Integer = 0

                ' Reset the status bar
                MainModule.Progress.Value = 0
                MainModule.Progress.Maximum = TblOrders.Rows.Count
                MainModule.Progress.Text = Job.JobName & " : Validating Orders, Step 1"
                Application.DoEvents()

                ' Rows loaded by Fill are Unchanged, so Delete only marks them. They stay in Rows
                ' until AcceptChanges, and Select in step 2 skips them because it reads current rows
                ' only.
                For orderCount As Integer = (TblOrders.Rows.Count - 1) To 0 Step -1 ' I use Rows.Count - 1 because some orders constituent could not be added

                    Dim dRow As DataRow = TblOrders.Rows(orderCount)
                    ' check if there are orderitems for this order
                    If CInt(TblOrderItems.Compute("COUNT(SOI_OrderID)", "SOI_OrderID='" & CStr(dRow("SOI_OrderID")).Replace("'", "''") & "'")) = 0 Then
                        ' No Order Items 
                        dRow.Delete()

                    ElseIf MainModule.AppDataSet.Orders.Select("JobID=" & Job.JobID & " AND OrderID='" & dRow("SOI_OrderID").ToString.Replace("'", "''") & "'").Length > 0 Then
                        ' no duplicate orders from your datasource
                        dRow.Delete()

                    ElseIf dRow.GetParentRows("Customer_To_Orders").Length = 0 Then
                        ' no customer was fetched for this order
                        dRow.Delete()

                    Else
                        ' order is OK
                        If MainModule.Progress.Cancel = True Then
                            ' finish database import here
                            GoTo CloseConnection
                        End If
                    End If
                Next

                ' AcceptChanges physically removes the orders deleted above. Only the kept orders
                ' reach the merge and the status update, so dropped orders are never flagged in the
                ' source and are fetched again on the next run.
                TblOrders.AcceptChanges()

                ' Reset the status bar
                MainModule.Progress.Value = 0
                MainModule.Progress.Maximum = TblCust.Rows.Count
                MainModule.Progress.Text = Job.JobName & " : Validating Orders, Step 2"
                Application.DoEvents()

                ' Customers with no remaining order are dropped, so no empty customer records are
                ' created locally.
                For cusCount As Integer = (TblCust.Rows.Count - 1) To 0 Step -1 ' I use Rows.Count - 1 because some customers constituent could not be added

                    Dim Row As DataRow = TblCust.Rows(cusCount)

                    If TblOrders.Select("SOI_CustomerID='" & Row("SOI_CustomerID").ToString.Replace("'", "''") & "'").Length = 0 Then
                        ' the order will not be added to SOI. Remove this customer
                        Row.Delete()
                        ' don't continue checking other customers. This one will be removed from the customer table in the database
                        ' processing stage where it is flagged so that it won't show up in the SQL next time
                    End If

                    If MainModule.Progress.Cancel = True Then
                        ' finish database import here
                        GoTo CloseConnection

                    Else
                        ' OK
                    End If
                Next

                TblCust.AcceptChanges()

                ' Reset the status bar
                MainModule.Progress.Value = 0
                MainModule.Progress.Maximum = TblCust.Rows.Count
                MainModule.Progress.Text = Job.JobName & " : Merging New Orders..."
                Application.DoEvents()

                ' just in case there is an error and we want to see what we did before terminating the app
                If MainModule.Progress.Cancel = True Then
                    ' finish database import here
                Else
                    ' disable abort
                    MainModule.Progress.CanCancel = False

                    ' From here the merge runs to the end, and the cancel flag is no longer checked.
                    Dim DefaultVals As EnumerableRowCollection(Of DataDataSet.DefaultValuesRow) = MainModule.AppDataSet.DefaultValues.Where(Function(Rows) (Rows.RowState <> DataRowState.Deleted) AndAlso Rows.JobID = Job.JobID)
                    Dim CustRows = DefaultVals.Where(Function(Rows) Rows.SoiModule = SOI_Modules.ModuleIDs.SalesOrderProcessing)
                    Dim OrdRows = DefaultVals.Where(Function(Rows) Rows.SoiModule = SOI_Modules.ModuleIDs.InvoicingAndSaleAnalysis)
                    Dim ItemRows = DefaultVals.Where(Function(Rows) Rows.SoiModule = SOI_Modules.ModuleIDs.Stock)

                    For Each CustRow In TblCust.Select()

                        ' CStr fails on a DBNull customer id. An existing customer is reused and only
                        ' its new orders are added.
                        Dim AppCustomer As DataDataSet.CustomersRow = MainModule.AppDataSet.Customers.Where(Function(Rows) Rows.RowState <> DataRowState.Deleted AndAlso Rows.JobID = Job.JobID And Rows.CustomerID = CStr(CustRow("SOI_CustomerID"))).FirstOrDefault

                        If AppCustomer Is Nothing Then

                            ' Loop Through Orders For Customer.

                            ' only add if new Customer
                            AppCustomer = MainModule.AppDataSet.Customers.NewCustomersRow
                            AppCustomer.JobID = Job.JobID
                            AppCustomer.CustomerID = CustRow("SOI_CustomerID")

                            ' Only columns whose alias matches a local column name are copied. The
                            ' aliases are the AppField values from the mappings.
                            For Each ColSOI As DataColumn In CustRow.Table.Columns
                                If AppCustomer.Table.Columns.Contains(ColSOI.ColumnName) Then
                                    AppCustomer(ColSOI.ColumnName) = CustRow(ColSOI.ColumnName)
                                End If
                            Next
                            ' Import the custom field data now
                            ImportCustomFieldDataCustomers(CustRow, "SOI_CustomerID")

                            'Aplly Defaults for Customer
                            ApplyDefaultValuesToRow(AppCustomer, CustRows)

                            MainModule.AppDataSet.Customers.AddCustomersRow(AppCustomer)

                        End If

                        For Each OrderRow In CustRow.GetChildRows("Customer_To_Orders")

                            ' This repeats the duplicate check because the same OrderID can come back
                            ' twice in one fetch. The second copy finds the first one already added.
                            If MainModule.AppDataSet.Orders.Select("JobID=" & Job.JobID & " AND OrderID='" & OrderRow("SOI_OrderID").ToString.Replace("'", "''") & "'").Length = 0 Then

                                Dim AppOrder As DataDataSet.OrdersRow = MainModule.AppDataSet.Orders.NewOrdersRow

                                AppOrder.OrderID = OrderRow("SOI_OrderID")
                                AppOrder.CustomerID = AppCustomer.CustomerID
                                AppOrder.JobID = Job.JobID

                                AppOrder.SavedToSage = False
                                AppOrder.SaveToSageInvalid = False

                                ' Add the Base fields
                                For Each ColSOI As DataColumn In OrderRow.Table.Columns
                                    If AppOrder.Table.Columns.Contains(ColSOI.ColumnName) Then
                                        AppOrder(ColSOI.ColumnName) = OrderRow(ColSOI.ColumnName)
                                    End If
                                Next

                                ' Import the custom field data now
                                ImportCustomFieldDataOrders(OrderRow, "SOI_OrderID")

                                ApplyDefaultValuesToRow(AppOrder, OrdRows)

                                ' The order row is added before its items, which take their OrderID
                                ' from it.
                                MainModule.AppDataSet.Orders.AddOrdersRow(AppOrder)

                                ' Set Shipping Address
                                SetOrderAddress(AppCustomer, AppOrder)

                                DoOrderCommonActions(AppOrder)


                                For Each ItemRow In OrderRow.GetChildRows("Orders_To_OrderItems")
                                    Dim AppItem As DataDataSet.OrderItemsRow = MainModule.AppDataSet.OrderItems.NewOrderItemsRow
                                    AppItem.JobID = Job.JobID
                                    AppItem.OrderID = AppOrder.OrderID

                                    ' Add the Base Fields
                                    For Each ColSOI As DataColumn In ItemRow.Table.Columns
                                        If AppItem.Table.Columns.Contains(ColSOI.ColumnName) Then
                                            AppItem(ColSOI.ColumnName) = ItemRow(ColSOI.ColumnName)
                                        End If
                                    Next

                                    If ProductCodeField <> "" Then
                                        ' Import the custom OrderItems field data now
                                        ImportCustomFieldDataOrderItems(ItemRow, "SOI_OrderID", ProductCodeField)

                                        ' Import the custom Product field data now
                                        ImportCustomFieldDataProducts(ItemRow, "SOI_OrderID", ProductCodeField)
                                    End If

                                    ApplyDefaultValuesToRow(AppItem, ItemRows)

                                    MainModule.AppDataSet.OrderItems.AddOrderItemsRow(AppItem)

                                    DoItemCommonActions(AppItem)
                                Next

                                ' Discounts run after all items of the order have been added.
                                ApplyDiscounts(AppOrder)
                            End If

                        Next ' Order

                        ' Report the status
                        MainModule.Progress.PerformStep(False)
                        RowCounter += 1
                        ' The counter is reset after its 21st step, so the UI is pumped once every 21
                        ' customers.
                        If RowCounter > 20 Then
                            RowCounter = 0
                            Application.DoEvents()
                        End If

                    Next

                    ' re-enable abort
                    MainModule.Progress.CanCancel = True
                    ' This runs before the source is flagged, so the flags are only set after the
                    ' local merge has completed.
                    FinishImport()

                    ' The Count check also keeps UpdateStatusSQL from building an empty IN(), which
                    ' MySQL rejects.
                    If Job.DisableFetchNotifications = False And TblOrders.Rows.Count > 0 Then
                        UpdateStatusSQL(Cmd, TblOrders)
                    End If

                End If

            End If
        Finally
            DbConnection.Close()
        End Try

' Every exit path ends here. Close errors are ignored, including closing a connection that never
' opened.
CloseConnection:
        Try
            DbConnection.Close()
        Catch ex As Exception
        End Try

        MainModule.DebugLogEvent("MySqlImporter.ImportOrders End, Job=" & Job.JobName, Job, False)

    End Sub ' ImportOrders

    Public Function GetSelectOrdersSQL() As String

        ' That builds a SQL String from the current Config Settings

        Dim SQLStr As String = "SELECT "
        Dim Fields As New Dictionary(Of String, String) ' Key=SOIField, value=DbField
        ' The fixed aliases are added first. A mapping with the same AppField is skipped, so the
        ' first entry per key wins.
        Fields.Add("SOI_OrderID", Job.DbOrdTblOrderID)
        Fields.Add("SOI_CustomerID", Job.DbOrdTblCustID)
        For Each dr In OrderMapping
            If Not Fields.ContainsKey(dr.AppField) Then
                Fields.Add(dr.AppField, dr.DbField)
            End If
        Next

        Dim SelectTermList As New List(Of String)
        For Each key In Fields.Keys
            SelectTermList.Add("`" & Job.DbOrdTbl & "`.`" & Fields(key) & "` AS `" & key & "`")
        Next
        SQLStr = SQLStr & String.Join(", ", SelectTermList.ToArray)

        SQLStr = SQLStr & " FROM `" & Job.DbOrdTbl & "`"

        ' With the flag ignored, every order is fetched on each run, and only the local duplicate
        ' check keeps them out.
        If Job.DbIgnoreFlagField = False Then
            ' clause to only select new records
            SQLStr = SQLStr & " WHERE `" & Job.DbOrdTbl & "`.`" & Job.DbOrdTblFlagField & "`=0"
        End If

        Return SQLStr

    End Function

    Public Function GetSelectCustomersSQL() As String

        ' That builds a SQL String from the current Config Settings

        Dim SQLStr As String = "SELECT "
        Dim Fields As New Dictionary(Of String, String) ' Key=SOIField, value=DbField
        Fields.Add("SOI_CustomerID", Job.DbCustTblCustID)

        Dim CustomerFields As New List(Of String)
        CustomerFields.Add("`" & Job.DbCustTbl & "`.`" & Job.DbCustTblCustID & "`")

        For Each dr In CustomerMapping
            If Not Fields.ContainsKey(dr.AppField) Then
                Fields.Add(dr.AppField, dr.DbField)
            End If
            ' DbField values are de-duplicated separately because two AppFields may map to the
            ' same column. Each column is then grouped once.
            If Not CustomerFields.Contains("`" & Job.DbCustTbl & "`.`" & dr.DbField & "`") Then
                CustomerFields.Add("`" & Job.DbCustTbl & "`.`" & dr.DbField & "`")
            End If
        Next

        Dim SelectTermList As New List(Of String)
        For Each key In Fields.Keys
            SelectTermList.Add("`" & Job.DbCustTbl & "`.`" & Fields(key) & "` AS `" & key & "`")
        Next
        SQLStr = SQLStr & String.Join(", ", SelectTermList.ToArray)

        SQLStr = SQLStr & " FROM `" & Job.DbCustTbl & "`"

        SQLStr = SQLStr & " INNER JOIN `" & Job.DbOrdTbl & "` As SOI_Orders ON `" & Job.DbCustTbl & "`.`" & Job.DbCustTblCustID & "` = `SOI_Orders`.`" & Job.DbOrdTblCustID & "`"

        If Job.DbIgnoreFlagField = False Then
            ' clause to only select new records
            SQLStr = SQLStr & " WHERE `SOI_Orders`.`" & Job.DbOrdTblFlagField & "`=0"
        End If

        ' The join with orders yields one row per order. Grouping on every selected customer
        ' column folds this back to one row per customer, and the select list stays within the
        ' GROUP BY list.
        SQLStr = SQLStr & " GROUP BY " & String.Join(", ", CustomerFields.ToArray)

        Return SQLStr

    End Function

    Public Function GetSelectItemsSQL() As String

        ' That builds a SQL String from the current Config Settings

        Dim SQLStr As String = "SELECT "
        Dim Fields As New Dictionary(Of String, String)
        Fields.Add("SOI_OrderID", Job.DbItemsTblOrderID)

        For Each dr In OrderItemMapping
            If Not Fields.ContainsKey(dr.AppField) Then
                Fields.Add(dr.AppField, dr.DbField)
            End If
        Next

        Dim SelectTermList As New List(Of String)
        For Each key In Fields.Keys
            SelectTermList.Add("`" & Job.DbItemsTbl & "`.`" & Fields(key) & "` AS `" & key & "`")
        Next
        SQLStr = SQLStr & String.Join(", ", SelectTermList.ToArray)

        SQLStr = SQLStr & " FROM `" & Job.DbItemsTbl & "`"

        ' The orders are matched in a subquery, not a join, so an order row that stands more than
        ' once does not repeat its items, and two identical lines of one order both arrive.
        SQLStr = SQLStr & " WHERE `" & Job.DbItemsTbl & "`.`" & Job.DbItemsTblOrderID & "` IN(SELECT SOI_Orders.`" & Job.DbOrdTblOrderID & "` FROM `" & Job.DbOrdTbl & "` As SOI_Orders"


        If Job.DbIgnoreFlagField = False Then
            ' clause to only select new records
            SQLStr = SQLStr & " WHERE SOI_Orders.`" & Job.DbOrdTblFlagField & "`=0"
        End If

        SQLStr = SQLStr & ")"

        If Not (Job.DbItemsTblSortColumn = "") Then
            ' The sort column and type are inserted unquoted, so they must form valid SQL as
            ' written.
            SQLStr = SQLStr & " ORDER BY " & Job.DbItemsTblSortColumn & " " & Job.DbItemsTblSortType
        End If

        Return SQLStr

    End Function

    Private Sub UpdateStatusSQL(ByVal Cmd As IDbCommand, ByVal Tbl As DataTable)

        MainModule.DebugLogEvent("MySqlImporter.UpdateStatusSQL Start, Job=" & Job.JobName, Job, False)

        ' Set CommandText to the SQL that will update the status of the orders
        ' in a generic manner

        ' Reset the status bar
        MainModule.Progress.Value = 0
        MainModule.Progress.Text = Job.JobName & " : The database is updating fetched orders status"
        Application.DoEvents()

        ' Pass each fetched order id as a parameter
        Dim ParamList As New List(Of String)
        ' Cmd is the command the adapter and the count used, so old parameters are cleared first.
        ' For 3 orders the clause becomes IN(@OrderID0,@OrderID1,@OrderID2).
        Cmd.Parameters.Clear()
        For Each row As DataRow In Tbl.Rows
            Dim Param As IDbDataParameter = Cmd.CreateParameter()
            Param.ParameterName = "@OrderID" & ParamList.Count
            Param.Value = row("SOI_OrderID")
            Cmd.Parameters.Add(Param)
            ParamList.Add(Param.ParameterName)
        Next

        ' DbUpdateTbl must hold columns named DbOrdTblFlagField and DbOrdTblOrderID, because those
        ' names are reused here.
        Cmd.CommandText = "UPDATE `" & Job.DbUpdateTbl & "` SET `" & Job.DbUpdateTbl & "`.`" & Job.DbOrdTblFlagField & "`=1 WHERE `" & Job.DbUpdateTbl & "`.`" & Job.DbOrdTblOrderID & "` IN(" & String.Join(",", ParamList.ToArray) & ")"

        Try
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' The failure is reported and not rethrown. The local import is already finished, so
            ' those orders stay unflagged in the source.
            RaiseError(ex, "Error Updating Order Status")
        End Try

        MainModule.DebugLogEvent("MySqlImporter.UpdateStatusSQL End, Job=" & Job.JobName, Job, False)

    End Sub

    Public Function GetRecordCountSQL() As String

        ' That builds a SQL String from the current Config Settings

        Dim SQLStr As String

        If Job.DbIgnoreFlagField = True Then
            ' This counts joined customer-order rows, not distinct customers. For example, 2
            ' customers with 3 new orders give 3, so the maximum is an order count.
            SQLStr = "SELECT COUNT(`" & Job.DbCustTbl & "`.`" & Job.DbCustTblCustID & "`) AS RecordCount FROM `" & Job.DbCustTbl & "` INNER JOIN `" & Job.DbOrdTbl & "` As SOI_Orders ON `" & Job.DbCustTbl & "`.`" & Job.DbCustTblCustID & "` = `SOI_Orders`.`" & Job.DbOrdTblCustID & "`"
        Else
            SQLStr = "SELECT COUNT(`" & Job.DbCustTbl & "`.`" & Job.DbCustTblCustID & "`) AS RecordCount FROM `" & Job.DbCustTbl & "` INNER JOIN `" & Job.DbOrdTbl & "` As SOI_Orders ON `" & Job.DbCustTbl & "`.`" & Job.DbCustTblCustID & "` = `SOI_Orders`.`" & Job.DbOrdTblCustID & "` WHERE `SOI_Orders`.`" & Job.DbOrdTblFlagField & "`=0"
        End If

        Return SQLStr

    End Function

End Class
