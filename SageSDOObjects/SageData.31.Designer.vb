Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PopItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of PopItemRow)
        
        Private columnADD_DISC_RATE As Global.System.Data.DataColumn
        
        Private columnBASE_FULL_NET As Global.System.Data.DataColumn
        
        Private columnBASE_NET As Global.System.Data.DataColumn
        
        Private columnBASE_TAX As Global.System.Data.DataColumn
        
        Private columnCOMMENT_1 As Global.System.Data.DataColumn
        
        Private columnCOMMENT_2 As Global.System.Data.DataColumn
        
        Private columnCOST_CODE_ID As Global.System.Data.DataColumn
        
        Private columnDELIVERY_DATE As Global.System.Data.DataColumn
        
        Private columnDEPT_NUMBER As Global.System.Data.DataColumn
        
        Private columnDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnDISCOUNT_AMOUNT As Global.System.Data.DataColumn
        
        Private columnDISCOUNT_RATE As Global.System.Data.DataColumn
        
        Private columnDUE_DATE As Global.System.Data.DataColumn
        
        Private columnEXT_ORDER_LINE_REF As Global.System.Data.DataColumn
        
        Private columnEXT_ORDER_REF As Global.System.Data.DataColumn
        
        Private columnFULL_NET_AMOUNT As Global.System.Data.DataColumn
        
        Private columnFUND_NUMBER As Global.System.Data.DataColumn
        
        Private columnINVOICE_NUMBER As Global.System.Data.DataColumn
        
        Private columnITEM_NUMBER As Global.System.Data.DataColumn
        
        Private columnITEMID As Global.System.Data.DataColumn
        
        Private columnJOB_REFERENCE As Global.System.Data.DataColumn
        
        Private columnNET_AMOUNT As Global.System.Data.DataColumn
        
        Private columnNEXT_ITEM As Global.System.Data.DataColumn
        
        Private columnNOMINAL_CODE As Global.System.Data.DataColumn
        
        Private columnOFFSET As Global.System.Data.DataColumn
        
        Private columnPREV_ITEM As Global.System.Data.DataColumn
        
        Private columnPROJECT_ID As Global.System.Data.DataColumn
        
        Private columnQTY_ALLOCATED As Global.System.Data.DataColumn
        
        Private columnQTY_DELIVERED As Global.System.Data.DataColumn
        
        Private columnQTY_DESPATCH As Global.System.Data.DataColumn
        
        Private columnQTY_INTRASTAT_CONFIRMED As Global.System.Data.DataColumn
        
        Private columnQTY_INVOICED As Global.System.Data.DataColumn
        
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
            Me.TableName = "PopItem"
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
        Public ReadOnly Property DUE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUE_DATE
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
        Public ReadOnly Property QTY_INVOICEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_INVOICED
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PopItemRow
            Get
                Return CType(Me.Rows(index),PopItemRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PopItemRowChanging As PopItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PopItemRowChanged As PopItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PopItemRowDeleting As PopItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PopItemRowDeleted As PopItemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPopItemRow(ByVal row As PopItemRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPopItemRow( _
                    ByVal ADD_DISC_RATE As Double,  _
                    ByVal BASE_FULL_NET As Double,  _
                    ByVal BASE_NET As Double,  _
                    ByVal BASE_TAX As Double,  _
                    ByVal COMMENT_1 As String,  _
                    ByVal COMMENT_2 As String,  _
                    ByVal COST_CODE_ID As Integer,  _
                    ByVal DELIVERY_DATE As Date,  _
                    ByVal DEPT_NUMBER As Short,  _
                    ByVal DESCRIPTION As String,  _
                    ByVal DISCOUNT_AMOUNT As Double,  _
                    ByVal DISCOUNT_RATE As Double,  _
                    ByVal DUE_DATE As Date,  _
                    ByVal EXT_ORDER_LINE_REF As Integer,  _
                    ByVal EXT_ORDER_REF As String,  _
                    ByVal FULL_NET_AMOUNT As Double,  _
                    ByVal FUND_NUMBER As Integer,  _
                    ByVal parentPopRecordRowByFK_PopRecord_PopItem As PopRecordRow,  _
                    ByVal ITEM_NUMBER As Short,  _
                    ByVal ITEMID As Integer,  _
                    ByVal JOB_REFERENCE As String,  _
                    ByVal NET_AMOUNT As Double,  _
                    ByVal NEXT_ITEM As Integer,  _
                    ByVal NOMINAL_CODE As String,  _
                    ByVal OFFSET As Integer,  _
                    ByVal PREV_ITEM As Integer,  _
                    ByVal PROJECT_ID As Integer,  _
                    ByVal QTY_ALLOCATED As Double,  _
                    ByVal QTY_DELIVERED As Double,  _
                    ByVal QTY_DESPATCH As Double,  _
                    ByVal QTY_INTRASTAT_CONFIRMED As Double,  _
                    ByVal QTY_INVOICED As Double,  _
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
                    ByVal UNIT_PRICE As Double) As PopItemRow
            Dim rowPopItemRow As PopItemRow = CType(Me.NewRow,PopItemRow)
            Dim columnValuesArray() As Object = New Object() {ADD_DISC_RATE, BASE_FULL_NET, BASE_NET, BASE_TAX, COMMENT_1, COMMENT_2, COST_CODE_ID, DELIVERY_DATE, DEPT_NUMBER, DESCRIPTION, DISCOUNT_AMOUNT, DISCOUNT_RATE, DUE_DATE, EXT_ORDER_LINE_REF, EXT_ORDER_REF, FULL_NET_AMOUNT, FUND_NUMBER, Nothing, ITEM_NUMBER, ITEMID, JOB_REFERENCE, NET_AMOUNT, NEXT_ITEM, NOMINAL_CODE, OFFSET, PREV_ITEM, PROJECT_ID, QTY_ALLOCATED, QTY_DELIVERED, QTY_DESPATCH, QTY_INTRASTAT_CONFIRMED, QTY_INVOICED, QTY_ORDER, SERVICE_FILE, SERVICE_FILE_SIZE, SERVICE_FLAG, SERVICE_ITEM_LINES, STOCK_CODE, TAX_AMOUNT, TAX_CODE, TAX_FLAG, TAX_RATE, TEXT, UNIT_OF_SALE, UNIT_PRICE}
            If (Not (parentPopRecordRowByFK_PopRecord_PopItem) Is Nothing) Then
                columnValuesArray(17) = parentPopRecordRowByFK_PopRecord_PopItem(51)
            End If
            rowPopItemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPopItemRow)
            Return rowPopItemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PopItemDataTable = CType(MyBase.Clone,PopItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PopItemDataTable()
        End Function
        
    End Class
    
End Class
