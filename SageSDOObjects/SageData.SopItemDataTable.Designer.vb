Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SopItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of SopItemRow)
        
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
        
        Private columnDUE_DATE As Global.System.Data.DataColumn
        
        Private columnEXT_ORDER_LINE_REF As Global.System.Data.DataColumn
        
        Private columnEXT_ORDER_REF As Global.System.Data.DataColumn
        
        Private columnFULL_NET_AMOUNT As Global.System.Data.DataColumn
        
        Private columnFUND_NUMBER As Global.System.Data.DataColumn
        
        Private columnINVOICE_NUMBER As Global.System.Data.DataColumn
        
        Private columnITEMID As Global.System.Data.DataColumn
        
        Private columnJOB_REFERENCE As Global.System.Data.DataColumn
        
        Private columnNET_AMOUNT As Global.System.Data.DataColumn
        
        Private columnNETVALUE_DISCOUNT As Global.System.Data.DataColumn
        
        Private columnNETVALUE_DISCOUNT_ALLOCATED As Global.System.Data.DataColumn
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SopItemRowChanging As SopItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SopItemRowChanged As SopItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SopItemRowDeleting As SopItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SopItemRowDeleted As SopItemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSopItemRow(ByVal ADD_DISC_RATE As Double, ByVal BASE_FULL_NET As Double, ByVal BASE_NET As Double, ByVal BASE_NETVALUE_DISCOUNT As Double, ByVal BASE_TAX As Double, ByVal COMMENT_1 As String, ByVal COMMENT_2 As String, ByVal COST_CODE_ID As String, ByVal DELIVERY_DATE As Date, ByVal DEPT_NUMBER As Short, ByVal DESCRIPTION As String, ByVal DISCOUNT_AMOUNT As Double, ByVal DISCOUNT_RATE As Double, ByVal DUE_DATE As Date, ByVal EXT_ORDER_LINE_REF As Integer, ByVal EXT_ORDER_REF As String, ByVal FULL_NET_AMOUNT As Double, ByVal FUND_NUMBER As Integer, ByVal parentSopRecordRowByFK_SopRecord_SopItem As SopRecordRow, ByVal ITEMID As Integer, ByVal JOB_REFERENCE As String, ByVal NET_AMOUNT As Double, ByVal NETVALUE_DISCOUNT As Double, ByVal NETVALUE_DISCOUNT_ALLOCATED As Double, ByVal NEXT_ITEM As Integer, ByVal NOMINAL_CODE As String, ByVal OFFSET As Integer, ByVal PREV_ITEM As Integer, ByVal PROJECT_ID As Integer, ByVal QTY_ALLOCATED As Double, ByVal QTY_DELIVERED As Double, ByVal QTY_DESPATCH As Double, ByVal QTY_INTRASTAT_CONFIRMED As Double, ByVal QTY_ORDER As Double, ByVal SERVICE_FILE As String, ByVal SERVICE_FILE_SIZE As Integer, ByVal SERVICE_FLAG As Byte, ByVal SERVICE_ITEM_LINES As Integer, ByVal STOCK_CODE As String, ByVal TAX_AMOUNT As Double, ByVal TAX_CODE As Short, ByVal TAX_FLAG As Byte, ByVal TAX_RATE As Double, ByVal TEXT As String, ByVal UNIT_OF_SALE As String, ByVal UNIT_PRICE As Double) As SopItemRow
            Dim rowSopItemRow As SopItemRow = CType(Me.NewRow,SopItemRow)
            Dim columnValuesArray() As Object = New Object() {ADD_DISC_RATE, BASE_FULL_NET, BASE_NET, BASE_NETVALUE_DISCOUNT, BASE_TAX, COMMENT_1, COMMENT_2, COST_CODE_ID, DELIVERY_DATE, DEPT_NUMBER, DESCRIPTION, DISCOUNT_AMOUNT, DISCOUNT_RATE, DUE_DATE, EXT_ORDER_LINE_REF, EXT_ORDER_REF, FULL_NET_AMOUNT, FUND_NUMBER, Nothing, ITEMID, JOB_REFERENCE, NET_AMOUNT, NETVALUE_DISCOUNT, NETVALUE_DISCOUNT_ALLOCATED, NEXT_ITEM, NOMINAL_CODE, OFFSET, PREV_ITEM, PROJECT_ID, QTY_ALLOCATED, QTY_DELIVERED, QTY_DESPATCH, QTY_INTRASTAT_CONFIRMED, QTY_ORDER, SERVICE_FILE, SERVICE_FILE_SIZE, SERVICE_FLAG, SERVICE_ITEM_LINES, STOCK_CODE, TAX_AMOUNT, TAX_CODE, TAX_FLAG, TAX_RATE, TEXT, UNIT_OF_SALE, UNIT_PRICE}
            If (Not (parentSopRecordRowByFK_SopRecord_SopItem) Is Nothing) Then
                columnValuesArray(18) = parentSopRecordRowByFK_SopRecord_SopItem(65)
            End If
            rowSopItemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSopItemRow)
            Return rowSopItemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SopItemDataTable = CType(MyBase.Clone,SopItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SopItemDataTable()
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
            Me.columnDUE_DATE = MyBase.Columns("DUE_DATE")
            Me.columnEXT_ORDER_LINE_REF = MyBase.Columns("EXT_ORDER_LINE_REF")
            Me.columnEXT_ORDER_REF = MyBase.Columns("EXT_ORDER_REF")
            Me.columnFULL_NET_AMOUNT = MyBase.Columns("FULL_NET_AMOUNT")
            Me.columnFUND_NUMBER = MyBase.Columns("FUND_NUMBER")
            Me.columnINVOICE_NUMBER = MyBase.Columns("INVOICE_NUMBER")
            Me.columnITEMID = MyBase.Columns("ITEMID")
            Me.columnJOB_REFERENCE = MyBase.Columns("JOB_REFERENCE")
            Me.columnNET_AMOUNT = MyBase.Columns("NET_AMOUNT")
            Me.columnNETVALUE_DISCOUNT = MyBase.Columns("NETVALUE_DISCOUNT")
            Me.columnNETVALUE_DISCOUNT_ALLOCATED = MyBase.Columns("NETVALUE_DISCOUNT_ALLOCATED")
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
            Me.columnCOST_CODE_ID = New Global.System.Data.DataColumn("COST_CODE_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnDUE_DATE = New Global.System.Data.DataColumn("DUE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUE_DATE)
            Me.columnEXT_ORDER_LINE_REF = New Global.System.Data.DataColumn("EXT_ORDER_LINE_REF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXT_ORDER_LINE_REF)
            Me.columnEXT_ORDER_REF = New Global.System.Data.DataColumn("EXT_ORDER_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXT_ORDER_REF)
            Me.columnFULL_NET_AMOUNT = New Global.System.Data.DataColumn("FULL_NET_AMOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFULL_NET_AMOUNT)
            Me.columnFUND_NUMBER = New Global.System.Data.DataColumn("FUND_NUMBER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFUND_NUMBER)
            Me.columnINVOICE_NUMBER = New Global.System.Data.DataColumn("INVOICE_NUMBER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_NUMBER)
            Me.columnITEMID = New Global.System.Data.DataColumn("ITEMID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEMID)
            Me.columnJOB_REFERENCE = New Global.System.Data.DataColumn("JOB_REFERENCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_REFERENCE)
            Me.columnNET_AMOUNT = New Global.System.Data.DataColumn("NET_AMOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNET_AMOUNT)
            Me.columnNETVALUE_DISCOUNT = New Global.System.Data.DataColumn("NETVALUE_DISCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETVALUE_DISCOUNT)
            Me.columnNETVALUE_DISCOUNT_ALLOCATED = New Global.System.Data.DataColumn("NETVALUE_DISCOUNT_ALLOCATED", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETVALUE_DISCOUNT_ALLOCATED)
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
            Me.columnBASE_FULL_NET.Caption = "Full Net Amount (no discount)"
            Me.columnBASE_NET.Caption = "Base Net Amount"
            Me.columnBASE_NETVALUE_DISCOUNT.Caption = "Base Net Value Discount Amount"
            Me.columnBASE_TAX.Caption = "Base Tax Amount"
            Me.columnCOMMENT_1.Caption = "Comment 1"
            Me.columnCOMMENT_1.MaxLength = 60
            Me.columnCOMMENT_2.Caption = "Comment 2"
            Me.columnCOMMENT_2.MaxLength = 60
            Me.columnCOST_CODE_ID.Caption = "Project Cost Code ID"
            Me.columnCOST_CODE_ID.MaxLength = 60
            Me.columnDELIVERY_DATE.Caption = "Delivery Date"
            Me.columnDEPT_NUMBER.Caption = "Department Number"
            Me.columnDESCRIPTION.Caption = "Description"
            Me.columnDESCRIPTION.MaxLength = 60
            Me.columnDISCOUNT_AMOUNT.Caption = "Discount Amount"
            Me.columnDISCOUNT_RATE.Caption = "Discount Percentage Rate"
            Me.columnDUE_DATE.Caption = "Due Date"
            Me.columnEXT_ORDER_LINE_REF.Caption = "Extra Order Line Reference"
            Me.columnEXT_ORDER_REF.Caption = "Extra Order Reference"
            Me.columnEXT_ORDER_REF.MaxLength = 30
            Me.columnFULL_NET_AMOUNT.Caption = "Full Net Amount (Before Discount)"
            Me.columnFUND_NUMBER.Caption = "Fund Number"
            Me.columnINVOICE_NUMBER.Caption = "Invoice Number"
            Me.columnITEMID.Caption = "Unique Identifier, Unaffected By File Maintenance " &
                "Routines"
            Me.columnJOB_REFERENCE.Caption = "Job Reference"
            Me.columnJOB_REFERENCE.MaxLength = 20
            Me.columnNET_AMOUNT.Caption = "Net Amount (After Discount)"
            Me.columnNETVALUE_DISCOUNT.Caption = "Net Value Discount amount"
            Me.columnNETVALUE_DISCOUNT_ALLOCATED.Caption = "Negotiation Discount allocated"
            Me.columnNEXT_ITEM.Caption = "Record Number of Next Item"
            Me.columnNOMINAL_CODE.Caption = "Nominal Code"
            Me.columnNOMINAL_CODE.MaxLength = 8
            Me.columnOFFSET.Caption = "Offset of Service Text"
            Me.columnPREV_ITEM.Caption = "Record Number of Previous Item"
            Me.columnPROJECT_ID.Caption = "Project ID"
            Me.columnQTY_ALLOCATED.Caption = "Quantity Allocated for this Order"
            Me.columnQTY_DELIVERED.Caption = "Quantity Previously Delivered for this Order"
            Me.columnQTY_DESPATCH.Caption = "Quantity left to Despatch"
            Me.columnQTY_INTRASTAT_CONFIRMED.Caption = "Quantity IntraStat Confirmed"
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
        Public Function NewSopItemRow() As SopItemRow
            Return CType(Me.NewRow,SopItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SopItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SopItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SopItemRowChangedEvent) Is Nothing) Then
                RaiseEvent SopItemRowChanged(Me, New SopItemRowChangeEvent(CType(e.Row,SopItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SopItemRowChangingEvent) Is Nothing) Then
                RaiseEvent SopItemRowChanging(Me, New SopItemRowChangeEvent(CType(e.Row,SopItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SopItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent SopItemRowDeleted(Me, New SopItemRowChangeEvent(CType(e.Row,SopItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SopItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent SopItemRowDeleting(Me, New SopItemRowChangeEvent(CType(e.Row,SopItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSopItemRow(ByVal row As SopItemRow)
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
            attribute2.FixedValue = "SopItemDataTable"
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
