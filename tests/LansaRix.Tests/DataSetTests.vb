Imports System.IO
Imports LansaRix

Public Class DataSetTests

    ''' <summary>
    ''' Builds one job with customer C1, order 1001 and two items, P1 and P2, each with quantity 2.
    ''' The job row goes back through ByRef so callers can read its JobID.
    ''' </summary>
    Private Shared Function NewDataWithOneOrder(ByRef Job As DataDataSet.JobsRow) As DataDataSet
        Dim Data As New DataDataSet
        Job = Data.Jobs.NewJobsRow
        Job.JobName = "Shop"
        Data.Jobs.AddJobsRow(Job)
        Dim Customer As DataDataSet.CustomersRow = Data.Customers.NewCustomersRow
        Customer.JobID = Job.JobID
        Customer.CustomerID = "C1"
        Customer.ContactName = "Ann Smith"
        Data.Customers.AddCustomersRow(Customer)
        Dim Order As DataDataSet.OrdersRow = Data.Orders.NewOrdersRow
        Order.JobID = Job.JobID
        Order.OrderID = "1001"
        Order.CustomerID = "C1"
        Data.Orders.AddOrdersRow(Order)
        For Each Code As String In {"P1", "P2"}
            Dim Item As DataDataSet.OrderItemsRow = Data.OrderItems.NewOrderItemsRow
            Item.JobID = Job.JobID
            Item.OrderID = "1001"
            Item.ProductCode = Code
            Item.Quantity = 2
            Data.OrderItems.AddOrderItemsRow(Item)
        Next
        Return Data
    End Function

    <Fact>
    Public Sub SavedDataLoadsBackWithRowsAndRelations()
        Dim Job As DataDataSet.JobsRow = Nothing
        Dim Data As DataDataSet = NewDataWithOneOrder(Job)
        Dim FilePath As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Try
            Data.WriteXml(FilePath)
            Dim Loaded As New DataDataSet
            ' The typed set already defines the tables and relations. InferSchema therefore puts
            ' the rows read back into those tables, and the child-parent links are found again
            ' from their key values.
            Loaded.ReadXml(FilePath, XmlReadMode.InferSchema)

            Dim LoadedJob As DataDataSet.JobsRow = Loaded.Jobs.FindByJobID(Job.JobID)
            Assert.Equal("Shop", LoadedJob.JobName)
            Assert.Equal("Ann Smith", LoadedJob.GetCustomersRows().Single().ContactName)
            Dim LoadedOrder As DataDataSet.OrdersRow = LoadedJob.GetOrdersRows().Single()
            Assert.Equal({"P1", "P2"}, LoadedOrder.GetOrderItemsRows().Select(Function(Item) Item.ProductCode).OrderBy(Function(Code) Code).ToArray())
            ' Being the same instance shows the relation resolves to the loaded order row itself.
            Assert.Same(LoadedOrder, Loaded.OrderItems(0).OrdersRowParent)
        Finally
            File.Delete(FilePath)
        End Try
    End Sub

    <Fact>
    Public Sub DeletingAnOrderOrJobDeletesWhatBelongsToIt()
        Dim Job As DataDataSet.JobsRow = Nothing
        Dim Data As DataDataSet = NewDataWithOneOrder(Job)
        ' A second job holding the same order number keeps its order and item.
        Dim OtherJob As DataDataSet.JobsRow = Data.Jobs.NewJobsRow
        Data.Jobs.AddJobsRow(OtherJob)
        Dim OtherOrder As DataDataSet.OrdersRow = Data.Orders.NewOrdersRow
        OtherOrder.JobID = OtherJob.JobID
        OtherOrder.OrderID = "1001"
        Data.Orders.AddOrdersRow(OtherOrder)
        Dim OtherItem As DataDataSet.OrderItemsRow = Data.OrderItems.NewOrderItemsRow
        OtherItem.JobID = OtherJob.JobID
        OtherItem.OrderID = "1001"
        Data.OrderItems.AddOrderItemsRow(OtherItem)

        ' Deletes the first job's order 1001. Only its two items go, and the other job's item with
        ' the same OrderID stays, so the cascade matches on JobID as well. Select() with no
        ' arguments leaves out deleted rows.
        Data.Orders(0).Delete()
        Assert.Equal(1, Data.OrderItems.Select().Length)
        Assert.Same(OtherItem, Data.OrderItems.Select().Single())

        ' Deleting a job removes its orders and their items. Deleting the first job then takes its
        ' customer as well.
        OtherJob.Delete()
        Assert.Empty(Data.Orders.Select())
        Assert.Empty(Data.OrderItems.Select())
        Job.Delete()
        Assert.Empty(Data.Customers.Select())
    End Sub

    <Fact>
    Public Sub FieldListComesFilledWithTheRequiredFields()
        Dim FieldList As New SOIFieldList
        ' Lists the required fields as "module:name", in the order the table holds them.
        Dim Required = FieldList.Fields.Where(Function(Field) Field.Required).Select(Function(Field) Field.SoiModule & ":" & Field.Name).ToArray()
        Assert.Equal({"1:CustomerID", "1:ContactName", "1:Address1", "1:Town", "2:OrderID", "3:ProductCode", "3:Description", "3:Quantity", "3:Price"}, Required)
        Assert.Equal(3, FieldList.SoiModules.Rows.Count)
        ' Every field row must reach a parent module row through the SoiModules_Fields relation.
        Assert.All(FieldList.Fields, Sub(Field) Assert.NotNull(Field.GetParentRow("SoiModules_Fields")))
    End Sub

    <Fact>
    Public Sub SageFieldInfoFileLoadsIntoItsTypedTable()
        ' Form1_Load reads the file beside the program with InferSchema.
        Dim Info As New DsSageFieldInfo
        ' Reads SageFieldInfo.xml from the test output folder, so the file has to be copied there
        ' at build time.
        Info.ReadXml(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SageFieldInfo.xml"), XmlReadMode.InferSchema)
        Assert.Equal(4, Info.SageFieldInfo.Columns.Count)
        ' At least one row must have AppTable 1 and a SageVersion of at most 10.
        Assert.NotEmpty(Info.SageFieldInfo.Select("AppTable=1 AND SageVersion<=10"))
    End Sub

End Class
