Imports System.IO

''' <summary>
''' Imports orders in the XML layout of DsOrders (Customers, Orders and OrderItems elements, as the
''' SampleXML resource shows). An HTTP job fetches the XML from its import URL and afterwards tells
''' its call-back URL which orders it received.
''' </summary>
Public Class HttpImporter
    Inherits BaseImporter

    Sub New(ByVal JobInfo As DataDataSet.JobsRow)

        Job = JobInfo

    End Sub

    Public Sub ImportOrders()
        DebugLogEvent("HttpImporter.ImportOrders Start, Job=" & Job.JobName, Job, False)

        Progress.Value = 0
        Progress.Text = Job.JobName & " : Fetching New Orders"
        Application.DoEvents()

        Dim Response As Chilkat.HttpResponse = GetResponse(Job.HTTPImportURL)
        If Response Is Nothing Then Exit Sub

        Dim NotifyOrderList As String = ""
        If AddXmlDataToOrders(Response.BodyStr, NotifyOrderList) = False Then Exit Sub

        DebugLogEvent("HttpImporter.ImportOrders End, Job=" & Job.JobName, Job, False)

        FinishImport()

        ' The call-back gets the received order IDs as a comma separated list, for example
        ' ?Orders=1001,1002.
        If Job.DisableFetchNotifications = False AndAlso Job.HTTPCallBackURL <> "" AndAlso NotifyOrderList <> "" Then
            GetResponse(Job.HTTPCallBackURL & IIf(Job.HTTPCallBackURL.Contains("?"), "&", "?") & "Orders=" & Uri.EscapeDataString(NotifyOrderList.TrimStart(","c)))
        End If
    End Sub

    ''' <summary>
    ''' Sends a GET with the job's authentication settings. Returns Nothing after reporting the
    ''' error when no answer came or the answer is not 200 OK.
    ''' </summary>
    Private Function GetResponse(ByVal Url As String) As Chilkat.HttpResponse
        Dim Http As Norvator.HttpComponent
        If Job.HTTPUseAuthentication Then
            Http = New Norvator.HttpComponent(Url, Norvator.Method.Get, False, Job.HTTPUserName, Job.HTTPPassword)
        Else
            Http = New Norvator.HttpComponent(Url, Norvator.Method.Get, False)
        End If
        Http.Http.ReadTimeout = Job.HttpReadTimeout

        Dim Response As Chilkat.HttpResponse = Http.GetResponse()
        If Response Is Nothing Then
            RaiseError(Http.Http.LastErrorText, "Error Connecting To " & Http.UrlInfo.Host)
        ElseIf Response.StatusCode <> 200 Then
            RaiseHtmlError(Response.StatusCode, Response.StatusLine, Response.BodyStr)
            Response = Nothing
        End If
        Http.Dispose()
        Return Response
    End Function

    ''' <summary>
    ''' Merges the orders of an XML document into the job the way BaseFlatFileImporter merges a
    ''' flat file: an OrderID already in the job is skipped, a known customer is updated, and each
    ''' new order appends ",OrderID" to NotifyOrderList. Returns False after reporting unreadable
    ''' XML.
    ''' </summary>
    Public Function AddXmlDataToOrders(ByVal XmlData As String, ByRef NotifyOrderList As String) As Boolean
        DebugLogEvent("HttpImporter.AddXmlDataToOrders Start, Job=" & Job.JobName, Job, False)

        ' InferSchema keeps the DsOrders columns and adds any other element as a column, so custom
        ' fields in the XML reach the custom field data.
        Dim Data As New DsOrders
        Try
            Data.ReadXml(New StringReader(XmlData), XmlReadMode.InferSchema)
        Catch ex As Exception
            RaiseError(ex, "Invalid XML Order Data")
            Return False
        End Try

        Dim JobDefs = From Rows In AppDataSet.DefaultValues Where Rows.RowState <> DataRowState.Deleted AndAlso Rows.JobID = Job.JobID
        Dim CustomerDefs = From Rows In JobDefs Where Rows.SoiModule = SOI_Modules.ModuleIDs.SalesOrderProcessing
        Dim OrdersDefs = From Rows In JobDefs Where Rows.SoiModule = SOI_Modules.ModuleIDs.InvoicingAndSaleAnalysis
        Dim ItemsDefs = From Rows In JobDefs Where Rows.SoiModule = SOI_Modules.ModuleIDs.Stock

        For Each ImportedOrder As DataRow In Data.Orders.Rows
            Dim OrderID As String = ImportedOrder("OrderID").ToString
            Dim CustomerID As String = ImportedOrder("CustomerID").ToString
            If OrderID.Trim <> "" AndAlso CustomerID.Trim <> "" AndAlso AppDataSet.Orders.Select("JobID=" & Job.JobID & " AND OrderID='" & OrderID.Replace("'", "''") & "'").Length = 0 Then

                Dim ImportedCustomer() As DataRow = Data.Customers.Select("CustomerID='" & CustomerID.Replace("'", "''") & "'")
                Dim FoundCust() As DataRow = AppDataSet.Customers.Select("JobID=" & Job.JobID & " AND CustomerID='" & CustomerID.Replace("'", "''") & "'")
                Dim NewCust As DataRow = Nothing
                Dim Customer As DataRow
                If FoundCust.Length = 0 Then
                    NewCust = AppDataSet.Customers.NewRow
                    NewCust("JobID") = Job.JobID
                    NewCust("CustomerID") = CustomerID
                    Customer = NewCust
                Else
                    Customer = FoundCust(0)
                End If
                If ImportedCustomer.Length > 0 Then
                    CopyFields(ImportedCustomer(0), Customer)
                    ImportCustomFieldDataCustomers(ImportedCustomer(0))
                End If
                If NewCust IsNot Nothing Then
                    ApplyDefaultValuesToRow(NewCust, CustomerDefs)
                    AppDataSet.Customers.Rows.Add(NewCust)
                End If
                DoCustomerCommonActions(Customer)

                Dim NewOrderRow As DataDataSet.OrdersRow = AppDataSet.Orders.NewOrdersRow
                NewOrderRow("JobID") = Job.JobID
                CopyFields(ImportedOrder, NewOrderRow)
                ApplyDefaultValuesToRow(NewOrderRow, OrdersDefs)
                AppDataSet.Orders.Rows.Add(NewOrderRow)
                ImportCustomFieldDataOrders(ImportedOrder)

                ' As for flat files, the order address is copied only from a customer created in
                ' this run.
                If NewCust IsNot Nothing Then
                    SetOrderAddress(NewCust, NewOrderRow)
                End If
                DoOrderCommonActions(NewOrderRow)

                For Each ImportedItem As DataRow In Data.OrderItems.Select("OrderID='" & OrderID.Replace("'", "''") & "'")
                    Dim NewItemRow As DataRow = AppDataSet.OrderItems.NewRow
                    NewItemRow("JobID") = Job.JobID
                    CopyFields(ImportedItem, NewItemRow)
                    ApplyDefaultValuesToRow(NewItemRow, ItemsDefs)
                    AppDataSet.OrderItems.Rows.Add(NewItemRow)
                    DoItemCommonActions(NewItemRow)
                    ImportCustomFieldDataOrderItems(ImportedItem)
                    ImportCustomFieldDataProducts(ImportedItem)
                Next
                ApplyDiscounts(NewOrderRow)

                NotifyOrderList &= "," & OrderID
            End If
        Next

        If Job.ConsolidateOrders Then
            SharedCode.ConsolidateOrders(Job)
        End If

        DebugLogEvent("HttpImporter.AddXmlDataToOrders End, Job=" & Job.JobName, Job, False)
        Return True
    End Function

    ''' <summary>
    ''' Copies each value that the imported row holds into the column of the same name; empty
    ''' elements leave the column as it is.
    ''' </summary>
    Private Shared Sub CopyFields(ByVal Source As DataRow, ByVal Target As DataRow)
        For Each Col As DataColumn In Target.Table.Columns
            If Source.Table.Columns.Contains(Col.ColumnName) AndAlso Source(Col.ColumnName).ToString <> "" Then
                Target(Col) = Source(Col.ColumnName)
            End If
        Next
    End Sub

End Class
