Option Strict Off
Option Explicit On

'''<summary>
'''The import sources the job wizard's grid offers. ImportSource holds the value a job stores (the
'''wizard matches it in upper case, Form1 names each one); Description is the name shown for it.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class ImportSources
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "ImportSources"
        Dim table As Global.System.Data.DataTable = MyBase.Tables.Add("ImportSources")
        table.Columns.Add("ImportSource", GetType(String))
        table.Columns.Add("Description", GetType(String))
        table.Rows.Add("HTTP", "HTTP Request")
        table.Rows.Add("FTP", "FTP Server")
        table.Rows.Add("SFTP", "SFTP Server")
        table.Rows.Add("SQL SERVER DATABASE", "SQL Server Database")
        table.Rows.Add("MYSQL DATABASE", "MySQL Database")
        table.Rows.Add("ACCESS DATABASE", "Access Database")
        table.Rows.Add("FLATFILE", "Local File System(csv, excel, xml)")
        table.AcceptChanges()
    End Sub
End Class
