Partial Public Class DsOrders
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdersDataTable
        Inherits Global.System.Data.TypedTableBase(Of OrdersRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InvoiceRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionInvoiceRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransactionInvoiceRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CarriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarriage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProjectRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuoteExpiresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuoteExpires
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuoteStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuoteStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetValueDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetValueDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemoFileUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemoFileUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemoFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemoFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OrdersRow
            Get
                Return CType(Me.Rows(index),OrdersRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OrdersRowChanging As OrdersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OrdersRowChanged As OrdersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OrdersRowDeleting As OrdersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OrdersRowDeleted As OrdersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddOrdersRow(ByVal row As OrdersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddOrdersRow( _
                    ByVal OrderID As String,  _
                    ByVal CustomerID As String,  _
                    ByVal DelContactName As String,  _
                    ByVal DelAddress1 As String,  _
                    ByVal DelAddress2 As String,  _
                    ByVal DelTown As String,  _
                    ByVal DelCounty As String,  _
                    ByVal DelPostCode As String,  _
                    ByVal DelCountry As String,  _
                    ByVal OrderDate As String,  _
                    ByVal CcNumber As String,  _
                    ByVal CcCardType As String,  _
                    ByVal CcIssueNo As String,  _
                    ByVal CcNameOnCard As String,  _
                    ByVal CcAuthCode As String,  _
                    ByVal CcValidFrom As String,  _
                    ByVal CcValidTo As String,  _
                    ByVal CarriageTaxCode As String,  _
                    ByVal ContactName As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal Town As String,  _
                    ByVal County As String,  _
                    ByVal PostCode As String,  _
                    ByVal DelCompanyName As String,  _
                    ByVal Telephone As String,  _
                    ByVal Taxable As String,  _
                    ByVal OrderTakenBy As String,  _
                    ByVal GlobalNominalCode As String,  _
                    ByVal BankAccount As String,  _
                    ByVal CarriageNominalCode As String,  _
                    ByVal CarriageTaxAmount As String,  _
                    ByVal InvoiceSOPType As String,  _
                    ByVal PaymentType As String,  _
                    ByVal DespatchDate As String,  _
                    ByVal CompanyName As String,  _
                    ByVal InsertAs As String,  _
                    ByVal PaymentRef As String,  _
                    ByVal GlobalDetails As String,  _
                    ByVal GlobalTaxCode As String,  _
                    ByVal SageSupplierAcc As String,  _
                    ByVal COURIER As Integer,  _
                    ByVal ConsignmentNo As String,  _
                    ByVal CarriageDeptNumber As String,  _
                    ByVal GlobalDeptNumber As String,  _
                    ByVal OrderDiscountAmount As Double,  _
                    ByVal OrderDiscount As Double,  _
                    ByVal PaymentAmount As String,  _
                    ByVal InvoiceRef As String,  _
                    ByVal TransactionInvoiceRef As String,  _
                    ByVal Carriage As String,  _
                    ByVal ProjectRef As String,  _
                    ByVal QuoteExpires As String,  _
                    ByVal QuoteStatus As Integer,  _
                    ByVal NetValueDiscount As Double,  _
                    ByVal MemoFileUrl As String,  _
                    ByVal MemoFileName As String) As OrdersRow
            Dim rowOrdersRow As OrdersRow = CType(Me.NewRow,OrdersRow)
            Dim columnValuesArray() As Object = New Object() {OrderID, CustomerID, DelContactName, DelAddress1, DelAddress2, DelTown, DelCounty, DelPostCode, DelCountry, OrderDate, CcNumber, CcCardType, CcIssueNo, CcNameOnCard, CcAuthCode, CcValidFrom, CcValidTo, CarriageTaxCode, ContactName, Address1, Address2, Town, County, PostCode, DelCompanyName, Telephone, Taxable, OrderTakenBy, GlobalNominalCode, BankAccount, CarriageNominalCode, CarriageTaxAmount, InvoiceSOPType, PaymentType, DespatchDate, CompanyName, InsertAs, PaymentRef, GlobalDetails, GlobalTaxCode, SageSupplierAcc, COURIER, ConsignmentNo, CarriageDeptNumber, GlobalDeptNumber, OrderDiscountAmount, OrderDiscount, PaymentAmount, InvoiceRef, TransactionInvoiceRef, Carriage, ProjectRef, QuoteExpires, QuoteStatus, NetValueDiscount, MemoFileUrl, MemoFileName}
            rowOrdersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOrdersRow)
            Return rowOrdersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OrdersDataTable = CType(MyBase.Clone,OrdersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OrdersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOrderID = MyBase.Columns("OrderID")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnDelContactName = MyBase.Columns("DelContactName")
            Me.columnDelAddress1 = MyBase.Columns("DelAddress1")
            Me.columnDelAddress2 = MyBase.Columns("DelAddress2")
            Me.columnDelTown = MyBase.Columns("DelTown")
            Me.columnDelCounty = MyBase.Columns("DelCounty")
            Me.columnDelPostCode = MyBase.Columns("DelPostCode")
            Me.columnDelCountry = MyBase.Columns("DelCountry")
            Me.columnOrderDate = MyBase.Columns("OrderDate")
            Me.columnCcNumber = MyBase.Columns("CcNumber")
            Me.columnCcCardType = MyBase.Columns("CcCardType")
            Me.columnCcIssueNo = MyBase.Columns("CcIssueNo")
            Me.columnCcNameOnCard = MyBase.Columns("CcNameOnCard")
            Me.columnCcAuthCode = MyBase.Columns("CcAuthCode")
            Me.columnCcValidFrom = MyBase.Columns("CcValidFrom")
            Me.columnCcValidTo = MyBase.Columns("CcValidTo")
            Me.columnCarriageTaxCode = MyBase.Columns("CarriageTaxCode")
            Me.columnContactName = MyBase.Columns("ContactName")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnTown = MyBase.Columns("Town")
            Me.columnCounty = MyBase.Columns("County")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnDelCompanyName = MyBase.Columns("DelCompanyName")
            Me.columnTelephone = MyBase.Columns("Telephone")
            Me.columnTaxable = MyBase.Columns("Taxable")
            Me.columnOrderTakenBy = MyBase.Columns("OrderTakenBy")
            Me.columnGlobalNominalCode = MyBase.Columns("GlobalNominalCode")
            Me.columnBankAccount = MyBase.Columns("BankAccount")
            Me.columnCarriageNominalCode = MyBase.Columns("CarriageNominalCode")
            Me.columnCarriageTaxAmount = MyBase.Columns("CarriageTaxAmount")
            Me.columnInvoiceSOPType = MyBase.Columns("InvoiceSOPType")
            Me.columnPaymentType = MyBase.Columns("PaymentType")
            Me.columnDespatchDate = MyBase.Columns("DespatchDate")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnInsertAs = MyBase.Columns("InsertAs")
            Me.columnPaymentRef = MyBase.Columns("PaymentRef")
            Me.columnGlobalDetails = MyBase.Columns("GlobalDetails")
            Me.columnGlobalTaxCode = MyBase.Columns("GlobalTaxCode")
            Me.columnSageSupplierAcc = MyBase.Columns("SageSupplierAcc")
            Me.columnCOURIER = MyBase.Columns("Courier")
            Me.columnConsignmentNo = MyBase.Columns("ConsignmentNo")
            Me.columnCarriageDeptNumber = MyBase.Columns("CarriageDeptNumber")
            Me.columnGlobalDeptNumber = MyBase.Columns("GlobalDeptNumber")
            Me.columnOrderDiscountAmount = MyBase.Columns("OrderDiscountAmount")
            Me.columnOrderDiscount = MyBase.Columns("OrderDiscount")
            Me.columnPaymentAmount = MyBase.Columns("PaymentAmount")
            Me.columnInvoiceRef = MyBase.Columns("InvoiceRef")
            Me.columnTransactionInvoiceRef = MyBase.Columns("TransactionInvoiceRef")
            Me.columnCarriage = MyBase.Columns("Carriage")
            Me.columnProjectRef = MyBase.Columns("ProjectRef")
            Me.columnQuoteExpires = MyBase.Columns("QuoteExpires")
            Me.columnQuoteStatus = MyBase.Columns("QuoteStatus")
            Me.columnNetValueDiscount = MyBase.Columns("NetValueDiscount")
            Me.columnMemoFileUrl = MyBase.Columns("MemoFileUrl")
            Me.columnMemoFileName = MyBase.Columns("MemoFileName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOrderID = New Global.System.Data.DataColumn("OrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderID)
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            Me.columnDelContactName = New Global.System.Data.DataColumn("DelContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelContactName)
            Me.columnDelAddress1 = New Global.System.Data.DataColumn("DelAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelAddress1)
            Me.columnDelAddress2 = New Global.System.Data.DataColumn("DelAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelAddress2)
            Me.columnDelTown = New Global.System.Data.DataColumn("DelTown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelTown)
            Me.columnDelCounty = New Global.System.Data.DataColumn("DelCounty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelCounty)
            Me.columnDelPostCode = New Global.System.Data.DataColumn("DelPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelPostCode)
            Me.columnDelCountry = New Global.System.Data.DataColumn("DelCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelCountry)
            Me.columnOrderDate = New Global.System.Data.DataColumn("OrderDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderDate)
            Me.columnCcNumber = New Global.System.Data.DataColumn("CcNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcNumber)
            Me.columnCcCardType = New Global.System.Data.DataColumn("CcCardType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcCardType)
            Me.columnCcIssueNo = New Global.System.Data.DataColumn("CcIssueNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcIssueNo)
            Me.columnCcNameOnCard = New Global.System.Data.DataColumn("CcNameOnCard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcNameOnCard)
            Me.columnCcAuthCode = New Global.System.Data.DataColumn("CcAuthCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcAuthCode)
            Me.columnCcValidFrom = New Global.System.Data.DataColumn("CcValidFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcValidFrom)
            Me.columnCcValidTo = New Global.System.Data.DataColumn("CcValidTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcValidTo)
            Me.columnCarriageTaxCode = New Global.System.Data.DataColumn("CarriageTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarriageTaxCode)
            Me.columnContactName = New Global.System.Data.DataColumn("ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactName)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnTown = New Global.System.Data.DataColumn("Town", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTown)
            Me.columnCounty = New Global.System.Data.DataColumn("County", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounty)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnDelCompanyName = New Global.System.Data.DataColumn("DelCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelCompanyName)
            Me.columnTelephone = New Global.System.Data.DataColumn("Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelephone)
            Me.columnTaxable = New Global.System.Data.DataColumn("Taxable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxable)
            Me.columnOrderTakenBy = New Global.System.Data.DataColumn("OrderTakenBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderTakenBy)
            Me.columnGlobalNominalCode = New Global.System.Data.DataColumn("GlobalNominalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobalNominalCode)
            Me.columnBankAccount = New Global.System.Data.DataColumn("BankAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccount)
            Me.columnCarriageNominalCode = New Global.System.Data.DataColumn("CarriageNominalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarriageNominalCode)
            Me.columnCarriageTaxAmount = New Global.System.Data.DataColumn("CarriageTaxAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarriageTaxAmount)
            Me.columnInvoiceSOPType = New Global.System.Data.DataColumn("InvoiceSOPType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceSOPType)
            Me.columnPaymentType = New Global.System.Data.DataColumn("PaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentType)
            Me.columnDespatchDate = New Global.System.Data.DataColumn("DespatchDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDespatchDate)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnInsertAs = New Global.System.Data.DataColumn("InsertAs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertAs)
            Me.columnPaymentRef = New Global.System.Data.DataColumn("PaymentRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentRef)
            Me.columnGlobalDetails = New Global.System.Data.DataColumn("GlobalDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobalDetails)
            Me.columnGlobalTaxCode = New Global.System.Data.DataColumn("GlobalTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobalTaxCode)
            Me.columnSageSupplierAcc = New Global.System.Data.DataColumn("SageSupplierAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSageSupplierAcc)
            Me.columnCOURIER = New Global.System.Data.DataColumn("Courier", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCOURIER.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "COURIER")
            Me.columnCOURIER.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "COURIERColumn")
            Me.columnCOURIER.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCOURIER")
            Me.columnCOURIER.ExtendedProperties.Add("Generator_UserColumnName", "Courier")
            MyBase.Columns.Add(Me.columnCOURIER)
            Me.columnConsignmentNo = New Global.System.Data.DataColumn("ConsignmentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignmentNo)
            Me.columnCarriageDeptNumber = New Global.System.Data.DataColumn("CarriageDeptNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarriageDeptNumber)
            Me.columnGlobalDeptNumber = New Global.System.Data.DataColumn("GlobalDeptNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobalDeptNumber)
            Me.columnOrderDiscountAmount = New Global.System.Data.DataColumn("OrderDiscountAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderDiscountAmount)
            Me.columnOrderDiscount = New Global.System.Data.DataColumn("OrderDiscount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderDiscount)
            Me.columnPaymentAmount = New Global.System.Data.DataColumn("PaymentAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentAmount)
            Me.columnInvoiceRef = New Global.System.Data.DataColumn("InvoiceRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceRef)
            Me.columnTransactionInvoiceRef = New Global.System.Data.DataColumn("TransactionInvoiceRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionInvoiceRef)
            Me.columnCarriage = New Global.System.Data.DataColumn("Carriage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarriage)
            Me.columnProjectRef = New Global.System.Data.DataColumn("ProjectRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectRef)
            Me.columnQuoteExpires = New Global.System.Data.DataColumn("QuoteExpires", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuoteExpires)
            Me.columnQuoteStatus = New Global.System.Data.DataColumn("QuoteStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuoteStatus)
            Me.columnNetValueDiscount = New Global.System.Data.DataColumn("NetValueDiscount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetValueDiscount)
            Me.columnMemoFileUrl = New Global.System.Data.DataColumn("MemoFileUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemoFileUrl)
            Me.columnMemoFileName = New Global.System.Data.DataColumn("MemoFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemoFileName)
            Me.columnOrderID.Caption = "Order ID"
            Me.columnCustomerID.Caption = "Customer ID"
            Me.columnDelContactName.Caption = "Delivery Contact Name"
            Me.columnDelAddress1.Caption = "Delivery  Address 1"
            Me.columnDelAddress2.Caption = "Delivery Address 2"
            Me.columnDelTown.Caption = "Delivery Town"
            Me.columnDelCounty.Caption = "Delivery County"
            Me.columnDelPostCode.Caption = "Delivery Post Code"
            Me.columnDelCountry.Caption = "Delivery Country"
            Me.columnOrderDate.Caption = "Order Date"
            Me.columnCcNumber.Caption = "CC Number"
            Me.columnCcCardType.Caption = "CC Card Type"
            Me.columnCcIssueNo.Caption = "CC Issue Number"
            Me.columnCcNameOnCard.Caption = "CC Name On Card"
            Me.columnCcAuthCode.Caption = "CC Auth Code"
            Me.columnCcValidFrom.Caption = "CC Valid From"
            Me.columnCcValidTo.Caption = "CC Valid To"
            Me.columnCarriageTaxCode.DefaultValue = CType("1",String)
            Me.columnTaxable.DefaultValue = CType("true",String)
            Me.columnPaymentType.DefaultValue = CType("",String)
            Me.columnOrderDiscountAmount.DefaultValue = CType(0,Double)
            Me.columnOrderDiscount.DefaultValue = CType(0,Double)
            Me.columnCarriage.DefaultValue = CType("0",String)
            Me.columnQuoteStatus.DefaultValue = 1
            Me.columnNetValueDiscount.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewOrdersRow() As OrdersRow
            Return CType(Me.NewRow,OrdersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OrdersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OrdersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OrdersRowChanged(Me, New OrdersRowChangeEvent(CType(e.Row,OrdersRow), e.Action))
        End Sub
        
    End Class
    
End Class
