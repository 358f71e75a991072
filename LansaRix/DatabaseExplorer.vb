' Lists the table, view and column names of the database behind a supplied connection by reading
' ADO.NET schema collections. A caller passes in a DbConnection, sets DatabaseType, then calls
' GetTables and GetColumns, which both query the shared Database field. GetSchema needs the
' connection to be open before either call. The names come back as plain strings in an ArrayList.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient

''' -----------------------------------------------------------------------------
''' <summary>
''' Functions for finding columns and tables in the database.
''' </summary>
''' <history>
''' 	[Administrator]	10/7/2005	Created
''' </history>
''' -----------------------------------------------------------------------------
Public Class DatabaseExplorer

    ''' <summary>
    ''' Shared by both lookup methods and left open to subclasses; the class only stores the
    ''' connection and never opens or closes it itself.
    ''' </summary>
    Protected Database As Data.Common.DbConnection 'the database connection

    Public Sub New(ByVal Connection As Data.Common.DbConnection)
        Database = Connection
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' The type of database connected to.
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/18/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private i_DatabaseType As DatabaseTypes
    ''' <summary>
    ''' Read only by GetTables to choose a branch; GetColumns runs the same query whatever this is
    ''' set to.
    ''' </summary>
    Public Property DatabaseType() As DatabaseTypes
        Get
            Return i_DatabaseType
        End Get
        Set(ByVal Value As DatabaseTypes)
            i_DatabaseType = Value
        End Set
    End Property

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' The database name
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/18/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private i_DatabaseName As String
    Public Property DatabaseName() As String
        Get
            Return i_DatabaseName
        End Get
        Set(ByVal Value As String)
            i_DatabaseName = Value
        End Set
    End Property

    Private i_Port As String
    Public Property Port() As String
        Get
            Return i_Port
        End Get
        Set(ByVal Value As String)
            i_Port = Value
        End Set
    End Property

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Getting all of the Tables from the SDO Mask
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/7/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Function GetTables() As ArrayList
        Dim i As Integer
        Dim Tables As New ArrayList

        ' Any DatabaseType not named in these cases matches no branch, so an empty list is
        ' returned.
        Select Case DatabaseType
            Case DatabaseTypes.Access, DatabaseTypes.SqlServer 'DATABASE ACCESS (the old method)

                ' Access and SqlServer read only the "Tables" collection, so views are not listed
                ' for them.
                Dim schemaTable As Data.DataTable = Database.GetSchema("Tables")


                For i = 0 To schemaTable.Rows.Count - 1
                    ' IndexOf returns 0 only when the name begins with "MSys", so "MSysObjects" is
                    ' skipped while "OrderMSys" (index 5) or "Orders" (-1) is kept.
                    If schemaTable.Rows(i)("TABLE_NAME").ToString.IndexOf("MSys") <> 0 Then
                        Tables.Add(schemaTable.Rows(i)("TABLE_NAME").ToString)
                    End If
                Next

            Case DatabaseTypes.MySql 'Database - MYSQL


                Dim schemaTable As Data.DataTable = Database.GetSchema("Tables")
                For i = 0 To schemaTable.Rows.Count - 1
                    If schemaTable.Rows(i)("TABLE_NAME").ToString.IndexOf("MSys") <> 0 Then
                        Tables.Add(schemaTable.Rows(i)("TABLE_NAME").ToString)
                    End If
                Next
                ' Views are appended after the tables through the same filter, so the list holds
                ' all table names first and then all view names.
                schemaTable = Database.GetSchema("VIEWS")
                For i = 0 To schemaTable.Rows.Count - 1
                    If schemaTable.Rows(i)("TABLE_NAME").ToString.IndexOf("MSys") <> 0 Then
                        Tables.Add(schemaTable.Rows(i)("TABLE_NAME").ToString)
                    End If
                Next
        End Select

        Return Tables

    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Getting the columns for the table.
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/7/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Function GetColumns(ByVal Table As String) As ArrayList
        Dim i As Integer
        Dim Columns As New ArrayList

        ' The restriction slots run catalog, schema, table, column; only the table slot is set, so
        ' an unknown table name yields an empty list.
        Dim schemaTable As Data.DataTable = Database.GetSchema("Columns", New String() {Nothing, Nothing, Table, Nothing})

        For i = 0 To schemaTable.Rows.Count - 1
            Columns.Add(schemaTable.Rows(i)("COLUMN_NAME").ToString)
        Next

        Return Columns
    End Function

End Class
