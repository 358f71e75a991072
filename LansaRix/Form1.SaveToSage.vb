Imports System.IO
Imports SageSDOObjects
Imports SageSDOObjects.Sage

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The rates of tax codes 0 to 99 of the company the job is connected to.
    ''' </summary>
    Private TaxRates As New Dictionary(Of Integer, Double)

    ''' <summary>
    ''' The account header fields, the order and customer columns they are filled from, and the
    ''' ledger fields that hold the same values.
    ''' </summary>
    Private Shared ReadOnly AccountFields As String(,) = {{"NAME", "CompanyName", "NAME"}, {"CONTACT_NAME", "ContactName", "CONTACT_NAME"}, {"ADDRESS_1", "Address1", "ADDRESS_1"}, {"ADDRESS_2", "Address2", "ADDRESS_2"}, {"ADDRESS_3", "Town", "ADDRESS_3"}, {"ADDRESS_4", "County", "ADDRESS_4"}, {"ADDRESS_5", "PostCode", "ADDRESS_5"}, {"CUST_TEL_NUMBER", "Telephone", "TELEPHONE"}}

    ''' <summary>
    ''' The Sage field that a custom field's SageField, an ID of SageFieldInfo.xml, stands for.
    ''' </summary>
    Private Shared ReadOnly SageFieldNames As New Dictionary(Of Integer, String) From {
        {1, "ANALYSIS_1"}, {2, "ANALYSIS_2"}, {3, "ANALYSIS_3"}, {4, "CREDIT_LIMIT"}, {5, "WWW"}, {6, "TRADE_CONTACT"}, {7, "TERMS"}, {8, "PAYMENT_DUE_DAYS"}, {9, "DEPT_NUMBER"}, {10, "DEF_NOM_CODE"}, {11, "TELEPHONE_2"}, {12, "DEL_NAME"},
        {101, "CUST_ORDER_NUMBER"}, {102, "NOTES_1"}, {103, "NOTES_2"}, {104, "NOTES_3"}, {105, "ANALYSIS_1"}, {106, "ANALYSIS_2"}, {107, "ANALYSIS_3"}, {108, "DELIVERY_NAME"}, {109, "TAKEN_BY"}, {110, "DUE_DATE"},
        {201, "UNIT_OF_SALE"}, {202, "TEXT"}, {203, "DELIVERY_DATE"}, {204, "COMMENT_1"},
        {401, "ANALYSIS_1"}, {402, "ANALYSIS_2"}, {403, "ANALYSIS_3"}, {404, "LOCATION"}, {405, "SUPPLIER_PART_NUMBER"}, {406, "BARCODE"}, {407, "UNIT_OF_SALE"}, {408, "UNIT_WEIGHT"}, {409, "WEB_DESCRIPTION"}, {410, "WEB_CATEGORY"}}

    ''' <summary>
    ''' One order item as it goes into Sage.
    ''' </summary>
    Private Class SageLine
        Public Code As String
        Public Description As String
        Public Quantity As Double
        Public Price As Double
        Public DiscountRate As Double
        Public Discount As Double
        Public Net As Double
        Public TaxCode As Integer
        Public Tax As Double
        Public Nominal As String
    End Class

    ''' <summary>
    ''' Saves the unsaved orders of every enabled job. A cancel stops the jobs after it too; one
    ''' left over from an earlier task, which a job with nothing to save does not clear, is
    ''' cleared first.
    ''' </summary>
    Public Sub SaveAllToSage()
        Progress.Cancel = False
        For Each Job As DataDataSet.JobsRow In AppDataSet.Jobs.Where(Function(Rows) Rows.RowState <> DataRowState.Deleted AndAlso Rows.Enabled).ToList
            SaveToSage(Job)
            If Progress.Cancel Then Exit For
        Next
    End Sub

    ''' <summary>
    ''' Posts each unsaved order of the job that passes ValidateOrder into the job's Sage company,
    ''' marks it saved and adds it to the job's history archive. An order that fails is marked
    ''' invalid with its reason and the run goes on. In simulate mode, or with a developer licence
    ''' (CanConnectToSage False), the orders are marked saved and nothing is written to Sage.
    ''' </summary>
    Public Sub SaveToSage(ByVal Job As DataDataSet.JobsRow)
        Dim Orders As List(Of DataDataSet.OrdersRow) = AppDataSet.Orders.Where(Function(Rows) Rows.RowState <> DataRowState.Deleted AndAlso Rows.JobID = Job.JobID AndAlso Not Rows.SavedToSage AndAlso Not Rows.SaveToSageInvalid).ToList
        If Orders.Count = 0 Then Exit Sub

        Dim Simulate As Boolean = Job.SimulateSaveToSage Or My.Application.CanConnectToSage = False

        Progress.Reset(True)
        Progress.Maximum = Orders.Count
        Progress.Text = Job.JobName & " : Saving Orders To Sage"
        Progress.Show(True)

        If Not Simulate Then
            SageConnetion = New Sage.SageConnector
            If ConnectToSage(SageConnetion, Job, IsRunningTask) = False Then
                SageConnetion = Nothing
                Progress.Hide()
                Exit Sub
            End If
            SalesRecord = SageConnetion.CreateObject("SalesRecord")
            PurchaseRecord = SageConnetion.CreateObject("PurchaseRecord")
            StockRecord = SageConnetion.CreateObject("StockRecord")
            BankRecord = SageConnetion.CreateObject("BankRecord")
            SetupData = SageConnetion.CreateObject("SetupData")
            TaxRates = GetTaxRatesFromSage(SageConnetion)
            ' The company's decimal places of prices and quantities, and whether its stock may go
            ' below nothing; a field the company does not hold leaves the default.
            DecimalPlaces = If(SetupData.Fields.Item("UNIT_DP").Value, 2)
            QuantityPlaces = If(SetupData.Fields.Item("QTY_DP").Value, 2)
            AllowNegativeStock = Convert.ToBoolean(SetupData.Fields.Item("ALLOW_NEGATIVE_STOCK").Value)
        End If

        For Each Order As DataDataSet.OrdersRow In Orders
            Progress.Text = Job.JobName & " : Saving Order " & Order.OrderID
            Try
                Dim FullOrder As New OrderInfo(Job, Order.OrderID)
                If FullOrder.Customer Is Nothing Then Throw New Exception("Customer """ & Order.CustomerID & """ of this order is missing")
                Dim Vr As ValidationResult = ValidateOrder(FullOrder)
                If Not Vr.IsValid Then Throw New Exception(Vr.FailedReason)
                If Not Simulate Then PostOrder(FullOrder)
                Order.SavedToSage = True
                Order.SaveToSageDate = Date.Now
                Order.SaveToSageInvalid = False
                Order.LastError = ""
            Catch ex As Exception
                Order.SaveToSageInvalid = True
                Order.LastError = ex.Message
                DebugLogEvent("Order " & Order.OrderID & " was not saved to Sage: " & ex.Message, Job, True)
            End Try

            If Order.SavedToSage Then
                Try
                    AddToArchive(Order)
                Catch ex As Exception
                    DebugLogEvent("Order " & Order.OrderID & " was not added to the history: " & ex.Message, Job, True)
                End Try
            End If

            Progress.PerformStep(True)
            If Progress.Cancel Then Exit For
        Next

        If SageConnetion IsNot Nothing Then
            SageConnetion.Disconnect()
            SageConnetion = Nothing
        End If

        Progress.Hide()
        UpdateCounts()
        SaveData()
    End Sub

    ''' <summary>
    ''' Posts one order as its InsertAs says, or the job's when the order has none: a sales order,
    ''' an invoice, a purchase order or a transaction, with one line for each order item.
    ''' </summary>
    Private Sub PostOrder(ByVal FullOrder As OrderInfo)
        Dim Job As DataDataSet.JobsRow = FullOrder.ActiveJob
        Dim Order As DataDataSet.OrdersRow = FullOrder.Order
        Dim InsertAs As String = If(Order.InsertAs <> "", Order.InsertAs, Job.InsertAs).ToUpper
        Dim Post As SOPINVPost

        Select Case InsertAs
            Case "SOP", "SALES ORDER (SOP)", "SALES ORDER"
                Post = New SOPINVPost(SageConnetion.CreateObject("SOPPost")) With {.Type = ObjectType.SOP}
            Case "INVOICE"
                Post = New SOPINVPost(SageConnetion.CreateObject("InvoicePost")) With {.Type = ObjectType.Invoice}
            Case "POP", "PURCHASE ORDER (POP)", "PURCHASE ORDER"
                Post = New SOPINVPost(SageConnetion.CreateObject("POPPost")) With {.Type = ObjectType.POP}
            Case "TRANSACTION"
                PostTransaction(FullOrder)
                Exit Sub
            Case Else
                Throw New Exception("Unknown Insert As """ & InsertAs & """")
        End Select

        Dim Lines As List(Of SageLine) = FullOrder.OrderItems.Cast(Of DataRowView).Select(Function(ItemRow) MakeLine(Job, ItemRow.Row)).ToList

        ' A sale takes its items out of stock: when the job manages stock, all of them must be
        ' there, unless the company lets stock go below nothing.
        If Post.Type <> ObjectType.POP AndAlso Job.ManageStock AndAlso Not AllowNegativeStock Then
            Dim Required As New Dictionary(Of String, Double)
            For Each Line As SageLine In Lines
                Required(Line.Code) = If(Required.ContainsKey(Line.Code), Required(Line.Code), 0) + Line.Quantity
            Next
            If Not SageConnetion.HasSufficientStock(StockRecord, Required) Then Throw New Exception("Sage does not hold the stock of this order: " & String.Join(", ", Required.Select(Function(Stock) Stock.Value & " " & Stock.Key)))
        End If

        Dim Ledger As Object = If(Post.Type = ObjectType.POP, PurchaseRecord, SalesRecord)
        Post.ACCOUNT_REF = FindOrCreateAccount(FullOrder, Ledger)

        For f As Integer = 0 To AccountFields.GetUpperBound(0)
            Dim FieldName As String = AccountFields(f, 0)
            Dim Value As String = Pick(Order(AccountFields(f, 1)), FullOrder.Customer(AccountFields(f, 1)))
            ' Without a company name the order is in its contact's name.
            If Value = "" AndAlso FieldName = "NAME" Then Value = Pick(Order.ContactName, FullOrder.Customer.ContactName)
            If Value = "" AndAlso Job.GetMissingCustomerDataFromSage Then Value = "" & Ledger.Fields.Item(AccountFields(f, 2)).Value
            If FieldName = "CUST_TEL_NUMBER" AndAlso Post.Type = ObjectType.POP Then FieldName = "SUPP_TEL_NUMBER"
            If Value <> "" Then Post(FieldName) = Value
        Next

        Dim OrderDate As Date = If(IsDate(Order.OrderDate), CDate(Order.OrderDate), Date.Today)
        If Post.Type = ObjectType.Invoice Then
            Post.INVOICE_DATE = OrderDate
            If Job.UseMyOwnOrderNumbers AndAlso IsNumeric(Order.OrderID) Then Post.INVOICE_NUMBER = CInt(Order.OrderID)
        Else
            Post.ORDER_DATE = OrderDate
            If Job.UseMyOwnOrderNumbers Then Post.ORDER_NUMBER = Order.OrderID
        End If
        Post(If(Post.Type = ObjectType.POP, "SUPP_ORDER_NUMBER", "CUST_ORDER_NUMBER")) = Order.OrderID

        ' The job's type names an invoice type, or a quote or proforma for a sales order.
        Dim TypeName As String = If(Order.InvoiceSOPType <> "", Order.InvoiceSOPType, Job.InvoiceSOPType)
        Dim TypeCode As Object = Nothing
        If IsNumeric(TypeName) Then
            TypeCode = SageConnetion.GetInvoiceType(CInt(TypeName))
        ElseIf TypeName <> "" Then
            TypeCode = SageConnetion.GetInvoiceType(TypeName)
        End If
        If TypeCode IsNot Nothing AndAlso (Post.Type = ObjectType.Invoice OrElse (Post.Type = ObjectType.SOP AndAlso (CInt(TypeCode) = SopType.Sales_Order_Quote OrElse CInt(TypeCode) = SopType.Sales_Order_Proforma))) Then
            Post.INVOICE_TYPE_CODE = CByte(TypeCode)
        End If

        SetField(Post, "TAKEN_BY", Pick(Order.OrderTakenBy, Job.OrderTakenBy))
        SetField(Post, "GLOBAL_NOM_CODE", If(Job.AlwaysUseFormGlobalNominalCode, Job.GlobalNominalCode, Pick(Order.GlobalNominalCode, Job.GlobalNominalCode)))
        SetField(Post, "GLOBAL_DETAILS", Pick(Order.GlobalDetails, Job.GlobalDetails))
        SetField(Post, "GLOBAL_TAX_CODE", Pick(Order.GlobalTaxCode, Job.GlobalTaxCode), True)
        SetField(Post, "GLOBAL_DEPT_NUMBER", Order.GlobalDeptNumber, True)
        SetField(Post, "DELIVERY_NAME", Pick(Order.DelCompanyName, Order.DelContactName))
        SetField(Post, "DEL_ADDRESS_1", Order.DelAddress1)
        SetField(Post, "DEL_ADDRESS_2", Order.DelAddress2)
        SetField(Post, "DEL_ADDRESS_3", Order.DelTown)
        SetField(Post, "DEL_ADDRESS_4", Order.DelCounty)
        SetField(Post, "DEL_ADDRESS_5", Order.DelPostCode)
        SetField(Post, "CONSIGNMENT_REF", Order.ConsignmentNo)
        SetField(Post, "COURIER", "" & Order("Courier"), True)
        If IsDate(Order.DespatchDate) Then Post.DESPATCH_DATE = CDate(Order.DespatchDate)
        If IsDate(Order.QuoteExpires) Then Post.QUOTE_EXPIRY = CDate(Order.QuoteExpires)

        ' Carriage goes on the header, taxed at its own code.
        Dim Carriage As Double = Amount(Order.Carriage)
        If Carriage <> 0 Then
            Dim CarriageTaxCode As Integer = If(IsNumeric(Order("CarriageTaxCode")), CInt(Order("CarriageTaxCode")), 1)
            CarriageNominalCode = Pick(Order.CarriageNominalCode, Job.CarriageNominalCode)
            Post.CARR_NET = Carriage
            Post.CARR_TAX_CODE = CarriageTaxCode
            Post.CARR_TAX = If(IsNumeric(Order.CarriageTaxAmount), Amount(Order.CarriageTaxAmount), TaxOn(Carriage, CarriageTaxCode))
            SetField(Post, "CARR_NOM_CODE", CarriageNominalCode)
            SetField(Post, "CARR_DEPT_NUMBER", Order.CarriageDeptNumber, True)
        End If

        ' A payment taken with the order is posted to the bank account against it.
        BankAmount = Amount(Order.PaymentAmount)
        If BankAmount > 0 AndAlso Post.Type <> ObjectType.POP Then
            Dim Bank As String = If(Job.AlwaysUseFormBankAccount, Job.BankAccount, Pick(Order.BankAccount, Job.BankAccount))
            BankRecord.Fields.Item("ACCOUNT_REF").Value = Bank
            If Bank = "" OrElse Not BankRecord.Find(False) Then Throw New Exception("Bank account """ & Bank & """ does not exist in Sage")
            Post.AMOUNT_PREPAID = BankAmount
            Post.BANK_CODE = Bank
            SetField(Post, "PAYMENT_REF", Pick(Order.PaymentRef, Job.PaymentRef))
            SetField(Post, "PAYMENT_TYPE", Pick(Order.PaymentType, Job.PaymentType), True)
        End If

        SetCustomFields(Job, AppTableNumber.Order, "OrderID='" & Order.OrderID.Replace("'", "''") & "'", Sub(FieldName, Value) Post(FieldName) = Value)

        For f As Integer = 0 To Lines.Count - 1
            Dim Line As SageLine = Lines(f)
            Dim ItemRow As DataRowView = FullOrder.OrderItems(f)
            Dim Item As InvoiceSopItem = Post.AddItem()
            Item.STOCK_CODE = Line.Code
            Item.DESCRIPTION = Line.Description
            Item.QTY_ORDER = Line.Quantity
            Item.UNIT_PRICE = Line.Price
            Item.FULL_NET_AMOUNT = Line.Net + Line.Discount
            Item.DISCOUNT_RATE = Line.DiscountRate
            Item.DISCOUNT_AMOUNT = Line.Discount
            Item.NET_AMOUNT = Line.Net
            Item.TAX_CODE = Line.TaxCode
            Item.TAX_RATE = TaxRate(Line.TaxCode)
            Item.TAX_AMOUNT = Line.Tax
            If Line.Nominal <> "" Then Item.NOMINAL_CODE = Line.Nominal
            If "" & ItemRow("Comment1") <> "" Then Item.COMMENT_1 = ItemRow("Comment1")
            If "" & ItemRow("Comment2") <> "" Then Item.COMMENT_2 = ItemRow("Comment2")
            If IsNumeric(ItemRow("DeptNumber")) Then Item.DEPT_NUMBER = CSng(ItemRow("DeptNumber"))
            SetCustomFields(Job, AppTableNumber.OrderItem, ItemFilter(ItemRow.Row), Sub(FieldName, Value) Item(FieldName) = Value)
        Next

        If Not Post.Update() Then Throw New Exception("Sage did not save the order: " & SageConnetion.LastError)
    End Sub

    ''' <summary>
    ''' Posts an order as a transaction of the order's payment type, or else the job's type: one
    ''' split for each item and one for the carriage.
    ''' </summary>
    Private Sub PostTransaction(ByVal FullOrder As OrderInfo)
        Dim Job As DataDataSet.JobsRow = FullOrder.ActiveJob
        Dim Order As DataDataSet.OrdersRow = FullOrder.Order
        Dim Tt As TransactionType = CType(CInt(If(Order.PaymentType <> "", Order.PaymentType, Job.InvoiceSOPType)), TransactionType)
        Dim Bank As String = If(Job.AlwaysUseFormBankAccount, Job.BankAccount, Pick(Order.BankAccount, Job.BankAccount))
        Dim Post As New SOPINVPost(SageConnetion.CreateObject("TransactionPost")) With {.Type = ObjectType.Transaction}

        ' Purchase types go to the supplier's account, bank, cash, journal and card types to the
        ' bank account, the others to the customer's account.
        Select Case Tt
            Case TransactionType.PurchaseInvoice To TransactionType.PurchaseDiscount, TransactionType.PurchaseReceipt
                Post("ACCOUNT_REF") = FindOrCreateAccount(FullOrder, PurchaseRecord)
            Case TransactionType.BankPayment To TransactionType.VisaReceipt
                Post("ACCOUNT_REF") = Bank
            Case Else
                Post("ACCOUNT_REF") = FindOrCreateAccount(FullOrder, SalesRecord)
        End Select
        Post("TYPE") = CInt(Tt)
        Post("DATE") = If(IsDate(Order.OrderDate), CDate(Order.OrderDate), Date.Today)
        Post("INV_REF") = Pick(Order.TransactionInvoiceRef, Order.OrderID)
        SetField(Post, "DETAILS", Pick(Order.TransactionDetails, Order.GlobalDetails, Job.GlobalDetails))
        If Tt = TransactionType.SalesReceipt OrElse Tt = TransactionType.BankPayment OrElse Tt = TransactionType.PurchaseReceipt Then Post("BANK_CODE") = Bank

        Dim Lines As New List(Of SageLine)
        For Each ItemRow As DataRowView In FullOrder.OrderItems
            Dim Line As SageLine = MakeLine(Job, ItemRow.Row)
            If Line.Price = 0 AndAlso Job.TransSkipZeroPricedItems Then Continue For
            Lines.Add(Line)
        Next
        Dim Carriage As Double = Amount(Order.Carriage)
        If Carriage <> 0 Then
            Dim CarriageTaxCode As Integer = If(IsNumeric(Order("CarriageTaxCode")), CInt(Order("CarriageTaxCode")), 1)
            CarriageNominalCode = Pick(Order.CarriageNominalCode, Job.CarriageNominalCode)
            Lines.Add(New SageLine With {.Description = "Carriage", .Net = Carriage, .TaxCode = CarriageTaxCode, .Nominal = CarriageNominalCode,
                                         .Tax = If(IsNumeric(Order.CarriageTaxAmount), Amount(Order.CarriageTaxAmount), TaxOn(Carriage, CarriageTaxCode))})
        End If

        For Each Line As SageLine In Lines
            Dim Split As InvoiceSopItem = Post.AddItem()
            Split("NOMINAL_CODE") = Line.Nominal
            Split("DETAILS") = Line.Description
            Split("NET_AMOUNT") = Line.Net
            Split("TAX_CODE") = Line.TaxCode
            Split("TAX_AMOUNT") = Line.Tax
        Next
        Post("NET_AMOUNT") = Lines.Sum(Function(Line) Line.Net)
        Post("TAX_AMOUNT") = Lines.Sum(Function(Line) Line.Tax)

        If Not Post.Update() Then Throw New Exception("Sage did not save the transaction: " & SageConnetion.LastError)
    End Sub

    ''' <summary>
    ''' The account the order goes to, left current in Ledger. With "Use Existing" it is the job's
    ''' default account, or else the customer's ID, and must exist; otherwise it is the account that
    ''' the job's match rules find, or the customer's ID found in the ledger, or else a new account
    ''' made from the customer's details.
    ''' </summary>
    Private Function FindOrCreateAccount(ByVal FullOrder As OrderInfo, ByVal Ledger As Object) As String
        Dim Job As DataDataSet.JobsRow = FullOrder.ActiveJob
        Dim Customer As DataDataSet.CustomersRow = FullOrder.Customer
        Dim UseExisting As Boolean = Job.CustomerAssociationType.ToUpper = "USE EXISTING"
        Dim AccountRef As String = If(UseExisting AndAlso Job.CustomerAssociationAccNo <> "", Job.CustomerAssociationAccNo, Customer.CustomerID).ToUpper

        Dim Accounts As New Customers(Ledger)
        If Not UseExisting Then
            Dim Matching As Boolean = False
            For Each Rule As DataDataSet.CustomerMatchFieldsRow In AppDataSet.CustomerMatchFields.Select("JobID=" & Job.JobID)
                Dim Value As String = CustomerValue(Job, Customer, Rule.ImportField)
                If Value <> "" AndAlso SageFieldNames.ContainsKey(Rule.SageField) Then
                    Accounts.Fields.Item(SageFieldNames(Rule.SageField)).Value = Value
                    Matching = True
                End If
            Next
            If Matching AndAlso Accounts.Find(False) Then AccountRef = Accounts.AccountRef
            Accounts.MoveFirst()
        End If
        Accounts.Fields.Item("ACCOUNT_REF").Value = AccountRef
        If Accounts.Find(False) Then
            If Accounts.AccountOnHold AndAlso Not Job.IgnoreAccountOnHold Then Throw New Exception("Account """ & AccountRef & """ is on hold in Sage")
        ElseIf UseExisting Then
            Throw New Exception("Account """ & AccountRef & """ does not exist in Sage")
        Else
            Dim Account As New Customer(Ledger)
            Ledger.AddNew()
            Account.AccountRef = AccountRef
            Account.Name = Pick(Customer.CompanyName, Customer.ContactName)
            Account.ContactName = Customer.ContactName
            Account.Address1 = Customer.Address1
            Account.Address2 = Customer.Address2
            Account.Town = Customer.Town
            Account.County = Customer.County
            Account.PostCode = Customer.PostCode
            Account.Telephone = Customer.Telephone
            Account.Fax = Customer.Fax
            Account.Email = Customer.EmailAddress
            Account.VatRegNumber = Customer.VatNumber
            If Customer.CountryCode <> "" Then Account.CountryCode = Customer.CountryCode
            Account.TermsAgreed = Job.TermsAgreed OrElse (Not Customer.IsTermsAgreedNull AndAlso Customer.TermsAgreed)
            SetCustomFields(Job, AppTableNumber.Customer, "CustomerID='" & Customer.CustomerID.Replace("'", "''") & "'", Sub(FieldName, Value) Account(FieldName) = Value)
            If Not Account.Update() Then Throw New Exception("Sage did not create account """ & AccountRef & """: " & SageConnetion.LastError)
        End If

        Customer.SageAccount = AccountRef
        Return AccountRef
    End Function

    ''' <summary>
    ''' A customer's value of a match rule's field: a column of the customer, or else the imported
    ''' value of the job's customer custom field of that name.
    ''' </summary>
    Private Shared Function CustomerValue(ByVal Job As DataDataSet.JobsRow, ByVal Customer As DataDataSet.CustomersRow, ByVal ImportField As String) As String
        If Customer.Table.Columns.Contains(ImportField) Then Return "" & Customer(ImportField)
        For Each Field As DataRow In AppDataSet.CustomFields.Select("JobID=" & Job.JobID & " AND AppTable=" & CInt(AppTableNumber.Customer) & " AND ImportField='" & ImportField.Replace("'", "''") & "'")
            For Each Data As DataRow In AppDataSet.CustomFieldData.Select("JobID=" & Job.JobID & " AND CustomFieldID=" & Field("CustomFieldID") & " AND CustomerID='" & Customer.CustomerID.Replace("'", "''") & "'")
                Return "" & Data("ImportValue")
            Next
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Works out an item's line: its product in Sage as the job's product and stock options say,
    ''' its nominal and tax codes, discount and tax.
    ''' </summary>
    Private Function MakeLine(ByVal Job As DataDataSet.JobsRow, ByVal Item As DataDataSet.OrderItemsRow) As SageLine
        Dim Line As New SageLine With {.Code = Item.ProductCode, .Description = "" & Item("Description"), .Price = Amount(Item("Price")), .Nominal = "" & Item("NominalCode")}
        Line.Quantity = Math.Round(Amount(Item("Quantity")), QuantityPlaces)
        Line.TaxCode = If(IsNumeric(Item("TaxCode")), CInt(Item("TaxCode")), 1)
        If Job.AlwaysUseFormProductNominalCode AndAlso Not Flag(Item("AlwaysUseThisNominalCode")) Then Line.Nominal = Job.ProductNominalCode

        ' M is a message line and S1 to S3 are special items: none of them is a product.
        If Not {"M", "S1", "S2", "S3"}.Contains(Line.Code.ToUpper) Then
            Dim Product As Product = SageConnetion.FindProduct(StockRecord, Line.Code)
            If Product IsNot Nothing Then
                If Job.UseSageProductText OrElse (Line.Description = "" AndAlso Job.GetMissingProductDataFromSage) Then Line.Description = "" & Product("DESCRIPTION")
                If Job.GetMissingProductDataFromSage Then
                    If "" & Item("Price") = "" Then Line.Price = Amount(Product("SALES_PRICE"))
                    If Line.Nominal = "" Then Line.Nominal = "" & Product("NOMINAL_CODE")
                End If
                If Job.UseSageProductTaxCodes AndAlso Not Flag(Item("AlwaysUseThisTaxCode")) AndAlso IsNumeric(Product("TAX_CODE")) Then Line.TaxCode = CInt(Product("TAX_CODE"))
            ElseIf Job.AddProductsToSage Then
                Product = SageConnetion.NewProduct()
                Product("STOCK_CODE") = Line.Code
                Product("DESCRIPTION") = Line.Description
                Product("SALES_PRICE") = Line.Price
                Product("TAX_CODE") = Line.TaxCode
                If Pick(Line.Nominal, Job.ProductNominalCode) <> "" Then Product("NOMINAL_CODE") = Pick(Line.Nominal, Job.ProductNominalCode)
                SetCustomFields(Job, AppTableNumber.Product, ItemFilter(Item), Sub(FieldName, Value) Product(FieldName) = Value)
                If Not Product.SageObject.Update() Then Throw New Exception("Sage did not create product """ & Line.Code & """: " & SageConnetion.LastError)
            ElseIf Job.ProductMustExistInSage Then
                Throw New Exception("Product """ & Line.Code & """ does not exist in Sage")
            End If
        End If

        If Line.Nominal = "" Then Line.Nominal = Job.ProductNominalCode
        Line.Price = Math.Round(Line.Price, DecimalPlaces)
        If Not Item.IsItemDiscountNull Then Line.DiscountRate = Item.ItemDiscount
        Line.Discount = Math.Round(Line.Quantity * Line.Price * Line.DiscountRate / 100, 2)
        Line.Net = Math.Round(Line.Quantity * Line.Price, 2) - Line.Discount
        Line.Tax = If(IsNumeric(Item("TaxAmount")), Amount(Item("TaxAmount")), TaxOn(Line.Net, Line.TaxCode))
        Return Line
    End Function

    ''' <summary>
    ''' Writes the imported values of the job's custom fields of one table that Filter picks out,
    ''' by the Sage field that each custom field names.
    ''' </summary>
    Private Shared Sub SetCustomFields(ByVal Job As DataDataSet.JobsRow, ByVal AppTable As AppTableNumber, ByVal Filter As String, ByVal Write As Action(Of String, Object))
        For Each Field As DataDataSet.CustomFieldsRow In AppDataSet.CustomFields.Select("JobID=" & Job.JobID & " AND AppTable=" & CInt(AppTable))
            For Each Data As DataRow In AppDataSet.CustomFieldData.Select("JobID=" & Job.JobID & " AND CustomFieldID=" & Field.CustomFieldID & " AND " & Filter)
                If SageFieldNames.ContainsKey(Field.SageField) AndAlso "" & Data("ImportValue") <> "" Then Write(SageFieldNames(Field.SageField), Data("ImportValue"))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Item and product custom field values are kept by order and product code.
    ''' </summary>
    Private Shared Function ItemFilter(ByVal Item As DataRow) As String
        Return "OrderID='" & ("" & Item("OrderID")).Replace("'", "''") & "' AND ProductCode='" & ("" & Item("ProductCode")).Replace("'", "''") & "'"
    End Function

    Private Function TaxRate(ByVal TaxCode As Integer) As Double
        Return If(TaxRates.ContainsKey(TaxCode), TaxRates(TaxCode), 0)
    End Function

    Private Function TaxOn(ByVal Net As Double, ByVal TaxCode As Integer) As Double
        Return Math.Round(Net * TaxRate(TaxCode) / 100, 2)
    End Function

    ''' <summary>
    ''' Sets a header field when the value is given; a Numeric field only when it is a number.
    ''' </summary>
    Private Shared Sub SetField(ByVal Post As SOPINVPost, ByVal FieldName As String, ByVal Value As String, Optional ByVal Numeric As Boolean = False)
        If Value = "" OrElse (Numeric AndAlso Not IsNumeric(Value)) Then Exit Sub
        Post(FieldName) = If(Numeric, CObj(CDbl(Value)), Value)
    End Sub

    ''' <summary>
    ''' The first value that is not empty, or "".
    ''' </summary>
    Private Shared Function Pick(ByVal ParamArray Values() As Object) As String
        For Each Value As Object In Values
            If "" & Value <> "" Then Return "" & Value
        Next
        Return ""
    End Function

    ''' <summary>
    ''' An imported amount such as "£1,234.50" as a number; 0 when it is empty.
    ''' </summary>
    Private Shared Function Amount(ByVal Value As Object) As Double
        Dim Result As Double
        Double.TryParse(RemoveCurrencyFormating(Value), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Result)
        Return Result
    End Function

    Private Shared Function Flag(ByVal Value As Object) As Boolean
        Return Not IsDBNull(Value) AndAlso CBool(Value)
    End Function

    ''' <summary>
    ''' Adds a saved order to the job's history file of the day, the DsArchive file that the
    ''' history reports read: Archive\JobID-date.xml, the date's "/" written as "-".
    ''' </summary>
    Private Sub AddToArchive(ByVal Order As DataDataSet.OrdersRow)
        Dim Folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "NorvaTor\Order Importer\Archive")
        Directory.CreateDirectory(Folder)
        Dim FileName As String = Path.Combine(Folder, Order.JobID & "-" & Order.SaveToSageDate.ToShortDateString.Replace("/", "-") & ".xml")

        Dim Archive As New DsArchive
        If File.Exists(FileName) Then Archive.ReadXml(FileName)
        Dim Row As DsArchive.ArchiveRow = Archive.Archive.NewArchiveRow
        Row.OrderID = Order.OrderID
        Row.JobID = Order.JobID
        Row.SaveToSageDate = Order.SaveToSageDate
        Row.LastError = Order.LastError
        Row.ContactName = Order.ContactName
        Row.CompanyName = Order.CompanyName
        If IsDate(Order.OrderDate) Then Row.OrderDate = CDate(Order.OrderDate)
        Archive.Archive.AddArchiveRow(Row)
        Archive.WriteXml(FileName)
    End Sub

End Class
