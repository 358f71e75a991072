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
        
    End Class
    
End Class
