Imports System.IO
Imports SageSDOObjects
Imports SageSDOObjects.Sage
Imports Xunit

''' <summary>
''' Each test builds its own company in a new temporary folder by running a shell script, so no test
''' sees another's data. Most tests connect with the connector and disconnect at the end.
''' </summary>
Public Class SageConnectorTests

    ''' <summary>Makes a demo company with the stand-in's script, as the README tells.</summary>
    Private Shared Function MakeDemoCompany(Folder As String, Optional Name As String = "Demo Company Ltd") As String
        ' Climbs parent folders from the test output directory until one holds
        ' stubs/SageDataObject/make-demo-company.sh, so the script is found wherever the tests are
        ' built.
        Dim Dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not File.Exists(Path.Combine(Dir.FullName, "stubs", "SageDataObject", "make-demo-company.sh"))
            Dir = Dir.Parent
        End While
        Dim Script = Path.Combine(Dir.FullName, "stubs", "SageDataObject", "make-demo-company.sh")
        ' Folder and name are each wrapped in double quotes, so a path or a name with spaces, such
        ' as "North Ltd", reaches the script as a single argument. UseShellExecute False runs bash
        ' directly.
        Dim Proc = Process.Start(New ProcessStartInfo("bash", $"""{Script}"" ""{Folder}"" ""{Name}""") With {.UseShellExecute = False})
        Proc.WaitForExit()
        ' Waiting first and then requiring exit code 0 makes a failed company build stop the test
        ' here rather than later at Connect.
        Assert.Equal(0, Proc.ExitCode)
        Return Folder
    End Function

    Private Shared Function NewFolder() As String
        ' The "N" format gives 32 hex digits with no hyphens, so each folder name is unique. Only
        ' the path is built: the script creates the folder, and the test that needs an empty
        ' folder creates its own.
        Return Path.Combine(Path.GetTempPath(), "sdotest" & Guid.NewGuid.ToString("N"))
    End Function

    Private Shared Function Connected(CompanyPath As String) As SageConnector
        Dim Conn As New SageConnector With {.CompanyPath = CompanyPath, .UserName = "manager", .Password = ""}
        ' Every test that uses this helper fails here if the login as manager with an empty
        ' password does not succeed.
        Assert.True(Conn.Connect(True))
        Return Conn
    End Function

    <Fact>
    Public Sub ListsTheCompaniesUnderAFolder()
        Dim Root = NewFolder()
        ' One company sits directly under the root and one is nested two levels down, beside an
        ' empty folder. The search must therefore recurse and must report nothing for a folder
        ' without a company.
        MakeDemoCompany(Path.Combine(Root, "north"), "North Ltd")
        MakeDemoCompany(Path.Combine(Root, "branches", "south"), "South Ltd")
        Directory.CreateDirectory(Path.Combine(Root, "empty"))

        Dim Finder As New SageDataFinder
        Finder.FindSage(Root)
        ' Results are sorted before comparing, so the order in which folders are visited does not
        ' matter. Each entry joins name and version, for example "North Ltd|2015".
        Assert.Equal({"North Ltd|2015", "South Ltd|2015"}, Finder.Results.Select(Function(r) r.Company & "|" & r.Version).OrderBy(Function(s) s).ToArray)

        Dim Companies = [Shared].GetCompanyList(Root, True)
        Assert.Equal({"North Ltd v2015", "South Ltd v2015"}, Companies.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("CompanyName"))).OrderBy(Function(s) s).ToArray)
    End Sub

    <Fact>
    Public Sub ConnectsAndReadsCurrenciesCountriesAndTaxCodes()
        Dim Conn = Connected(MakeDemoCompany(NewFolder()))
        ' For the same demo data that the finder lists as 2015, the connector reports the number
        ' 21.
        Assert.Equal(21, Conn.Version)
        Assert.Equal(ProgramType.Accounts, Conn.ProgramType)

        Dim Currencies = Conn.GetCurrencies(True)
        ' The currencies are compared without sorting, so their row order is part of what is
        ' checked.
        Assert.Equal({"1 Pound Sterling", "2 US Dollar", "3 Euro"}, Currencies.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("NAME"))).ToArray)

        Dim Countries = Conn.GetCountryList(False)
        Assert.Equal(5, Countries.Rows.Count)
        Assert.Equal("Ireland", Countries.Select("COUNTRY_CODE='IE'")(0)("COUNTRY_NAME"))

        Dim TaxCodes = Conn.GetTaxCodes(True)
        Assert.Equal(100, TaxCodes.Rows.Count)
        Assert.Equal("T1 Standard rate", TaxCodes.Rows(1)("NAME"))
        Assert.Equal(20.0, CDbl(TaxCodes.Rows(1)("RATE")))

        ' The demo company has no suppliers, so their list is empty.
        Assert.Equal(0, [Shared].SdoRecordToTable(Conn.CreateObject("PurchaseRecord"), {"ACCOUNT_REF", "NAME"}).Rows.Count)
        Conn.Disconnect()
    End Sub

    <Fact>
    Public Sub CreatesACustomerAndPostsASalesOrderThatReadsBack()
        Dim CompanyPath = MakeDemoCompany(NewFolder())
        Dim Conn = Connected(CompanyPath)

        Dim NewCustomer As New Customer(Conn.CreateObject("SalesRecord"))
        Assert.True(NewCustomer.SageObject.AddNew())
        NewCustomer.AccountRef = "NEWCO01"
        NewCustomer.Name = "New Co"
        NewCustomer.CountryCode = "FR"
        NewCustomer.AccountOnHold = False
        Assert.True(NewCustomer.Update())

        Dim Order As New SOPINVPost(Conn.CreateObject("SOPPost"))
        Order.ACCOUNT_REF = "NEWCO01"
        Order.NAME = "New Co"
        Order.ORDER_DATE = #12/1/2026#
        Dim Lines = {("WIDGET-01", 3.0, 4.99), ("GADGET-01", 1.0, 19.99)}
        For Each Line In Lines
            Dim Item = Order.AddItem()
            Item.STOCK_CODE = Line.Item1
            Item.QTY_ORDER = Line.Item2
            Item.UNIT_PRICE = Line.Item3
            ' The net amount is worked out here, for example 3 × 4.99 = 14.97 for the first line.
            Item.NET_AMOUNT = Line.Item2 * Line.Item3
            Item.TAX_CODE = 1
        Next
        Assert.True(Order.Update())
        Conn.Disconnect()

        ' Reconnecting makes the reads below come from the saved company, not from objects still
        ' held by the first connection.
        Conn = Connected(CompanyPath)
        Dim Customers As New Customers(Conn.CreateObject("SalesRecord"))
        Customers.SageObject.Fields.Item("ACCOUNT_REF").Value = "NEWCO01"
        ' Setting the key field and then calling Find(False) positions the record on the account
        ' just created.
        Assert.True(Customers.Find(False))
        Assert.Equal("New Co", Customers.Name)
        Assert.Equal("FR", Customers.CountryCode)
        Assert.False(Customers.AccountOnHold)

        Dim SopRecord = Conn.CreateObject("SOPRecord")
        SopRecord.Fields.Item("ACCOUNT_REF").Value = "NEWCO01"
        Assert.True(SopRecord.Find(False))
        Assert.Equal(#12/1/2026#, CDate(SopRecord.Fields.Item("ORDER_DATE").Value))
        Dim Items = SopRecord.Link
        Assert.Equal(2, CInt(Items.Count))
        ' Link gives the order's item lines, and MoveLast moves to the second one: GADGET-01 with
        ' a net amount of 1 × 19.99.
        Items.MoveLast()
        Assert.Equal("GADGET-01", Items.Fields.Item("STOCK_CODE").Value)
        Assert.Equal(19.99, CDbl(Items.Fields.Item("NET_AMOUNT").Value))
        Conn.Disconnect()
    End Sub

    <Fact>
    Public Sub AWrongPasswordOrAFolderWithoutSetupDtaFails()
        Dim Conn As New SageConnector With {.CompanyPath = MakeDemoCompany(NewFolder())}
        ' This overload passes path, user and password explicitly. After the refusal, the error
        ' stays in LastException and CreateObject returns Nothing.
        Assert.False(Conn.Connect(Conn.CompanyPath, "MANAGER", "wrong", True))
        Assert.False(Conn.IsConnected)
        Assert.Equal("Specified User Name is invalid.", Conn.LastException.Message)
        Assert.Null(Conn.CreateObject("SalesRecord"))

        Dim NoCompany = NewFolder()
        Directory.CreateDirectory(NoCompany)
        Dim Empty As New SageConnector With {.CompanyPath = NoCompany, .UserName = "MANAGER", .Password = ""}
        Assert.Equal(0, Empty.Version)
        ' No setup.dta gives version 0, for which no engine is made, so Connect throws.
        Assert.ThrowsAny(Of Exception)(Function() Empty.Connect(True))
    End Sub

    <Fact>
    Public Sub StockChecksAndAdjustmentsFollowTheStockRecords()
        Dim Conn = Connected(MakeDemoCompany(NewFolder()))
        ' WIDGET-02 has 10 in stock with 4 allocated; FITTING is a service item.
        Assert.True(Conn.HasSufficientStock(Nothing, "WIDGET-02", 6))
        ' Seven is one more than the 10 − 4 = 6 units that are free, so the check fails.
        Assert.False(Conn.HasSufficientStock(Nothing, "WIDGET-02", 7))
        Assert.True(Conn.HasSufficientStock(Nothing, "FITTING", 50))
        ' A single item that is short, here WIDGET-02 at 7, makes the whole dictionary check fail.
        Assert.False(Conn.HasSufficientStock(Nothing, New Dictionary(Of String, Double) From {{"WIDGET-01", 5}, {"WIDGET-02", 7}}))

        Assert.True(Conn.PostStockAjustmentIn("RET-1", Nothing, "WIDGET-01", 2, True))
        ' An unknown stock code posts nothing, so StockTran holds exactly one transaction
        ' afterwards.
        Assert.False(Conn.PostStockAjustmentIn("RET-1", Nothing, "NO-SUCH-CODE", 2))
        Dim StockTran = Conn.CreateObject("StockTran")
        Assert.Equal(1, CInt(StockTran.Count))
        Assert.Equal("RET-1", StockTran.Fields.Item("REFERENCE").Value)
        Assert.Equal(CInt(StockTransactionType.GoodsReturned), CInt(StockTran.Fields.Item("TYPE").Value))

        Assert.True(Conn.PostStockAjustmentIn("ADJ-2", Nothing, New Dictionary(Of String, Double) From {{"WIDGET-01", 1}, {"GADGET-01", 4}}))
        ' The call returns False, yet the list below shows that GADGET-01 2 was still posted under
        ' ADJ-3. The items are posted one by one, and a bad code does not undo the others.
        Assert.False(Conn.PostStockAjustmentIn("ADJ-3", Nothing, New Dictionary(Of String, Double) From {{"NO-SUCH-CODE", 1}, {"GADGET-01", 2}}))
        StockTran = Conn.CreateObject("StockTran")
        Dim Posted As New List(Of String)
        ' Do…Loop While reads the current record before MoveNext, because a freshly created
        ' StockTran already sits on its first record.
        Do
            Posted.Add($"{StockTran.Fields.Item("REFERENCE").Value} {StockTran.Fields.Item("STOCK_CODE").Value} {StockTran.Fields.Item("QUANTITY").Value}")
        Loop While StockTran.MoveNext()
        Assert.Equal({"RET-1 WIDGET-01 2", "ADJ-2 WIDGET-01 1", "ADJ-2 GADGET-01 4", "ADJ-3 GADGET-01 2"}, Posted)
    End Sub

    <Fact>
    Public Sub InvoiceAndLedgerTypesComeFromTheLibraryOfTheVersion()
        ' Version 24 selects the types of the SageDataObject240 library. GetInvoiceType accepts
        ' either a name or a number: 11 maps to sdoSopProforma, and 10 maps to nothing. Version 7
        ' gives no ledger type at all.
        Dim Conn As New SageConnector With {.Version = 24}
        Assert.IsType(Of SageDataObject240.LedgerType)(Conn.GetLedgerType())
        Assert.Equal(SageDataObject240.InvoiceType.sdoSopQuote, Conn.GetInvoiceType("sdoSopQuote"))
        Assert.Equal(SageDataObject240.InvoiceType.sdoSopProforma, Conn.GetInvoiceType(11))
        Assert.Null(Conn.GetInvoiceType(10))
        Conn.Version = 7
        Assert.Null(Conn.GetLedgerType())
    End Sub

End Class
