Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid
Imports LansaRix

''' <summary>
''' Two jobs through the forms' own code: Advanced Options on a job, and Edit Order
''' with its customer chooser. They use LansaRix's Friend members (AppDataSet, the forms'
''' controls), which the main project lets this project see.
''' </summary>
Public Class AdvancedOptionsAndEditOrderTests

    ''' <summary>
    ''' Replaces the shared AppDataSet with a new DataDataSet, so each test that calls this starts
    ''' from empty tables. JobID is never set here; the tests use whatever value the row holds once
    ''' AddJobsRow has run.
    ''' </summary>
    Private Shared Function NewJob() As DataDataSet.JobsRow
        AppDataSet = New DataDataSet
        Dim Job As DataDataSet.JobsRow = AppDataSet.Jobs.NewJobsRow
        Job.JobName = "Shop"
        AppDataSet.Jobs.AddJobsRow(Job)
        Return Job
    End Function

    ''' <summary>Clicks a control as a user does, whichever tab page it is on.</summary>
    Private Shared Sub Click(ByVal Target As Control)
        ' OnClick is protected on Control, so it is reached through reflection. Calling it raises
        ' Click directly, without the visible-and-enabled check that Button.PerformClick makes. It
        ' also works for controls that are not buttons, such as the inner button of a text box.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>Types into a bound box and leaves it, so the binding writes the text back.</summary>
    Private Shared Sub Type(ByVal Box As Control, ByVal Text As String)
        ' Setting Text alone leaves the bound data unchanged until the control validates.
        Box.Text = Text
        ' WriteValue pushes the text into the data source at once. The box must have at least one
        ' binding, or the DataBindings(0) index throws.
        Box.DataBindings(0).WriteValue()
    End Sub

    ''' <summary>Answers the next dialog of type T once it shows, as the user would.</summary>
    Private Shared Sub WhenShown(Of T As Form)(ByVal Answer As Action(Of T))
        ' A Windows Forms timer ticks on the UI thread through the message loop. It can therefore
        ' run while a dialog shown with ShowDialog blocks the test's own call, because the
        ' dialog's loop keeps pumping.
        Dim Ticker As New Timer With {.Interval = 50}
        AddHandler Ticker.Tick, Sub()
                                    Dim Dialog As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                    If Dialog IsNot Nothing AndAlso Dialog.Visible Then
                                        ' The timer is disposed before Answer runs, so Answer is
                                        ' called once only, even if it opens other forms. A form
                                        ' of type T that is open but not yet visible is skipped
                                        ' until a later tick.
                                        Ticker.Dispose()
                                        Answer(Dialog)
                                    End If
                                End Sub
        Ticker.Start()
    End Sub

    <Fact>
    Public Sub AdvancedOptionsSaveADefaultValueACustomFieldAndTheCsvMapping()
        Dim Job As DataDataSet.JobsRow = NewJob()
        Job.GetMissingCustomerDataFromSage = True
        Job.GetMissingProductDataFromSage = True
        SageFieldInfoDataSet = New DsSageFieldInfo
        ' One field-info row for the customer table, with values in column order. Its first value,
        ' 7, is the number the custom field below stores in SageField.
        SageFieldInfoDataSet.SageFieldInfo.Rows.Add(7, "Analysis 1", 0, AppTableType.Customers)
        ' A new folder under a GUID name, so each run gets its own orders.csv.
        Dim CsvFolder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N"))).FullName
        ' A header line and one data line. With the first-row-is-names box ticked, Ref, Buyer and
        ' Town become the picker row's cell keys.
        File.WriteAllText(Path.Combine(CsvFolder, "orders.csv"), "Ref,Buyer,Town" & vbCrLf & "1001,Ann Smith,Leeds" & vbCrLf)

        ' The DataView's row filter leaves only this job's row, for example "JobID=3" for a job
        ' whose JobID is 3.
        Using Advanced As New JobWizardAdvanced(New DataView(AppDataSet.Jobs, "JobID=" & Job.JobID, "", DataViewRowState.CurrentRows), 21, SageSDOObjects.Sage.ProgramType.Accounts)
            Advanced.Show()
            ' Looks up the CountryCode field among the child rows of the grid's first row and sets
            ' its default. The final checks find that default saved with SoiModule 1.
            Advanced.GridCustomerSoiFields.Rows(0).ChildBands(0).Rows.First(Function(Row) Row.Cells("Name").Text = "CountryCode").Cells("DefaultValue").Value = "GB"

            ' AddNew returns a DataRowView in edit. EndEdit commits it to the table so the form's
            ' other views see the new custom field.
            Dim CustomField As DataRowView = Advanced.CustomerBindingSource.AddNew()
            CustomField("JobID") = Job.JobID
            CustomField("AppTable") = AppTableType.Customers
            CustomField("SageField") = 7
            CustomField.EndEdit()
            ' The match rules tab lists the customer custom fields, one still without an import name.
            Dim Tabs As TabControl = Advanced.Controls.Find("UltraTabControl1", True).Single()
            Tabs.SelectedTab = Advanced.Controls.Find("UltraTabPageControl3", True).Single()
            ' Writing a column of the DataRowView begins a new edit, so a second EndEdit is needed
            ' to commit the import name.
            CustomField("ImportField") = "Gift Note"
            CustomField.EndEdit()

            ' What the open file button hands RefreshGrid once a file is chosen.
            Advanced.ChkFirstRowIsFieldNames.Checked = True
            ' DirName and FileName are non-public fields of the form, so reflection sets them to
            ' the temp folder and the file name. RefreshGrid then reads the file from them.
            GetType(JobWizardAdvanced).GetField("DirName", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(Advanced, CsvFolder)
            GetType(JobWizardAdvanced).GetField("FileName", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(Advanced, "orders.csv")
            Advanced.RefreshGrid()
            ' CsvFieldPickerRow is non-public. Its cells are keyed by CSV header, and each cell
            ' holds the SOI field that column maps to. The check below shows Town already holding
            ' Town.
            Dim PickerRow As UltraGridRow = GetType(JobWizardAdvanced).GetField("CsvFieldPickerRow", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Advanced)
            Assert.Equal("Town", PickerRow.Cells("Town").Value)
            PickerRow.Cells("Ref").Value = "OrderID"
            PickerRow.Cells("Buyer").Value = "ContactName"

            ' OK runs the form's save. A DialogResult of OK shows it got through without refusing.
            Click(Advanced.OK_Button)
            Assert.Equal(DialogResult.OK, Advanced.DialogResult)
        End Using

        ' Each mapping is turned into "csv>soi" and sorted, so the check does not depend on row
        ' order. Buyer, Ref and Town sort in that order.
        Assert.Equal({"Buyer>ContactName", "Ref>OrderID", "Town>Town"}, AppDataSet.CsvMapping.Where(Function(Row) Row.JobID = Job.JobID).Select(Function(Row) Row.CsvField & ">" & Row.SoiField).OrderBy(Function(Text) Text).ToArray())
        Dim SavedDefault As DataDataSet.DefaultValuesRow = AppDataSet.DefaultValues.Single()
        ' Every value is turned into a string so that columns of different types can be compared
        ' in one array.
        Assert.Equal({CStr(Job.JobID), "1", "CountryCode", "GB"}, {CStr(SavedDefault.JobID), CStr(SavedDefault.SoiModule), SavedDefault.FieldName, SavedDefault.DefaultValue})
        Assert.Equal("Gift Note", AppDataSet.CustomFields.Single(Function(Row) Row.JobID = Job.JobID).ImportField)
    End Sub

    <Fact>
    Public Sub EditOrderSavesItsChangesAndRefusesWhatValidateOrderRejects()
        Dim Job As DataDataSet.JobsRow = NewJob()
        Dim Company As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N"))
        Dim Root As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        ' Walks up from the test output folder to the first folder that holds the demo script. If
        ' no folder holds it, Root becomes Nothing and reading FullName throws.
        While Not File.Exists(Path.Combine(Root.FullName, "stubs", "SageDataObject", "make-demo-company.sh"))
            Root = Root.Parent
        End While
        ' Runs the script with bash, which must be on the PATH, passing both paths in quotes so
        ' spaces survive. WaitForExit makes sure the company folder is complete before the editor
        ' opens.
        Process.Start(New ProcessStartInfo("bash", """" & Path.Combine(Root.FullName, "stubs", "SageDataObject", "make-demo-company.sh") & """ """ & Company & """") With {.UseShellExecute = False}).WaitForExit()
        Job.SageAccDataPath = Company
        SageDataObject.Engine.Registered = True
        Dim Customer As DataDataSet.CustomersRow = AppDataSet.Customers.NewCustomersRow()
        Customer.JobID = Job.JobID : Customer.CustomerID = "C1" : Customer.ContactName = "Ann Smith" : Customer.Address1 = "1 High Street" : Customer.Town = "Leeds"
        AppDataSet.Customers.AddCustomersRow(Customer)
        ' The customer's other order stands first in the table.
        For Each OrderID As String In {"1000", "1001"}
            Dim Other As DataDataSet.OrdersRow = AppDataSet.Orders.NewOrdersRow()
            Other.JobID = Job.JobID : Other.OrderID = OrderID : Other.CustomerID = "C1" : Other.DelAddress1 = "1 High Street"
            AppDataSet.Orders.AddOrdersRow(Other)
        Next
        ' Index 1 is order 1001, because 1000 was added first.
        Dim Order As DataDataSet.OrdersRow = AppDataSet.Orders(1)
        Dim Item As DataDataSet.OrderItemsRow = AppDataSet.OrderItems.NewOrderItemsRow()
        Item.JobID = Job.JobID : Item.OrderID = "1001" : Item.ProductCode = "WIDGET-01" : Item.Description = "Blue widget" : Item.Quantity = 2 : Item.Price = 4.99
        AppDataSet.OrderItems.AddOrderItemsRow(Item)
        ' Marks every row Unchanged before the editor opens, so the rows start with no pending
        ' edits.
        AppDataSet.AcceptChanges()

        Using Editor As New EditOrder("1001", Job.JobID)
            Editor.Show()
            ' The final checks show that TextBox17 writes the order's DelAddress1.
            Type(Editor.TextBox17, "2 Low Road")
            Editor.UltraGrid1.Rows(0).Cells("Quantity").Value = 5
            Editor.TabControl1.SelectedTab = Editor.TabPageFooterDetails
            ' The answer is set up before the click, so it is waiting whenever the chooser
            ' appears, including when the chooser is shown modally within the click.
            WhenShown(Of CustomerSupplierChooser)(Sub(Chooser)
                                                       ' Activating the row makes it the chooser's current
                                                       ' account when OK is clicked. BRIGHT01 has to be an
                                                       ' account in the demo company built above.
                                                       Chooser.UltraGrid1.Rows.First(Function(Row) Row.Cells("ACCOUNT_REF").Text = "BRIGHT01").Activate()
                                                       Click(Chooser.OK_Button)
                                                   End Sub)
            ' The "..." button of the Sage account box.
            Click(Editor.TextBox51.Controls(0))
            ' The click puts the focus in the box, so moving on to Save validates it and the binding keeps the account.
            Editor.Button1.Focus()

            ' An empty required field: the order is refused, with the reason, and stays open.
            Type(Editor.TextBox11, "")
            ' Filled by the viewer's answer before the viewer is closed. Closing the viewer lets
            ' the Save click return.
            Dim Reason As String = ""
            WhenShown(Of ErrorViewer)(Sub(Viewer)
                                          Reason = Viewer.TextBox1.Text
                                          Viewer.Close()
                                      End Sub)
            Click(Editor.Button1)
            ' The message names the customer's Address1, which is the field TextBox11 was emptied
            ' for.
            Assert.Contains("Customer ""Address1"" is required", Reason)
            Assert.NotEqual(DialogResult.OK, Editor.DialogResult)

            ' Puts back the address the customer row started with, so the second Save goes
            ' through.
            Type(Editor.TextBox11, "1 High Street")
            Click(Editor.Button1)
            Assert.Equal(DialogResult.OK, Editor.DialogResult)
            Assert.Equal("5", Editor.UltraGrid1.Rows(0).Cells("Quantity").Text)
        End Using

        ' These checks read the rows taken before the editor opened, showing that its edits
        ' reached the data set itself.
        Assert.Equal("2 Low Road", Order.DelAddress1)
        Assert.Equal(5.0, CDbl(Item.Quantity))
        Assert.Equal("BRIGHT01", Customer.SageAccount)
    End Sub

End Class
