Option Strict Off
Option Explicit On

'''<summary>
'''The Sage fields a custom field can be saved to. Form1_Load fills it from SageFieldInfo.xml; the
'''job wizard offers its rows by AppTable and SageVersion.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class DsSageFieldInfo
    Inherits Global.System.Data.DataSet
    
    Private tableSageFieldInfo As SageFieldInfoDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DsSageFieldInfo"
        Me.tableSageFieldInfo = New SageFieldInfoDataTable()
        MyBase.Tables.Add(Me.tableSageFieldInfo)
    End Sub
    
    Public ReadOnly Property SageFieldInfo() As SageFieldInfoDataTable
        Get
            Return Me.tableSageFieldInfo
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class SageFieldInfoDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("SageFieldInfo")
            Me.Columns.Add(New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Attribute))
            Me.Columns.Add(New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Attribute))
            Me.Columns.Add(New Global.System.Data.DataColumn("SageVersion", GetType(Integer), Nothing, Global.System.Data.MappingType.Attribute))
            Me.Columns.Add(New Global.System.Data.DataColumn("AppTable", GetType(Integer), Nothing, Global.System.Data.MappingType.Attribute))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("ID")}
        End Sub
    End Class
End Class
