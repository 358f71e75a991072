Option Strict Off
Option Explicit On

'''<summary>
'''The program's own import fields by module (Customer, Order, OrderItem) with the rules
'''ValidateOrder and the job wizards check. Each new instance comes filled from the
'''SOIFieldList.xml resource.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class SOIFieldList
    Inherits Global.System.Data.DataSet
    
    Private tableSoiModules As SoiModulesDataTable
    
    Private tableFields As FieldsDataTable
    
    ''' <summary>
    ''' Builds both tables and the relation first, because ReadXml with IgnoreSchema only fills
    ''' tables and columns that already exist and skips any other data in the resource.
    ''' AcceptChanges then marks every loaded row Unchanged, so only later edits count as changes.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.DataSetName = "SOIFieldList"
        Me.tableSoiModules = New SoiModulesDataTable()
        MyBase.Tables.Add(Me.tableSoiModules)
        Me.tableFields = New FieldsDataTable()
        MyBase.Tables.Add(Me.tableFields)
        ' Adding the relation this way also adds a foreign key constraint, so each Fields row's
        ' SoiModule must match a SoiModules row once the load finishes, or the constraint fails.
        Me.Relations.Add("SoiModules_Fields", Me.tableSoiModules.Columns("SoiModule"), Me.tableFields.Columns("SoiModule"))
        Using FieldListStream As Global.System.IO.Stream = GetType(SOIFieldList).Assembly.GetManifestResourceStream("LansaRix.SOIFieldList.xml")
            Me.ReadXml(FieldListStream, Global.System.Data.XmlReadMode.IgnoreSchema)
        End Using
        Me.AcceptChanges()
    End Sub
    
    Public ReadOnly Property SoiModules() As SoiModulesDataTable
        Get
            Return Me.tableSoiModules
        End Get
    End Property
    
    Public ReadOnly Property Fields() As FieldsDataTable
        Get
            Return Me.tableFields
        End Get
    End Property
    
    Private Shared Sub AddColumn(ByVal table As Global.System.Data.DataTable, ByVal name As String, ByVal type As Global.System.Type)
        ' MappingType.Attribute means ReadXml takes each column's value from an XML attribute of
        ' the row element, so the resource must hold the values as attributes. A value written as
        ' a child element would be skipped by the schema-less read and leave that column DBNull.
        table.Columns.Add(New Global.System.Data.DataColumn(name, type, Nothing, Global.System.Data.MappingType.Attribute))
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class SoiModulesDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            ' The table name is what ReadXml matches against the row elements, so renaming it
            ' would leave the table empty after loading.
            MyBase.New("SoiModules")
            AddColumn(Me, "SoiModule", GetType(Integer))
            AddColumn(Me, "ModuleName", GetType(String))
            ' The key on SoiModule makes a duplicate module number in the resource fail the load,
            ' and it is the parent key that the relation points to.
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("SoiModule")}
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class FieldsDataTable
        Inherits Global.System.Data.TypedTableBase(Of FieldsRow)
        
        Public Sub New()
            MyBase.New
            ' Like SoiModules, rows load only from elements named "Fields".
            Me.TableName = "Fields"
            AddColumn(Me, "ID", GetType(Integer))
            AddColumn(Me, "Name", GetType(String))
            AddColumn(Me, "Description", GetType(String))
            AddColumn(Me, "SoiModule", GetType(Integer))
            AddColumn(Me, "SageVersion", GetType(Integer))
            AddColumn(Me, "MaxLength", GetType(Integer))
            AddColumn(Me, "DataType", GetType(String))
            AddColumn(Me, "ImportRequired", GetType(Boolean))
            AddColumn(Me, "Required", GetType(Boolean))
            AddColumn(Me, "CanFormat", GetType(Boolean))
            AddColumn(Me, "Numeric", GetType(Boolean))
            AddColumn(Me, "IsCustomField", GetType(Boolean))
            AddColumn(Me, "DefaultValue", GetType(String))
            ' ID is unique, so each field appears once, and a row can be found with Rows.Find(ID).
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("ID")}
        End Sub
        
        ''' <summary>
        ''' Returning FieldsRow here lets rows created by the table, including those from ReadXml,
        ''' be cast to FieldsRow so the typed properties work.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FieldsRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FieldsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FieldsRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        Public ReadOnly Property Name() As String
            Get
                ' Each getter converts the raw value with CType, so a column the resource left
                ' empty (DBNull) throws an InvalidCastException when read instead of returning a
                ' default.
                Return CType(Me("Name"),String)
            End Get
        End Property
        
        Public ReadOnly Property Description() As String
            Get
                Return CType(Me("Description"),String)
            End Get
        End Property
        
        Public ReadOnly Property SoiModule() As Integer
            Get
                Return CType(Me("SoiModule"),Integer)
            End Get
        End Property
        
        Public Property MaxLength() As Integer
            Get
                Return CType(Me("MaxLength"),Integer)
            End Get
            Set
                ' MaxLength is the only field value that can be set through this class; after the
                ' constructor's AcceptChanges, setting it marks the row Modified.
                Me("MaxLength") = value
            End Set
        End Property
        
        Public ReadOnly Property DataType() As String
            Get
                Return CType(Me("DataType"),String)
            End Get
        End Property
        
        Public ReadOnly Property ImportRequired() As Boolean
            Get
                Return CType(Me("ImportRequired"),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property Required() As Boolean
            Get
                Return CType(Me("Required"),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property Numeric() As Boolean
            Get
                Return CType(Me("Numeric"),Boolean)
            End Get
        End Property
    End Class
End Class
