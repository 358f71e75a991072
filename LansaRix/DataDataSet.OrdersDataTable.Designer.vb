Option Strict Off
Option Explicit On

Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdersDataTable
        Inherits Global.System.Data.TypedTableBase(Of OrdersRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrderID As Global.System.Data.DataColumn
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnDelContactName As Global.System.Data.DataColumn
        
        Private columnDelAddress1 As Global.System.Data.DataColumn
        
        Private columnDelAddress2 As Global.System.Data.DataColumn
        
        Private columnDelTown As Global.System.Data.DataColumn
        
        Private columnDelCounty As Global.System.Data.DataColumn
        
        Private columnDelPostCode As Global.System.Data.DataColumn
        
        Private columnDelCountry As Global.System.Data.DataColumn
        
        Private columnCarriage As Global.System.Data.DataColumn
        
        Private columnCcNumber As Global.System.Data.DataColumn
        
        Private columnCcCardType As Global.System.Data.DataColumn
        
        Private columnCcIssueNo As Global.System.Data.DataColumn
        
        Private columnCcNameOnCard As Global.System.Data.DataColumn
        
        Private columnCcAuthCode As Global.System.Data.DataColumn
        
        Private columnCcValidFrom As Global.System.Data.DataColumn
        
        Private columnCcValidTo As Global.System.Data.DataColumn
        
        Private columnJobID As Global.System.Data.DataColumn
        
        Private columnImportDate As Global.System.Data.DataColumn
        
        Private columnSaveToSageDate As Global.System.Data.DataColumn
        
        Private columnSavedToSage As Global.System.Data.DataColumn
        
        Private columnLastError As Global.System.Data.DataColumn
        
        Private columnSaveToSageInvalid As Global.System.Data.DataColumn
        
        Private columnContactName As Global.System.Data.DataColumn
        
        Private columnAddress1 As Global.System.Data.DataColumn
        
        Private columnAddress2 As Global.System.Data.DataColumn
        
        Private columnTown As Global.System.Data.DataColumn
        
        Private columnCounty As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnOrderDate As Global.System.Data.DataColumn
        
        Private columnTelephone As Global.System.Data.DataColumn
        
        Private columnCarriageTaxCode As Global.System.Data.DataColumn
        
        Private columnTaxable As Global.System.Data.DataColumn
        
        Private columnOrderTakenBy As Global.System.Data.DataColumn
        
        Private columnBankAccount As Global.System.Data.DataColumn
        
        Private columnGlobalNominalCode As Global.System.Data.DataColumn
        
        Private columnCarriageNominalCode As Global.System.Data.DataColumn
        
        Private columnInvoiceSOPType As Global.System.Data.DataColumn
        
        Private columnPaymentType As Global.System.Data.DataColumn
        
        Private columnDespatchDate As Global.System.Data.DataColumn
        
        Private columnDelCompanyName As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnInsertAs As Global.System.Data.DataColumn
        
        Private columnPaymentRef As Global.System.Data.DataColumn
        
        Private columnGlobalDetails As Global.System.Data.DataColumn
        
        Private columnGlobalTaxCode As Global.System.Data.DataColumn
        
        Private columnSageSupplierAcc As Global.System.Data.DataColumn
        
        Private columnCourier As Global.System.Data.DataColumn
        
        Private columnConsignmentNo As Global.System.Data.DataColumn
        
        Private columnCarriageDeptNumber As Global.System.Data.DataColumn
        
        Private columnCarriageTaxAmount As Global.System.Data.DataColumn
        
        Private columnGlobalDeptNumber As Global.System.Data.DataColumn
        
        Private columnProjectRef As Global.System.Data.DataColumn
        
        Private columnOrderDiscountAmount As Global.System.Data.DataColumn
        
        Private columnOrderDiscount As Global.System.Data.DataColumn
        
        Private columnTransactionDetails As Global.System.Data.DataColumn
        
        Private columnTransactionInvoiceRef As Global.System.Data.DataColumn
        
        Private columnPaymentAmount As Global.System.Data.DataColumn
        
        Private columnQuoteExpires As Global.System.Data.DataColumn
        
        Private columnQuoteStatus As Global.System.Data.DataColumn
        
        Private columnNetValueDiscount As Global.System.Data.DataColumn
        
        Private columnMemoFileUrl As Global.System.Data.DataColumn
        
        Private columnMemoFileName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CarriageNominalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarriageNominalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InvoiceSOPTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceSOPType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DespatchDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDespatchDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InsertAsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertAs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GlobalDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobalDetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GlobalTaxCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobalTaxCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SageSupplierAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSageSupplierAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CourierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCourier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ConsignmentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignmentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CarriageDeptNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarriageDeptNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CarriageTaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarriageTaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GlobalDeptNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobalDeptNumber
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
        Public ReadOnly Property OrderDiscountAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderDiscountAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransactionDetails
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
        Public ReadOnly Property PaymentAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentAmount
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
                    ByVal Carriage As String,  _
                    ByVal CcNumber As String,  _
                    ByVal CcCardType As String,  _
                    ByVal CcIssueNo As String,  _
                    ByVal CcNameOnCard As String,  _
                    ByVal CcAuthCode As String,  _
                    ByVal CcValidFrom As String,  _
                    ByVal CcValidTo As String,  _
                    ByVal parentJobsRowByJobsOrders As JobsRow,  _
                    ByVal ImportDate As Date,  _
                    ByVal SaveToSageDate As Date,  _
                    ByVal SavedToSage As Boolean,  _
                    ByVal LastError As String,  _
                    ByVal SaveToSageInvalid As Boolean,  _
                    ByVal ContactName As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal Town As String,  _
                    ByVal County As String,  _
                    ByVal PostCode As String,  _
                    ByVal OrderDate As String,  _
                    ByVal Telephone As String,  _
                    ByVal CarriageTaxCode As Integer,  _
                    ByVal Taxable As String,  _
                    ByVal OrderTakenBy As String,  _
                    ByVal BankAccount As String,  _
                    ByVal GlobalNominalCode As String,  _
                    ByVal CarriageNominalCode As String,  _
                    ByVal InvoiceSOPType As String,  _
                    ByVal PaymentType As String,  _
                    ByVal DespatchDate As String,  _
                    ByVal DelCompanyName As String,  _
                    ByVal CompanyName As String,  _
                    ByVal InsertAs As String,  _
                    ByVal PaymentRef As String,  _
                    ByVal GlobalDetails As String,  _
                    ByVal GlobalTaxCode As String,  _
                    ByVal SageSupplierAcc As String,  _
                    ByVal Courier As Integer,  _
                    ByVal ConsignmentNo As String,  _
                    ByVal CarriageDeptNumber As String,  _
                    ByVal CarriageTaxAmount As String,  _
                    ByVal GlobalDeptNumber As String,  _
                    ByVal ProjectRef As String,  _
                    ByVal OrderDiscountAmount As Double,  _
                    ByVal OrderDiscount As Double,  _
                    ByVal TransactionDetails As String,  _
                    ByVal TransactionInvoiceRef As String,  _
                    ByVal PaymentAmount As String,  _
                    ByVal QuoteExpires As String,  _
                    ByVal QuoteStatus As Integer,  _
                    ByVal NetValueDiscount As Decimal,  _
                    ByVal MemoFileUrl As String,  _
                    ByVal MemoFileName As String) As OrdersRow
            Dim rowOrdersRow As OrdersRow = CType(Me.NewRow,OrdersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, OrderID, CustomerID, DelContactName, DelAddress1, DelAddress2, DelTown, DelCounty, DelPostCode, DelCountry, Carriage, CcNumber, CcCardType, CcIssueNo, CcNameOnCard, CcAuthCode, CcValidFrom, CcValidTo, Nothing, ImportDate, SaveToSageDate, SavedToSage, LastError, SaveToSageInvalid, ContactName, Address1, Address2, Town, County, PostCode, OrderDate, Telephone, CarriageTaxCode, Taxable, OrderTakenBy, BankAccount, GlobalNominalCode, CarriageNominalCode, InvoiceSOPType, PaymentType, DespatchDate, DelCompanyName, CompanyName, InsertAs, PaymentRef, GlobalDetails, GlobalTaxCode, SageSupplierAcc, Courier, ConsignmentNo, CarriageDeptNumber, CarriageTaxAmount, GlobalDeptNumber, ProjectRef, OrderDiscountAmount, OrderDiscount, TransactionDetails, TransactionInvoiceRef, PaymentAmount, QuoteExpires, QuoteStatus, NetValueDiscount, MemoFileUrl, MemoFileName}
            If (Not (parentJobsRowByJobsOrders) Is Nothing) Then
                columnValuesArray(18) = parentJobsRowByJobsOrders(0)
            End If
            rowOrdersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOrdersRow)
            Return rowOrdersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As OrdersRow
            Return CType(Me.Rows.Find(New Object() {ID}),OrdersRow)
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
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrderID = MyBase.Columns("OrderID")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnDelContactName = MyBase.Columns("DelContactName")
            Me.columnDelAddress1 = MyBase.Columns("DelAddress1")
            Me.columnDelAddress2 = MyBase.Columns("DelAddress2")
            Me.columnDelTown = MyBase.Columns("DelTown")
            Me.columnDelCounty = MyBase.Columns("DelCounty")
            Me.columnDelPostCode = MyBase.Columns("DelPostCode")
            Me.columnDelCountry = MyBase.Columns("DelCountry")
            Me.columnCarriage = MyBase.Columns("Carriage")
            Me.columnCcNumber = MyBase.Columns("CcNumber")
            Me.columnCcCardType = MyBase.Columns("CcCardType")
            Me.columnCcIssueNo = MyBase.Columns("CcIssueNo")
            Me.columnCcNameOnCard = MyBase.Columns("CcNameOnCard")
            Me.columnCcAuthCode = MyBase.Columns("CcAuthCode")
            Me.columnCcValidFrom = MyBase.Columns("CcValidFrom")
            Me.columnCcValidTo = MyBase.Columns("CcValidTo")
            Me.columnJobID = MyBase.Columns("JobID")
            Me.columnImportDate = MyBase.Columns("ImportDate")
            Me.columnSaveToSageDate = MyBase.Columns("SaveToSageDate")
            Me.columnSavedToSage = MyBase.Columns("SavedToSage")
            Me.columnLastError = MyBase.Columns("LastError")
            Me.columnSaveToSageInvalid = MyBase.Columns("SaveToSageInvalid")
            Me.columnContactName = MyBase.Columns("ContactName")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnTown = MyBase.Columns("Town")
            Me.columnCounty = MyBase.Columns("County")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnOrderDate = MyBase.Columns("OrderDate")
            Me.columnTelephone = MyBase.Columns("Telephone")
            Me.columnCarriageTaxCode = MyBase.Columns("CarriageTaxCode")
            Me.columnTaxable = MyBase.Columns("Taxable")
            Me.columnOrderTakenBy = MyBase.Columns("OrderTakenBy")
            Me.columnBankAccount = MyBase.Columns("BankAccount")
            Me.columnGlobalNominalCode = MyBase.Columns("GlobalNominalCode")
            Me.columnCarriageNominalCode = MyBase.Columns("CarriageNominalCode")
            Me.columnInvoiceSOPType = MyBase.Columns("InvoiceSOPType")
            Me.columnPaymentType = MyBase.Columns("PaymentType")
            Me.columnDespatchDate = MyBase.Columns("DespatchDate")
            Me.columnDelCompanyName = MyBase.Columns("DelCompanyName")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnInsertAs = MyBase.Columns("InsertAs")
            Me.columnPaymentRef = MyBase.Columns("PaymentRef")
            Me.columnGlobalDetails = MyBase.Columns("GlobalDetails")
            Me.columnGlobalTaxCode = MyBase.Columns("GlobalTaxCode")
            Me.columnSageSupplierAcc = MyBase.Columns("SageSupplierAcc")
            Me.columnCourier = MyBase.Columns("Courier")
            Me.columnConsignmentNo = MyBase.Columns("ConsignmentNo")
            Me.columnCarriageDeptNumber = MyBase.Columns("CarriageDeptNumber")
            Me.columnCarriageTaxAmount = MyBase.Columns("CarriageTaxAmount")
            Me.columnGlobalDeptNumber = MyBase.Columns("GlobalDeptNumber")
            Me.columnProjectRef = MyBase.Columns("ProjectRef")
            Me.columnOrderDiscountAmount = MyBase.Columns("OrderDiscountAmount")
            Me.columnOrderDiscount = MyBase.Columns("OrderDiscount")
            Me.columnTransactionDetails = MyBase.Columns("TransactionDetails")
            Me.columnTransactionInvoiceRef = MyBase.Columns("TransactionInvoiceRef")
            Me.columnPaymentAmount = MyBase.Columns("PaymentAmount")
            Me.columnQuoteExpires = MyBase.Columns("QuoteExpires")
            Me.columnQuoteStatus = MyBase.Columns("QuoteStatus")
            Me.columnNetValueDiscount = MyBase.Columns("NetValueDiscount")
            Me.columnMemoFileUrl = MyBase.Columns("MemoFileUrl")
            Me.columnMemoFileName = MyBase.Columns("MemoFileName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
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
            Me.columnCarriage = New Global.System.Data.DataColumn("Carriage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarriage)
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
            Me.columnJobID = New Global.System.Data.DataColumn("JobID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobID)
            Me.columnImportDate = New Global.System.Data.DataColumn("ImportDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportDate)
            Me.columnSaveToSageDate = New Global.System.Data.DataColumn("SaveToSageDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaveToSageDate)
            Me.columnSavedToSage = New Global.System.Data.DataColumn("SavedToSage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSavedToSage)
            Me.columnLastError = New Global.System.Data.DataColumn("LastError", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastError)
            Me.columnSaveToSageInvalid = New Global.System.Data.DataColumn("SaveToSageInvalid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaveToSageInvalid)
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
            Me.columnOrderDate = New Global.System.Data.DataColumn("OrderDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderDate)
            Me.columnTelephone = New Global.System.Data.DataColumn("Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelephone)
            Me.columnCarriageTaxCode = New Global.System.Data.DataColumn("CarriageTaxCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarriageTaxCode)
            Me.columnTaxable = New Global.System.Data.DataColumn("Taxable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxable)
            Me.columnOrderTakenBy = New Global.System.Data.DataColumn("OrderTakenBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderTakenBy)
            Me.columnBankAccount = New Global.System.Data.DataColumn("BankAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccount)
            Me.columnGlobalNominalCode = New Global.System.Data.DataColumn("GlobalNominalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobalNominalCode)
            Me.columnCarriageNominalCode = New Global.System.Data.DataColumn("CarriageNominalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarriageNominalCode)
            Me.columnInvoiceSOPType = New Global.System.Data.DataColumn("InvoiceSOPType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceSOPType)
            Me.columnPaymentType = New Global.System.Data.DataColumn("PaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentType)
            Me.columnDespatchDate = New Global.System.Data.DataColumn("DespatchDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDespatchDate)
            Me.columnDelCompanyName = New Global.System.Data.DataColumn("DelCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelCompanyName)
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
            Me.columnCourier = New Global.System.Data.DataColumn("Courier", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourier)
            Me.columnConsignmentNo = New Global.System.Data.DataColumn("ConsignmentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignmentNo)
            Me.columnCarriageDeptNumber = New Global.System.Data.DataColumn("CarriageDeptNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarriageDeptNumber)
            Me.columnCarriageTaxAmount = New Global.System.Data.DataColumn("CarriageTaxAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarriageTaxAmount)
            Me.columnGlobalDeptNumber = New Global.System.Data.DataColumn("GlobalDeptNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobalDeptNumber)
            Me.columnProjectRef = New Global.System.Data.DataColumn("ProjectRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectRef)
            Me.columnOrderDiscountAmount = New Global.System.Data.DataColumn("OrderDiscountAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderDiscountAmount)
            Me.columnOrderDiscount = New Global.System.Data.DataColumn("OrderDiscount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderDiscount)
            Me.columnTransactionDetails = New Global.System.Data.DataColumn("TransactionDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionDetails)
            Me.columnTransactionInvoiceRef = New Global.System.Data.DataColumn("TransactionInvoiceRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionInvoiceRef)
            Me.columnPaymentAmount = New Global.System.Data.DataColumn("PaymentAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentAmount)
            Me.columnQuoteExpires = New Global.System.Data.DataColumn("QuoteExpires", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuoteExpires)
            Me.columnQuoteStatus = New Global.System.Data.DataColumn("QuoteStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuoteStatus)
            Me.columnNetValueDiscount = New Global.System.Data.DataColumn("NetValueDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetValueDiscount)
            Me.columnMemoFileUrl = New Global.System.Data.DataColumn("MemoFileUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemoFileUrl)
            Me.columnMemoFileName = New Global.System.Data.DataColumn("MemoFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemoFileName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint3", New Global.System.Data.DataColumn() {Me.columnOrderID, Me.columnJobID}, false))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrderID.MaxLength = 50
            Me.columnCustomerID.MaxLength = 50
            Me.columnDelContactName.MaxLength = 255
            Me.columnDelAddress1.MaxLength = 255
            Me.columnDelAddress2.MaxLength = 255
            Me.columnDelTown.MaxLength = 255
            Me.columnDelCounty.MaxLength = 255
            Me.columnDelPostCode.MaxLength = 255
            Me.columnDelCountry.MaxLength = 255
            Me.columnCarriage.MaxLength = 255
            Me.columnCcNumber.MaxLength = 255
            Me.columnCcCardType.MaxLength = 255
            Me.columnCcIssueNo.MaxLength = 255
            Me.columnCcNameOnCard.MaxLength = 255
            Me.columnCcAuthCode.MaxLength = 255
            Me.columnCcValidFrom.MaxLength = 255
            Me.columnCcValidTo.MaxLength = 255
            Me.columnSavedToSage.DefaultValue = false
            Me.columnLastError.MaxLength = 536870910
            Me.columnSaveToSageInvalid.DefaultValue = false
            Me.columnContactName.MaxLength = 255
            Me.columnAddress1.MaxLength = 255
            Me.columnAddress2.MaxLength = 255
            Me.columnTown.MaxLength = 255
            Me.columnCounty.MaxLength = 255
            Me.columnPostCode.MaxLength = 255
            Me.columnTelephone.MaxLength = 50
            Me.columnCarriageTaxCode.DefaultValue = CType(1,Integer)
            Me.columnTaxable.DefaultValue = "true"
            Me.columnTaxable.MaxLength = 50
            Me.columnOrderTakenBy.MaxLength = 255
            Me.columnBankAccount.MaxLength = 255
            Me.columnGlobalNominalCode.MaxLength = 255
            Me.columnCarriageNominalCode.MaxLength = 255
            Me.columnInvoiceSOPType.MaxLength = 255
            Me.columnPaymentType.DefaultValue = ""
            Me.columnPaymentType.MaxLength = 255
            Me.columnDespatchDate.MaxLength = 255
            Me.columnDelCompanyName.MaxLength = 255
            Me.columnCompanyName.MaxLength = 255
            Me.columnInsertAs.MaxLength = 50
            Me.columnPaymentRef.MaxLength = 255
            Me.columnGlobalDetails.MaxLength = 255
            Me.columnOrderDiscountAmount.DefaultValue = CType(0.0,Double)
            Me.columnOrderDiscount.DefaultValue = CType(0.0,Double)
            Me.columnQuoteStatus.DefaultValue = CType(1,Integer)
            Me.columnNetValueDiscount.DefaultValue = CType(0,Decimal)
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
            If (Not (Me.OrdersRowChangedEvent) Is Nothing) Then
                RaiseEvent OrdersRowChanged(Me, New OrdersRowChangeEvent(CType(e.Row,OrdersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OrdersRowChangingEvent) Is Nothing) Then
                RaiseEvent OrdersRowChanging(Me, New OrdersRowChangeEvent(CType(e.Row,OrdersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OrdersRowDeletedEvent) Is Nothing) Then
                RaiseEvent OrdersRowDeleted(Me, New OrdersRowChangeEvent(CType(e.Row,OrdersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OrdersRowDeletingEvent) Is Nothing) Then
                RaiseEvent OrdersRowDeleting(Me, New OrdersRowChangeEvent(CType(e.Row,OrdersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveOrdersRow(ByVal row As OrdersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataDataSet = New DataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OrdersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Orders"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelContactName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelTownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelCountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelCountry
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
        Public ReadOnly Property CcNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CcCardTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcCardType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CcIssueNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcIssueNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CcNameOnCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcNameOnCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CcAuthCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcAuthCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CcValidFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcValidFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CcValidToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcValidTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JobIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaveToSageDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaveToSageDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SavedToSageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSavedToSage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastError
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaveToSageInvalidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaveToSageInvalid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelephone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CarriageTaxCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarriageTaxCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderTakenByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderTakenBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GlobalNominalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobalNominalCode
            End Get
        End Property
    End Class
    
End Class
