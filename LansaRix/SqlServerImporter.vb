Imports System.Data.SqlClient

''' <summary>
''' Imports orders from a SQL Server database: AccessImporter's import and SQL, over a SqlClient
''' connection made as the Job Wizard's SQL Server page makes it.
''' </summary>
Public Class SqlServerImporter
	Inherits AccessImporter

	Public Sub New(ByVal JobInfo As DataDataSet.JobsRow)
		MyBase.New(JobInfo)
	End Sub

	Protected Overrides Function NewConnection() As Common.DbConnection
		Dim sb As New SqlConnectionStringBuilder
		sb.InitialCatalog = Job.DatabaseName
		sb.DataSource = Job.DatabaseHost
		sb.UserID = Job.DatabaseUserName
		sb.Password = Job.DatabasePassword
		' A port goes after the host as "host,port".
		If Job.DataBasePort <> "" Then
			sb.DataSource &= "," & Job.DataBasePort
		End If
		Return New SqlConnection(sb.ConnectionString)
	End Function

End Class
