Imports System.IO
Imports LansaRix
Imports SageSDOObjects.Sage

Public Class SaveToSageTests

    ''' <summary>Makes a demo company with the SDO stand-in's script, as the README tells.</summary>
    Private Shared Function MakeDemoCompany() As String
        ' The "N" format gives 32 hex digits with no hyphens, so each call gets a new company
        ' folder under the temp path.
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "soitest" & Guid.NewGuid.ToString("N"))
        Dim Dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        ' Climbs from the test binaries until it reaches the folder that holds the script.
        While Not File.Exists(Path.Combine(Dir.FullName, "stubs", "SageDataObject", "make-demo-company.sh"))
            Dir = Dir.Parent
        End While
        ' Double quotes keep each path a single argument to bash even when it contains spaces.
        ' With UseShellExecute off, bash is started directly.
        Dim Proc As Process = Process.Start(New ProcessStartInfo("bash", """" & Path.Combine(Dir.FullName, "stubs", "SageDataObject", "make-demo-company.sh") & """ """ & Folder & """") With {.UseShellExecute = False})
        Proc.WaitForExit()
        ' A non-zero exit fails the test before any job points at the folder.
        Assert.Equal(0, Proc.ExitCode)
        Return Folder
    End Function

    Private Shared Sub AddCustomer(ByVal Job As DataDataSet.JobsRow)
        ' WEB001 is the customer that AddOrder puts on every order, so the orders and this
        ' customer go together.
        Dim Customer As DataDataSet.CustomersRow = AppDataSet.Customers.NewCustomersRow
        Customer.JobID = Job.JobID
        Customer.CustomerID = "WEB001"
        Customer.ContactName = "Ann Smith"
        Customer.CompanyName = "Smith Retail"
        Customer.Address1 = "1 Mill Lane"
        Customer.Town = "York"
        AppDataSet.Customers.AddCustomersRow(Customer)
    End Sub

    ''' <summary>
    ''' Each item is an array of product code, quantity and price. The quantity goes through CDbl
    ''' but the price stays text, so an empty string makes an item with no price.
    ''' </summary>
    Private Shared Sub AddOrder(ByVal Job As DataDataSet.JobsRow, ByVal OrderID As String, ByVal ParamArray Items()() As String)
        Dim Order As DataDataSet.OrdersRow = AppDataSet.Orders.NewOrdersRow
        Order.JobID = Job.JobID
        Order.OrderID = OrderID
        Order.CustomerID = "WEB001"
        Order.OrderDate = "2026-12-01"
        Order.Carriage = "4.50"
        AppDataSet.Orders.AddOrdersRow(Order)
        For Each Line As String() In Items
            Dim Item As DataDataSet.OrderItemsRow = AppDataSet.OrderItems.NewOrderItemsRow
            Item.JobID = Job.JobID
            Item.OrderID = OrderID
            Item.ProductCode = Line(0)
            Item.Description = Line(0) & " item"
            Item.Quantity = CDbl(Line(1))
            Item.Price = Line(2)
            Item.TaxCode = 1
            AppDataSet.OrderItems.AddOrderItemsRow(Item)
        Next
    End Sub

    <Fact>
    Public Sub ImportedOrdersAreSavedAsSalesOrdersOnceAndAnInvalidOneIsNot()
        StartTests.UseNewDataFile()
        StartTests.StartProgram()
        Dim Company As String = MakeDemoCompany()

        Dim Job As DataDataSet.JobsRow = AppDataSet.Jobs.NewJobsRow
        Job.JobName = "Web shop"
        Job.SageAccDataPath = Company
        Job.SageUserName = "MANAGER"
        Job.SagePassword = ""
        Job.InsertAs = "Sales Order (SOP)"
        AppDataSet.Jobs.AddJobsRow(Job)
        AddCustomer(Job)
        ' The archive read at the end sits under the user's local application data and outlives
        ' the test. An 8-character prefix from a new GUID makes this run's order IDs unique and
        ' lets the final filter find them.
        Dim Run As String = Guid.NewGuid.ToString("N").Substring(0, 8)
        AddOrder(Job, Run & "-1", {"WIDGET-01", "3", "4.99"}, {"GADGET-01", "1", "19.99"})
        AddOrder(Job, Run & "-2", {"WIDGET-01", "1", "4.99"})
        ' The only item of order -3 has an empty price, so that order must be rejected while -1
        ' and -2 are saved.
        AddOrder(Job, Run & "-3", {"WIDGET-01", "1", ""})
        ' A custom field of the orders, imported as "Note", goes into the notes of the order.
        Dim Note As DataDataSet.CustomFieldsRow = AppDataSet.CustomFields.AddCustomFieldsRow(102, "Note", AppTableNumber.Order, Job.JobID, False)
        ' This data row ties the Note field to order -1 with its text, so only that order gets
        ' NOTES_1.
        AppDataSet.CustomFieldData.AddCustomFieldDataRow(Job.JobID, AppTableNumber.Order, "", Run & "-1", Note.CustomFieldID, "Leave at the door", "")

        ' Only a test may register SDO with the stand-in, and only for its own run.
        SageDataObject.Engine.Registered = True
        Try
            Using Main As New Form1
                ' Saving twice checks that orders already saved are not written again: the company
                ' must hold exactly two sales orders afterwards.
                Main.SaveToSage(Job)
                Main.SaveToSage(Job)
            End Using
        Finally
            ' Resetting in Finally keeps the flag off for later tests even if a save throws.
            SageDataObject.Engine.Registered = False
        End Try

        Dim Conn As New SageConnector With {.CompanyPath = Company, .UserName = "MANAGER", .Password = ""}
        ' A fresh connection reads back what the form wrote: first the customer record, then each
        ' sales order by its customer order number.
        Assert.True(Conn.Connect(True))
        Dim Accounts As New Customers(Conn.CreateObject("SalesRecord"))
        Accounts.Fields.Item("ACCOUNT_REF").Value = "WEB001"
        Assert.True(Accounts.Find(False))
        Assert.Equal("Smith Retail", Accounts.Name)
        Assert.Equal("York", Accounts.Town)

        Dim SopRecord As Object = Conn.CreateObject("SOPRecord")
        Assert.Equal(2, CInt(SopRecord.Count))
        Dim Lines As New List(Of String)
        For Each OrderID As String In {Run & "-1", Run & "-2"}
            SopRecord.Fields.Item("CUST_ORDER_NUMBER").Value = OrderID
            Assert.True(SopRecord.Find(False))
            Assert.Equal("WEB001", SopRecord.Fields.Item("ACCOUNT_REF").Value)
            ' The carriage text "4.50" must arrive as a net carriage of 4.5.
            Assert.Equal(4.5, CDbl(SopRecord.Fields.Item("CARR_NET").Value))
            Assert.Equal(If(OrderID = Run & "-1", "Leave at the door", Nothing), SopRecord.Fields.Item("NOTES_1").Value)
            Dim Items As Object = SopRecord.Link
            ' Each line is recorded as order ID, stock code, quantity and net amount. The net
            ' amount is quantity times price, e.g. 3 × 4.99 = 14.97 for the first widget line.
            Items.MoveFirst()
            For f As Integer = 1 To CInt(Items.Count)
                Lines.Add(OrderID & " " & Items.Fields.Item("STOCK_CODE").Value & " " & CDbl(Items.Fields.Item("QTY_ORDER").Value) & " " & CDbl(Items.Fields.Item("NET_AMOUNT").Value))
                Items.MoveNext()
            Next
        Next
        Assert.Equal({Run & "-1 WIDGET-01 3 14.97", Run & "-1 GADGET-01 1 19.99", Run & "-2 WIDGET-01 1 4.99"}, Lines.ToArray)
        Conn.Disconnect()

        ' Keyed by order ID, the job's orders show the flags set by the save. The rejected order
        ' must carry an error saying Price is required.
        Dim Saved = AppDataSet.Orders.Where(Function(Order) Order.JobID = Job.JobID).ToDictionary(Function(Order) Order.OrderID)
        Assert.True(Saved(Run & "-1").SavedToSage AndAlso Saved(Run & "-2").SavedToSage)
        Assert.False(Saved(Run & "-3").SavedToSage)
        Assert.True(Saved(Run & "-3").SaveToSageInvalid)
        Assert.Contains("""Price"" is required", Saved(Run & "-3").LastError)

        ' The history that the reports read holds each saved order once.
        Dim Archive As New DsArchive
        ' Every archive file of this job, matched by its JobID and a hyphen, is merged into one
        ' data set. Expecting exactly -1 and -2 means each saved order appears once and the
        ' rejected one not at all.
        For Each FileName As String In Directory.GetFiles(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "NorvaTor\Order Importer\Archive"), Job.JobID & "-*.xml")
            Archive.ReadXml(FileName)
        Next
        Assert.Equal({Run & "-1", Run & "-2"}, Archive.Archive.Cast(Of DsArchive.ArchiveRow).Select(Function(Row) Row.OrderID).Where(Function(ID) ID.StartsWith(Run)).OrderBy(Function(ID) ID).ToArray)
    End Sub

    <Fact>
    Public Sub SaveAllIsNotStoppedByACancelOfAnEarlierTask()
        StartTests.UseNewDataFile()
        StartTests.StartProgram()
        ' The start's Demo Job comes first with nothing to save; this job simulates its saves.
        Dim Job As DataDataSet.JobsRow = AppDataSet.Jobs.NewJobsRow
        Job.JobName = "Simulated"
        Job.SimulateSaveToSage = True
        AppDataSet.Jobs.AddJobsRow(Job)
        AddCustomer(Job)
        AddOrder(Job, "1", {"WIDGET-01", "1", "4.99"})

        ' The cancel flag is already set when the save-all starts, as an earlier cancelled task
        ' would leave it, yet the simulated job's order must still be saved.
        Progress.Cancel = True
        Using Main As New Form1
            Main.SaveAllToSage()
        End Using
        Assert.True(AppDataSet.Orders.Single(Function(Order) Order.JobID = Job.JobID).SavedToSage)
    End Sub

End Class
