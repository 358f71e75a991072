'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SageData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Private tableSalesRecord As SalesRecordDataTable
    
    Private tableStockRecord As StockRecordDataTable
    
    Private tablePurchaseRecord As PurchaseRecordDataTable
    
    Private tableInvoiceRecord As InvoiceRecordDataTable
    
    Private tableInvoiceItem As InvoiceItemDataTable
    
    Private tableSopRecord As SopRecordDataTable
    
    Private tableSopItem As SopItemDataTable
    
    Private tablePopRecord As PopRecordDataTable
    
    Private tablePopItem As PopItemDataTable
    
    Private relationFK_SalesRecord_InvoiceRecord As Global.System.Data.DataRelation
    
    Private relationFK_InvoiceRecord_InvoiceItem As Global.System.Data.DataRelation
    
    Private relationFK_SalesRecord_SopRecord As Global.System.Data.DataRelation
    
    Private relationFK_SopRecord_SopItem As Global.System.Data.DataRelation
    
    Private relationFK_PurchaseRecord_PopRecord As Global.System.Data.DataRelation
    
    Private relationFK_PopRecord_PopItem As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("SalesRecord")) Is Nothing) Then
                MyBase.Tables.Add(New SalesRecordDataTable(ds.Tables("SalesRecord")))
            End If
            If (Not (ds.Tables("StockRecord")) Is Nothing) Then
                MyBase.Tables.Add(New StockRecordDataTable(ds.Tables("StockRecord")))
            End If
            If (Not (ds.Tables("PurchaseRecord")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseRecordDataTable(ds.Tables("PurchaseRecord")))
            End If
            If (Not (ds.Tables("InvoiceRecord")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceRecordDataTable(ds.Tables("InvoiceRecord")))
            End If
            If (Not (ds.Tables("InvoiceItem")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceItemDataTable(ds.Tables("InvoiceItem")))
            End If
            If (Not (ds.Tables("SopRecord")) Is Nothing) Then
                MyBase.Tables.Add(New SopRecordDataTable(ds.Tables("SopRecord")))
            End If
            If (Not (ds.Tables("SopItem")) Is Nothing) Then
                MyBase.Tables.Add(New SopItemDataTable(ds.Tables("SopItem")))
            End If
            If (Not (ds.Tables("PopRecord")) Is Nothing) Then
                MyBase.Tables.Add(New PopRecordDataTable(ds.Tables("PopRecord")))
            End If
            If (Not (ds.Tables("PopItem")) Is Nothing) Then
                MyBase.Tables.Add(New PopItemDataTable(ds.Tables("PopItem")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalesRecord() As SalesRecordDataTable
        Get
            Return Me.tableSalesRecord
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockRecord() As StockRecordDataTable
        Get
            Return Me.tableStockRecord
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PurchaseRecord() As PurchaseRecordDataTable
        Get
            Return Me.tablePurchaseRecord
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvoiceRecord() As InvoiceRecordDataTable
        Get
            Return Me.tableInvoiceRecord
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvoiceItem() As InvoiceItemDataTable
        Get
            Return Me.tableInvoiceItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SopRecord() As SopRecordDataTable
        Get
            Return Me.tableSopRecord
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SopItem() As SopItemDataTable
        Get
            Return Me.tableSopItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PopRecord() As PopRecordDataTable
        Get
            Return Me.tablePopRecord
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PopItem() As PopItemDataTable
        Get
            Return Me.tablePopItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SageData = CType(MyBase.Clone,SageData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("SalesRecord")) Is Nothing) Then
                MyBase.Tables.Add(New SalesRecordDataTable(ds.Tables("SalesRecord")))
            End If
            If (Not (ds.Tables("StockRecord")) Is Nothing) Then
                MyBase.Tables.Add(New StockRecordDataTable(ds.Tables("StockRecord")))
            End If
            If (Not (ds.Tables("PurchaseRecord")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseRecordDataTable(ds.Tables("PurchaseRecord")))
            End If
            If (Not (ds.Tables("InvoiceRecord")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceRecordDataTable(ds.Tables("InvoiceRecord")))
            End If
            If (Not (ds.Tables("InvoiceItem")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceItemDataTable(ds.Tables("InvoiceItem")))
            End If
            If (Not (ds.Tables("SopRecord")) Is Nothing) Then
                MyBase.Tables.Add(New SopRecordDataTable(ds.Tables("SopRecord")))
            End If
            If (Not (ds.Tables("SopItem")) Is Nothing) Then
                MyBase.Tables.Add(New SopItemDataTable(ds.Tables("SopItem")))
            End If
            If (Not (ds.Tables("PopRecord")) Is Nothing) Then
                MyBase.Tables.Add(New PopRecordDataTable(ds.Tables("PopRecord")))
            End If
            If (Not (ds.Tables("PopItem")) Is Nothing) Then
                MyBase.Tables.Add(New PopItemDataTable(ds.Tables("PopItem")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSalesRecord = CType(MyBase.Tables("SalesRecord"),SalesRecordDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesRecord) Is Nothing) Then
                Me.tableSalesRecord.InitVars
            End If
        End If
        Me.tableStockRecord = CType(MyBase.Tables("StockRecord"),StockRecordDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockRecord) Is Nothing) Then
                Me.tableStockRecord.InitVars
            End If
        End If
        Me.tablePurchaseRecord = CType(MyBase.Tables("PurchaseRecord"),PurchaseRecordDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseRecord) Is Nothing) Then
                Me.tablePurchaseRecord.InitVars
            End If
        End If
        Me.tableInvoiceRecord = CType(MyBase.Tables("InvoiceRecord"),InvoiceRecordDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceRecord) Is Nothing) Then
                Me.tableInvoiceRecord.InitVars
            End If
        End If
        Me.tableInvoiceItem = CType(MyBase.Tables("InvoiceItem"),InvoiceItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceItem) Is Nothing) Then
                Me.tableInvoiceItem.InitVars
            End If
        End If
        Me.tableSopRecord = CType(MyBase.Tables("SopRecord"),SopRecordDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSopRecord) Is Nothing) Then
                Me.tableSopRecord.InitVars
            End If
        End If
        Me.tableSopItem = CType(MyBase.Tables("SopItem"),SopItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSopItem) Is Nothing) Then
                Me.tableSopItem.InitVars
            End If
        End If
        Me.tablePopRecord = CType(MyBase.Tables("PopRecord"),PopRecordDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePopRecord) Is Nothing) Then
                Me.tablePopRecord.InitVars
            End If
        End If
        Me.tablePopItem = CType(MyBase.Tables("PopItem"),PopItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePopItem) Is Nothing) Then
                Me.tablePopItem.InitVars
            End If
        End If
        Me.relationFK_SalesRecord_InvoiceRecord = Me.Relations("FK_SalesRecord_InvoiceRecord")
        Me.relationFK_InvoiceRecord_InvoiceItem = Me.Relations("FK_InvoiceRecord_InvoiceItem")
        Me.relationFK_SalesRecord_SopRecord = Me.Relations("FK_SalesRecord_SopRecord")
        Me.relationFK_SopRecord_SopItem = Me.Relations("FK_SopRecord_SopItem")
        Me.relationFK_PurchaseRecord_PopRecord = Me.Relations("FK_PurchaseRecord_PopRecord")
        Me.relationFK_PopRecord_PopItem = Me.Relations("FK_PopRecord_PopItem")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "SageData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SageData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSalesRecord = New SalesRecordDataTable()
        MyBase.Tables.Add(Me.tableSalesRecord)
        Me.tableStockRecord = New StockRecordDataTable()
        MyBase.Tables.Add(Me.tableStockRecord)
        Me.tablePurchaseRecord = New PurchaseRecordDataTable()
        MyBase.Tables.Add(Me.tablePurchaseRecord)
        Me.tableInvoiceRecord = New InvoiceRecordDataTable()
        MyBase.Tables.Add(Me.tableInvoiceRecord)
        Me.tableInvoiceItem = New InvoiceItemDataTable()
        MyBase.Tables.Add(Me.tableInvoiceItem)
        Me.tableSopRecord = New SopRecordDataTable()
        MyBase.Tables.Add(Me.tableSopRecord)
        Me.tableSopItem = New SopItemDataTable()
        MyBase.Tables.Add(Me.tableSopItem)
        Me.tablePopRecord = New PopRecordDataTable()
        MyBase.Tables.Add(Me.tablePopRecord)
        Me.tablePopItem = New PopItemDataTable()
        MyBase.Tables.Add(Me.tablePopItem)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SalesRecord_InvoiceRecord", New Global.System.Data.DataColumn() {Me.tableSalesRecord.ACCOUNT_REFColumn}, New Global.System.Data.DataColumn() {Me.tableInvoiceRecord.ACCOUNT_REFColumn})
        Me.tableInvoiceRecord.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_InvoiceRecord_InvoiceItem", New Global.System.Data.DataColumn() {Me.tableInvoiceRecord.INVOICE_NUMBERColumn}, New Global.System.Data.DataColumn() {Me.tableInvoiceItem.INVOICE_NUMBERColumn})
        Me.tableInvoiceItem.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SalesRecord_SopRecord", New Global.System.Data.DataColumn() {Me.tableSalesRecord.ACCOUNT_REFColumn}, New Global.System.Data.DataColumn() {Me.tableSopRecord.ACCOUNT_REFColumn})
        Me.tableSopRecord.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SopRecord_SopItem", New Global.System.Data.DataColumn() {Me.tableSopRecord.ORDER_NUMBERColumn}, New Global.System.Data.DataColumn() {Me.tableSopItem.INVOICE_NUMBERColumn})
        Me.tableSopItem.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_PurchaseRecord_PopRecord", New Global.System.Data.DataColumn() {Me.tablePurchaseRecord.ACCOUNT_REFColumn}, New Global.System.Data.DataColumn() {Me.tablePopRecord.ACCOUNT_REFColumn})
        Me.tablePopRecord.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_PopRecord_PopItem", New Global.System.Data.DataColumn() {Me.tablePopRecord.ORDER_NUMBERColumn}, New Global.System.Data.DataColumn() {Me.tablePopItem.INVOICE_NUMBERColumn})
        Me.tablePopItem.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_SalesRecord_InvoiceRecord = New Global.System.Data.DataRelation("FK_SalesRecord_InvoiceRecord", New Global.System.Data.DataColumn() {Me.tableSalesRecord.ACCOUNT_REFColumn}, New Global.System.Data.DataColumn() {Me.tableInvoiceRecord.ACCOUNT_REFColumn}, false)
        Me.Relations.Add(Me.relationFK_SalesRecord_InvoiceRecord)
        Me.relationFK_InvoiceRecord_InvoiceItem = New Global.System.Data.DataRelation("FK_InvoiceRecord_InvoiceItem", New Global.System.Data.DataColumn() {Me.tableInvoiceRecord.INVOICE_NUMBERColumn}, New Global.System.Data.DataColumn() {Me.tableInvoiceItem.INVOICE_NUMBERColumn}, false)
        Me.Relations.Add(Me.relationFK_InvoiceRecord_InvoiceItem)
        Me.relationFK_SalesRecord_SopRecord = New Global.System.Data.DataRelation("FK_SalesRecord_SopRecord", New Global.System.Data.DataColumn() {Me.tableSalesRecord.ACCOUNT_REFColumn}, New Global.System.Data.DataColumn() {Me.tableSopRecord.ACCOUNT_REFColumn}, false)
        Me.Relations.Add(Me.relationFK_SalesRecord_SopRecord)
        Me.relationFK_SopRecord_SopItem = New Global.System.Data.DataRelation("FK_SopRecord_SopItem", New Global.System.Data.DataColumn() {Me.tableSopRecord.ORDER_NUMBERColumn}, New Global.System.Data.DataColumn() {Me.tableSopItem.INVOICE_NUMBERColumn}, false)
        Me.Relations.Add(Me.relationFK_SopRecord_SopItem)
        Me.relationFK_PurchaseRecord_PopRecord = New Global.System.Data.DataRelation("FK_PurchaseRecord_PopRecord", New Global.System.Data.DataColumn() {Me.tablePurchaseRecord.ACCOUNT_REFColumn}, New Global.System.Data.DataColumn() {Me.tablePopRecord.ACCOUNT_REFColumn}, false)
        Me.Relations.Add(Me.relationFK_PurchaseRecord_PopRecord)
        Me.relationFK_PopRecord_PopItem = New Global.System.Data.DataRelation("FK_PopRecord_PopItem", New Global.System.Data.DataColumn() {Me.tablePopRecord.ORDER_NUMBERColumn}, New Global.System.Data.DataColumn() {Me.tablePopItem.INVOICE_NUMBERColumn}, false)
        Me.Relations.Add(Me.relationFK_PopRecord_PopItem)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSalesRecord() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeStockRecord() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePurchaseRecord() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInvoiceRecord() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInvoiceItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSopRecord() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSopItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePopRecord() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePopItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As SageData = New SageData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
