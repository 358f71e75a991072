Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class InvoiceItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of InvoiceItemRow)
        
        Private columnADD_DISC_RATE As Global.System.Data.DataColumn
        
        Private columnBASE_FULL_NET As Global.System.Data.DataColumn
        
        Private columnBASE_NET As Global.System.Data.DataColumn
        
        Private columnBASE_NETVALUE_DISCOUNT As Global.System.Data.DataColumn
        
        Private columnBASE_TAX As Global.System.Data.DataColumn
        
        Private columnCOMMENT_1 As Global.System.Data.DataColumn
        
        Private columnCOMMENT_2 As Global.System.Data.DataColumn
        
        Private columnCOST_CODE_ID As Global.System.Data.DataColumn
        
        Private columnDELIVERY_DATE As Global.System.Data.DataColumn
        
        Private columnDEPT_NUMBER As Global.System.Data.DataColumn
        
        Private columnDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnDISCOUNT_AMOUNT As Global.System.Data.DataColumn
        
        Private columnDISCOUNT_RATE As Global.System.Data.DataColumn
        
        Private columnEXT_ORDER_LINE_REF As Global.System.Data.DataColumn
        
        Private columnEXT_ORDER_REF As Global.System.Data.DataColumn
        
        Private columnFULL_NET_AMOUNT As Global.System.Data.DataColumn
        
        Private columnFUND_NUMBER As Global.System.Data.DataColumn
        
        Private columnINVOICE_NUMBER As Global.System.Data.DataColumn
        
        Private columnITEM_NUMBER As Global.System.Data.DataColumn
        
        Private columnITEMID As Global.System.Data.DataColumn
        
        Private columnJOB_REFERENCE As Global.System.Data.DataColumn
        
        Private columnNET_AMOUNT As Global.System.Data.DataColumn
        
        Private columnNETVALUE_DISCOUNT As Global.System.Data.DataColumn
        
        Private columnNEXT_ITEM As Global.System.Data.DataColumn
        
        Private columnNOMINAL_CODE As Global.System.Data.DataColumn
        
        Private columnOFFSET As Global.System.Data.DataColumn
        
        Private columnPREV_ITEM As Global.System.Data.DataColumn
        
        Private columnPROJECT_ID As Global.System.Data.DataColumn
        
        Private columnQTY_ALLOCATED As Global.System.Data.DataColumn
        
        Private columnQTY_DELIVERED As Global.System.Data.DataColumn
        
        Private columnQTY_DESPATCH As Global.System.Data.DataColumn
        
        Private columnQTY_INTRASTAT_CONFIRMED As Global.System.Data.DataColumn
        
        Private columnQTY_ORDER As Global.System.Data.DataColumn
        
        Private columnSERVICE_FILE As Global.System.Data.DataColumn
        
        Private columnSERVICE_FILE_SIZE As Global.System.Data.DataColumn
        
        Private columnSERVICE_FLAG As Global.System.Data.DataColumn
        
        Private columnSERVICE_ITEM_LINES As Global.System.Data.DataColumn
        
        Private columnSTOCK_CODE As Global.System.Data.DataColumn
        
        Private columnTAX_AMOUNT As Global.System.Data.DataColumn
        
        Private columnTAX_CODE As Global.System.Data.DataColumn
        
        Private columnTAX_FLAG As Global.System.Data.DataColumn
        
        Private columnTAX_RATE As Global.System.Data.DataColumn
        
        Private columnTEXT As Global.System.Data.DataColumn
        
        Private columnUNIT_OF_SALE As Global.System.Data.DataColumn
        
        Private columnUNIT_PRICE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InvoiceItem"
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
        Public ReadOnly Property ADD_DISC_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADD_DISC_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BASE_FULL_NETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_FULL_NET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BASE_NETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_NET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BASE_NETVALUE_DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_NETVALUE_DISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BASE_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_TAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMMENT_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENT_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMMENT_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENT_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_CODE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_CODE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DELIVERY_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVERY_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEPT_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISCOUNT_AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT_AMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISCOUNT_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EXT_ORDER_LINE_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXT_ORDER_LINE_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EXT_ORDER_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXT_ORDER_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FULL_NET_AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFULL_NET_AMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FUND_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFUND_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITEM_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITEMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JOB_REFERENCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_REFERENCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NET_AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNET_AMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NETVALUE_DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNETVALUE_DISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NEXT_ITEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEXT_ITEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NOMINAL_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMINAL_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OFFSETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFSET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PREV_ITEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREV_ITEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PROJECT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_ALLOCATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_ALLOCATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_DELIVEREDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_DELIVERED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_DESPATCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_DESPATCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_INTRASTAT_CONFIRMEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_INTRASTAT_CONFIRMED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_ORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_ORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SERVICE_FILEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERVICE_FILE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SERVICE_FILE_SIZEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERVICE_FILE_SIZE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SERVICE_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERVICE_FLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SERVICE_ITEM_LINESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERVICE_ITEM_LINES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property STOCK_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTOCK_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TAX_AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_AMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TAX_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TAX_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_FLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TAX_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNIT_OF_SALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_OF_SALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNIT_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_PRICE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As InvoiceItemRow
            Get
                Return CType(Me.Rows(index),InvoiceItemRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InvoiceItemRowChanging As InvoiceItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InvoiceItemRowChanged As InvoiceItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InvoiceItemRowDeleting As InvoiceItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InvoiceItemRowDeleted As InvoiceItemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddInvoiceItemRow(ByVal row As InvoiceItemRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddInvoiceItemRow( _
                    ByVal ADD_DISC_RATE As Double,  _
                    ByVal BASE_FULL_NET As Double,  _
                    ByVal BASE_NET As Double,  _
                    ByVal BASE_NETVALUE_DISCOUNT As Double,  _
                    ByVal BASE_TAX As Double,  _
                    ByVal COMMENT_1 As String,  _
                    ByVal COMMENT_2 As String,  _
                    ByVal COST_CODE_ID As Integer,  _
                    ByVal DELIVERY_DATE As Date,  _
                    ByVal DEPT_NUMBER As Short,  _
                    ByVal DESCRIPTION As String,  _
                    ByVal DISCOUNT_AMOUNT As Double,  _
                    ByVal DISCOUNT_RATE As Double,  _
                    ByVal EXT_ORDER_LINE_REF As Integer,  _
                    ByVal EXT_ORDER_REF As Integer,  _
                    ByVal FULL_NET_AMOUNT As Double,  _
                    ByVal FUND_NUMBER As Integer,  _
                    ByVal parentInvoiceRecordRowByFK_InvoiceRecord_InvoiceItem As InvoiceRecordRow,  _
                    ByVal ITEM_NUMBER As Short,  _
                    ByVal ITEMID As Integer,  _
                    ByVal JOB_REFERENCE As String,  _
                    ByVal NET_AMOUNT As Double,  _
                    ByVal NETVALUE_DISCOUNT As Double,  _
                    ByVal NEXT_ITEM As Integer,  _
                    ByVal NOMINAL_CODE As String,  _
                    ByVal OFFSET As Integer,  _
                    ByVal PREV_ITEM As Integer,  _
                    ByVal PROJECT_ID As Integer,  _
                    ByVal QTY_ALLOCATED As Double,  _
                    ByVal QTY_DELIVERED As Double,  _
                    ByVal QTY_DESPATCH As Double,  _
                    ByVal QTY_INTRASTAT_CONFIRMED As Double,  _
                    ByVal QTY_ORDER As Double,  _
                    ByVal SERVICE_FILE As String,  _
                    ByVal SERVICE_FILE_SIZE As Integer,  _
                    ByVal SERVICE_FLAG As Byte,  _
                    ByVal SERVICE_ITEM_LINES As Integer,  _
                    ByVal STOCK_CODE As String,  _
                    ByVal TAX_AMOUNT As Double,  _
                    ByVal TAX_CODE As Short,  _
                    ByVal TAX_FLAG As Byte,  _
                    ByVal TAX_RATE As Double,  _
                    ByVal TEXT As String,  _
                    ByVal UNIT_OF_SALE As String,  _
                    ByVal UNIT_PRICE As Double) As InvoiceItemRow
            Dim rowInvoiceItemRow As InvoiceItemRow = CType(Me.NewRow,InvoiceItemRow)
            Dim columnValuesArray() As Object = New Object() {ADD_DISC_RATE, BASE_FULL_NET, BASE_NET, BASE_NETVALUE_DISCOUNT, BASE_TAX, COMMENT_1, COMMENT_2, COST_CODE_ID, DELIVERY_DATE, DEPT_NUMBER, DESCRIPTION, DISCOUNT_AMOUNT, DISCOUNT_RATE, EXT_ORDER_LINE_REF, EXT_ORDER_REF, FULL_NET_AMOUNT, FUND_NUMBER, Nothing, ITEM_NUMBER, ITEMID, JOB_REFERENCE, NET_AMOUNT, NETVALUE_DISCOUNT, NEXT_ITEM, NOMINAL_CODE, OFFSET, PREV_ITEM, PROJECT_ID, QTY_ALLOCATED, QTY_DELIVERED, QTY_DESPATCH, QTY_INTRASTAT_CONFIRMED, QTY_ORDER, SERVICE_FILE, SERVICE_FILE_SIZE, SERVICE_FLAG, SERVICE_ITEM_LINES, STOCK_CODE, TAX_AMOUNT, TAX_CODE, TAX_FLAG, TAX_RATE, TEXT, UNIT_OF_SALE, UNIT_PRICE}
            If (Not (parentInvoiceRecordRowByFK_InvoiceRecord_InvoiceItem) Is Nothing) Then
                columnValuesArray(17) = parentInvoiceRecordRowByFK_InvoiceRecord_InvoiceItem(51)
            End If
            rowInvoiceItemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInvoiceItemRow)
            Return rowInvoiceItemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvoiceItemDataTable = CType(MyBase.Clone,InvoiceItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvoiceItemDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnADD_DISC_RATE = MyBase.Columns("ADD_DISC_RATE")
            Me.columnBASE_FULL_NET = MyBase.Columns("BASE_FULL_NET")
            Me.columnBASE_NET = MyBase.Columns("BASE_NET")
            Me.columnBASE_NETVALUE_DISCOUNT = MyBase.Columns("BASE_NETVALUE_DISCOUNT")
            Me.columnBASE_TAX = MyBase.Columns("BASE_TAX")
            Me.columnCOMMENT_1 = MyBase.Columns("COMMENT_1")
            Me.columnCOMMENT_2 = MyBase.Columns("COMMENT_2")
            Me.columnCOST_CODE_ID = MyBase.Columns("COST_CODE_ID")
            Me.columnDELIVERY_DATE = MyBase.Columns("DELIVERY_DATE")
            Me.columnDEPT_NUMBER = MyBase.Columns("DEPT_NUMBER")
            Me.columnDESCRIPTION = MyBase.Columns("DESCRIPTION")
            Me.columnDISCOUNT_AMOUNT = MyBase.Columns("DISCOUNT_AMOUNT")
            Me.columnDISCOUNT_RATE = MyBase.Columns("DISCOUNT_RATE")
            Me.columnEXT_ORDER_LINE_REF = MyBase.Columns("EXT_ORDER_LINE_REF")
            Me.columnEXT_ORDER_REF = MyBase.Columns("EXT_ORDER_REF")
            Me.columnFULL_NET_AMOUNT = MyBase.Columns("FULL_NET_AMOUNT")
            Me.columnFUND_NUMBER = MyBase.Columns("FUND_NUMBER")
            Me.columnINVOICE_NUMBER = MyBase.Columns("INVOICE_NUMBER")
            Me.columnITEM_NUMBER = MyBase.Columns("ITEM_NUMBER")
            Me.columnITEMID = MyBase.Columns("ITEMID")
            Me.columnJOB_REFERENCE = MyBase.Columns("JOB_REFERENCE")
            Me.columnNET_AMOUNT = MyBase.Columns("NET_AMOUNT")
            Me.columnNETVALUE_DISCOUNT = MyBase.Columns("NETVALUE_DISCOUNT")
            Me.columnNEXT_ITEM = MyBase.Columns("NEXT_ITEM")
            Me.columnNOMINAL_CODE = MyBase.Columns("NOMINAL_CODE")
            Me.columnOFFSET = MyBase.Columns("OFFSET")
            Me.columnPREV_ITEM = MyBase.Columns("PREV_ITEM")
            Me.columnPROJECT_ID = MyBase.Columns("PROJECT_ID")
            Me.columnQTY_ALLOCATED = MyBase.Columns("QTY_ALLOCATED")
            Me.columnQTY_DELIVERED = MyBase.Columns("QTY_DELIVERED")
            Me.columnQTY_DESPATCH = MyBase.Columns("QTY_DESPATCH")
            Me.columnQTY_INTRASTAT_CONFIRMED = MyBase.Columns("QTY_INTRASTAT_CONFIRMED")
            Me.columnQTY_ORDER = MyBase.Columns("QTY_ORDER")
            Me.columnSERVICE_FILE = MyBase.Columns("SERVICE_FILE")
            Me.columnSERVICE_FILE_SIZE = MyBase.Columns("SERVICE_FILE_SIZE")
            Me.columnSERVICE_FLAG = MyBase.Columns("SERVICE_FLAG")
            Me.columnSERVICE_ITEM_LINES = MyBase.Columns("SERVICE_ITEM_LINES")
            Me.columnSTOCK_CODE = MyBase.Columns("STOCK_CODE")
            Me.columnTAX_AMOUNT = MyBase.Columns("TAX_AMOUNT")
            Me.columnTAX_CODE = MyBase.Columns("TAX_CODE")
            Me.columnTAX_FLAG = MyBase.Columns("TAX_FLAG")
            Me.columnTAX_RATE = MyBase.Columns("TAX_RATE")
            Me.columnTEXT = MyBase.Columns("TEXT")
            Me.columnUNIT_OF_SALE = MyBase.Columns("UNIT_OF_SALE")
            Me.columnUNIT_PRICE = MyBase.Columns("UNIT_PRICE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnADD_DISC_RATE = New Global.System.Data.DataColumn("ADD_DISC_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADD_DISC_RATE)
            Me.columnBASE_FULL_NET = New Global.System.Data.DataColumn("BASE_FULL_NET", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_FULL_NET)
            Me.columnBASE_NET = New Global.System.Data.DataColumn("BASE_NET", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_NET)
            Me.columnBASE_NETVALUE_DISCOUNT = New Global.System.Data.DataColumn("BASE_NETVALUE_DISCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_NETVALUE_DISCOUNT)
            Me.columnBASE_TAX = New Global.System.Data.DataColumn("BASE_TAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_TAX)
            Me.columnCOMMENT_1 = New Global.System.Data.DataColumn("COMMENT_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENT_1)
            Me.columnCOMMENT_2 = New Global.System.Data.DataColumn("COMMENT_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENT_2)
            Me.columnCOST_CODE_ID = New Global.System.Data.DataColumn("COST_CODE_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_CODE_ID)
            Me.columnDELIVERY_DATE = New Global.System.Data.DataColumn("DELIVERY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVERY_DATE)
            Me.columnDEPT_NUMBER = New Global.System.Data.DataColumn("DEPT_NUMBER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT_NUMBER)
            Me.columnDESCRIPTION = New Global.System.Data.DataColumn("DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPTION)
            Me.columnDISCOUNT_AMOUNT = New Global.System.Data.DataColumn("DISCOUNT_AMOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT_AMOUNT)
            Me.columnDISCOUNT_RATE = New Global.System.Data.DataColumn("DISCOUNT_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT_RATE)
            Me.columnEXT_ORDER_LINE_REF = New Global.System.Data.DataColumn("EXT_ORDER_LINE_REF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXT_ORDER_LINE_REF)
            Me.columnEXT_ORDER_REF = New Global.System.Data.DataColumn("EXT_ORDER_REF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXT_ORDER_REF)
            Me.columnFULL_NET_AMOUNT = New Global.System.Data.DataColumn("FULL_NET_AMOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFULL_NET_AMOUNT)
            Me.columnFUND_NUMBER = New Global.System.Data.DataColumn("FUND_NUMBER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFUND_NUMBER)
            Me.columnINVOICE_NUMBER = New Global.System.Data.DataColumn("INVOICE_NUMBER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_NUMBER)
            Me.columnITEM_NUMBER = New Global.System.Data.DataColumn("ITEM_NUMBER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NUMBER)
            Me.columnITEMID = New Global.System.Data.DataColumn("ITEMID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEMID)
            Me.columnJOB_REFERENCE = New Global.System.Data.DataColumn("JOB_REFERENCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_REFERENCE)
            Me.columnNET_AMOUNT = New Global.System.Data.DataColumn("NET_AMOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNET_AMOUNT)
            Me.columnNETVALUE_DISCOUNT = New Global.System.Data.DataColumn("NETVALUE_DISCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETVALUE_DISCOUNT)
            Me.columnNEXT_ITEM = New Global.System.Data.DataColumn("NEXT_ITEM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEXT_ITEM)
            Me.columnNOMINAL_CODE = New Global.System.Data.DataColumn("NOMINAL_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMINAL_CODE)
            Me.columnOFFSET = New Global.System.Data.DataColumn("OFFSET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFSET)
            Me.columnPREV_ITEM = New Global.System.Data.DataColumn("PREV_ITEM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREV_ITEM)
            Me.columnPROJECT_ID = New Global.System.Data.DataColumn("PROJECT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJECT_ID)
            Me.columnQTY_ALLOCATED = New Global.System.Data.DataColumn("QTY_ALLOCATED", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_ALLOCATED)
            Me.columnQTY_DELIVERED = New Global.System.Data.DataColumn("QTY_DELIVERED", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_DELIVERED)
            Me.columnQTY_DESPATCH = New Global.System.Data.DataColumn("QTY_DESPATCH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_DESPATCH)
            Me.columnQTY_INTRASTAT_CONFIRMED = New Global.System.Data.DataColumn("QTY_INTRASTAT_CONFIRMED", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_INTRASTAT_CONFIRMED)
            Me.columnQTY_ORDER = New Global.System.Data.DataColumn("QTY_ORDER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_ORDER)
            Me.columnSERVICE_FILE = New Global.System.Data.DataColumn("SERVICE_FILE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERVICE_FILE)
            Me.columnSERVICE_FILE_SIZE = New Global.System.Data.DataColumn("SERVICE_FILE_SIZE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERVICE_FILE_SIZE)
            Me.columnSERVICE_FLAG = New Global.System.Data.DataColumn("SERVICE_FLAG", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERVICE_FLAG)
            Me.columnSERVICE_ITEM_LINES = New Global.System.Data.DataColumn("SERVICE_ITEM_LINES", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERVICE_ITEM_LINES)
            Me.columnSTOCK_CODE = New Global.System.Data.DataColumn("STOCK_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTOCK_CODE)
            Me.columnTAX_AMOUNT = New Global.System.Data.DataColumn("TAX_AMOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_AMOUNT)
            Me.columnTAX_CODE = New Global.System.Data.DataColumn("TAX_CODE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE)
            Me.columnTAX_FLAG = New Global.System.Data.DataColumn("TAX_FLAG", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_FLAG)
            Me.columnTAX_RATE = New Global.System.Data.DataColumn("TAX_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_RATE)
            Me.columnTEXT = New Global.System.Data.DataColumn("TEXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT)
            Me.columnUNIT_OF_SALE = New Global.System.Data.DataColumn("UNIT_OF_SALE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_OF_SALE)
            Me.columnUNIT_PRICE = New Global.System.Data.DataColumn("UNIT_PRICE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_PRICE)
            Me.columnADD_DISC_RATE.Caption = "Additional Discount Percentage Rate"
            Me.columnBASE_FULL_NET.Caption = "Full Net Value in Base Currency"
            Me.columnBASE_NET.Caption = "Net Value in Base Currency"
            Me.columnBASE_NETVALUE_DISCOUNT.Caption = "Net Value Discount Amount in Base Currency"
            Me.columnBASE_TAX.Caption = "Tax Value in Base Currency"
            Me.columnCOMMENT_1.Caption = "Comment 1"
            Me.columnCOMMENT_1.MaxLength = 60
            Me.columnCOMMENT_2.Caption = "Comment 2"
            Me.columnCOMMENT_2.MaxLength = 60
            Me.columnCOST_CODE_ID.Caption = "Project Cost Code ID"
            Me.columnDELIVERY_DATE.Caption = "Delivery Date"
            Me.columnDEPT_NUMBER.Caption = "Department Number"
            Me.columnDESCRIPTION.Caption = "Description"
            Me.columnDESCRIPTION.MaxLength = 60
            Me.columnDISCOUNT_AMOUNT.Caption = "Discount Amount"
            Me.columnDISCOUNT_RATE.Caption = "Discount Percentage Rate"
            Me.columnEXT_ORDER_LINE_REF.Caption = "External Line Reference for SOP to INV Link"
            Me.columnEXT_ORDER_REF.Caption = "External Reference for SOP to INV Link"
            Me.columnFULL_NET_AMOUNT.Caption = "Full Net Amount (Before Discount)"
            Me.columnFUND_NUMBER.Caption = "Fund Number"
            Me.columnINVOICE_NUMBER.Caption = "Invoice Number"
            Me.columnITEM_NUMBER.Caption = "Item Number"
            Me.columnITEMID.Caption = "Unique Identifier, Unaffected By File Maintenance Routines"
            Me.columnJOB_REFERENCE.Caption = "Job Reference"
            Me.columnJOB_REFERENCE.MaxLength = 20
            Me.columnNET_AMOUNT.Caption = "Net Amount (After Discount)"
            Me.columnNETVALUE_DISCOUNT.Caption = "Net Discount Value"
            Me.columnNEXT_ITEM.Caption = "Record Number of Next Item"
            Me.columnNOMINAL_CODE.Caption = "Nominal Code"
            Me.columnNOMINAL_CODE.MaxLength = 8
            Me.columnOFFSET.Caption = "Offset of Service Text"
            Me.columnPREV_ITEM.Caption = "Record Number of Previous Item"
            Me.columnPROJECT_ID.Caption = "Project ID"
            Me.columnQTY_ALLOCATED.Caption = "Quantity Allocated for this Order"
            Me.columnQTY_DELIVERED.Caption = "Quantity Previously Delivered for this Order"
            Me.columnQTY_DESPATCH.Caption = "Quantity left to Despatch"
            Me.columnQTY_INTRASTAT_CONFIRMED.Caption = "Quantity Intrastat Confirmed"
            Me.columnQTY_ORDER.Caption = "Quantity Ordered"
            Me.columnSERVICE_FILE.Caption = "Redundant - Do Not Use"
            Me.columnSERVICE_FILE.MaxLength = 60
            Me.columnSERVICE_FILE_SIZE.Caption = "Redundant - Do Not Use"
            Me.columnSERVICE_FLAG.Caption = "Service Item Flag"
            Me.columnSERVICE_ITEM_LINES.Caption = "Redundant - Do Not Use"
            Me.columnSTOCK_CODE.Caption = "Stock Code"
            Me.columnSTOCK_CODE.MaxLength = 30
            Me.columnTAX_AMOUNT.Caption = "Tax Amount"
            Me.columnTAX_CODE.Caption = "Tax Code"
            Me.columnTAX_FLAG.Caption = ""
            Me.columnTAX_RATE.Caption = "Tax Rate"
            Me.columnTEXT.Caption = "Service Invoice/Credit Text"
            Me.columnTEXT.MaxLength = 60
            Me.columnUNIT_OF_SALE.Caption = "Unit of Sale"
            Me.columnUNIT_OF_SALE.MaxLength = 8
            Me.columnUNIT_PRICE.Caption = "Unit Price"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewInvoiceItemRow() As InvoiceItemRow
            Return CType(Me.NewRow,InvoiceItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvoiceItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvoiceItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InvoiceItemRowChangedEvent) Is Nothing) Then
                RaiseEvent InvoiceItemRowChanged(Me, New InvoiceItemRowChangeEvent(CType(e.Row,InvoiceItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InvoiceItemRowChangingEvent) Is Nothing) Then
                RaiseEvent InvoiceItemRowChanging(Me, New InvoiceItemRowChangeEvent(CType(e.Row,InvoiceItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InvoiceItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent InvoiceItemRowDeleted(Me, New InvoiceItemRowChangeEvent(CType(e.Row,InvoiceItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InvoiceItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent InvoiceItemRowDeleting(Me, New InvoiceItemRowChangeEvent(CType(e.Row,InvoiceItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveInvoiceItemRow(ByVal row As InvoiceItemRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SageData = New SageData()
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
            attribute2.FixedValue = "InvoiceItemDataTable"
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
    End Class
    
End Class
