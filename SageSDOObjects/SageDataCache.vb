''' <summary>
''' Caches Sage data as DataTables per company. DataCache is a list of CompanyInfo entries matched
''' by CompanyPath without regard to case; each CompanyInfo maps table names to TableInfo, and
''' TableInfo holds the DataTable. CacheData and CacheDataODBC find or create the company and table
''' entries from the connector's CompanyPath, then replace the stored table with a fresh load,
''' through the SDO conversion helpers or through ODBC queries. GetCachedData and GetTable read a
''' stored table back and return Nothing when the company or the table is absent, while
''' RemoveCompany and RemoveTable drop entries. Table names, unlike company paths, must match in
''' case.
''' </summary>
Public Class DataCache
    Inherits List(Of CompanyInfo)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Appends without checking for an existing entry with the same path. The cache methods call
    ''' Item first, so through them each path is added once.
    ''' </summary>
    Public Function Add(ByVal CompanyPath As String) As CompanyInfo
        Dim compInfo As New CompanyInfo
        compInfo.CompanyPath = CompanyPath
        MyBase.Add(compInfo)
        Return compInfo
    End Function

    ''' <summary>
    ''' Linear scan in which String.Compare with ignoreCase True treats paths that differ only in
    ''' letter case as the same company.
    ''' </summary>
    Public Function Contains(ByVal CompanyPath As String) As Boolean
        For Each compInfo As CompanyInfo In Me
            If String.Compare(compInfo.CompanyPath, CompanyPath, True) = 0 Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Returns the first entry whose path matches ignoring case, or Nothing. This string overload
    ''' sits beside the integer indexer inherited from List.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal CompanyPath As String) As CompanyInfo
        Get
            For Each compInfo As CompanyInfo In Me
                If String.Compare(compInfo.CompanyPath, CompanyPath, True) = 0 Then Return compInfo
            Next

            Return Nothing
        End Get
    End Property

    Public Function GetCachedData(ByVal CompanyPath As String, ByVal TableName As String) As DataTable
        Dim compInfo As CompanyInfo = Me.Item(CompanyPath)
        If compInfo Is Nothing Then
            Return Nothing
        Else
            ' Table names go through the dictionary's default comparer, so they must match exactly
            ' in case.
            If compInfo.ContainsKey(TableName) = True Then
                Return compInfo.Item(TableName).Data
            Else
                Return Nothing
            End If
        End If
    End Function

    Public Sub RemoveCompany(ByVal CompanyPath As String)
        Dim compInfo As CompanyInfo = Me.Item(CompanyPath)
        If compInfo Is Nothing = False Then
            ' IndexOf locates the same instance that Item returned, so only that first matching
            ' entry is removed.
            Me.RemoveAt(Me.IndexOf(compInfo))
        End If
    End Sub

    Public Sub RemoveTable(ByVal CompanyPath As String, ByVal TableName As String)
        Dim compInfo As CompanyInfo = Me.Item(CompanyPath)
        If compInfo Is Nothing = False AndAlso compInfo.ContainsKey(TableName) = True Then
            compInfo.Remove(TableName)
        End If
    End Sub

    ' Synonym for GetCachedData
    Public Function GetTable(ByVal CompanyPath As String, ByVal TableName As String) As DataTable
        Return GetCachedData(CompanyPath, TableName)
    End Function

    ''' <summary>
    ''' Each call reloads the table and overwrites Data, so it also serves as a refresh. The
    ''' DataTable returned is the one now held in the cache.
    ''' </summary>
    Public Function CacheData(ByVal SageConn As Sage.SageConnector, ByVal TableName As String, Optional ByVal SageObject As Object = Nothing, Optional ByVal Fields As String() = Nothing) As DataTable
        Dim compInfo As CompanyInfo = Me.Item(SageConn.CompanyPath)
        If compInfo Is Nothing Then compInfo = Me.Add(SageConn.CompanyPath)

        Dim tblInfo As TableInfo
        If compInfo.ContainsKey(TableName) = True Then
            tblInfo = compInfo.Item(TableName)
        Else
            tblInfo = compInfo.Add(TableName)
        End If

        ' creating SDO objects is not very quick, so if the user passed in one that we've already created they can tell us not to create
        ' another one...
        If SageObject Is Nothing Then SageObject = SageConn.CreateObject(TableName)

        ' Check if its a record and call one of the conversion methods, and then add the table to our cached dictionary...
        If Me.IsSdoRecord(TableName) Then
            ' Names on the IsSdoRecord list go through the record conversion and any other name
            ' through the file conversion, with Fields passed on unchanged.
            tblInfo.Data = [Shared].SdoRecordToTable(SageObject, Fields, Nothing)
        Else
            tblInfo.Data = [Shared].SdoFileToTable(SageObject, Fields, Nothing)
        End If

        Return tblInfo.Data
    End Function

    ''' <summary>
    ''' When Fields is given, DataTypes must be at least as long and line up by position, because
    ''' DataTypes(f) is read for each Fields(f).
    ''' </summary>
    Public Function CacheDataODBC(ByVal SageConn As Sage.SageConnector, ByVal TableName As String, Optional ByVal Fields As String() = Nothing, Optional ByVal DataTypes As String() = Nothing) As DataTable
        Dim compInfo As CompanyInfo = Me.Item(SageConn.CompanyPath)
        If compInfo Is Nothing Then compInfo = Me.Add(SageConn.CompanyPath)

        Dim tblInfo As TableInfo
        If compInfo.ContainsKey(TableName) = True Then
            tblInfo = compInfo.Item(TableName)
        Else
            tblInfo = compInfo.Add(TableName)
        End If

        ' TableName is concatenated into the SQL, so it is limited to letters, digits and
        ' underscores; a name containing a space or a quote throws ArgumentException.
        If Not System.Text.RegularExpressions.Regex.IsMatch(TableName, "^[A-Za-z0-9_]+$") Then
            Throw New ArgumentException("Invalid table name.", "TableName")
        End If

        Dim sql As String = ""
        If Fields IsNot Nothing Then
            ' List of all fields that will exist in output table
            Dim fieldList As New List(Of String)

            ' The full schema is used to drop requested fields the table lacks. For example,
            ' Fields ACCOUNT_REF, BALANCE and FOO on a table without FOO yields SELECT
            ' ACCOUNT_REF,BALANCE FROM that table.
            Dim dtAllFields As DataTable = SageConn.FillSchema("SELECT * FROM " & TableName)
            For Each field As String In Fields
                If dtAllFields.Columns.Contains(field) Then
                    fieldList.Add(field)
                End If
            Next

            ' If none of the requested fields exist, the cache keeps an empty table named
            ' TableName and no data query runs.
            If fieldList.Count = 0 Then
                tblInfo.Data = New DataTable(TableName)
                Return tblInfo.Data
            End If

            sql = "SELECT " & String.Join(",", fieldList.ToArray) & " FROM " & TableName
            ' Loading the schema first gives empty columns whose DataType can still be changed
            ' before any rows arrive.
            tblInfo.Data = SageConn.FillSchema(sql)

            For f As Integer = 0 To Fields.Length - 1
                ' TAX_CODE and String columns keep their schema type, and fields dropped earlier
                ' fail the Contains check. A type name outside the four cases, such as Decimal,
                ' leaves the column unchanged.
                If Fields(f) <> "TAX_CODE" AndAlso DataTypes(f) <> "String" AndAlso tblInfo.Data.Columns.Contains(Fields(f)) Then
                    Select Case DataTypes(f)
                        Case "Boolean" : tblInfo.Data.Columns(Fields(f)).DataType = GetType(Boolean)
                        Case "Double" : tblInfo.Data.Columns(Fields(f)).DataType = GetType(Double)
                        Case "Int32" : tblInfo.Data.Columns(Fields(f)).DataType = GetType(Integer)
                        Case "Date", "DateTime" : tblInfo.Data.Columns(Fields(f)).DataType = GetType(DateTime)
                    End Select
                End If
            Next

            ' Rows are filled into the retyped columns, so values arrive converted to the chosen
            ' types.
            SageConn.OdbcFill(sql, tblInfo.Data)

        Else
            sql = "SELECT * FROM " & TableName
            ' Without Fields, the whole table is loaded with the column types the query returns.
            tblInfo.Data = SageConn.OdbcGetData(sql)
        End If

        Return tblInfo.Data

    End Function

    ''' <summary>
    ''' Exact, case-sensitive match against a fixed list of names, so SalesRecord returns True while
    ''' salesrecord returns False.
    ''' </summary>
    Public Function IsSdoRecord(ByVal TableName) As Boolean
        Dim SdoRecordNames() As String = { _
            "AssetRecord", _
            "BankRemittanceRecord", _
            "CompanyDeliveryRecord", _
            "ContactAccountIdxRecord", _
            "ContactDateIdxRecord", _
            "CountryCodeRecord", _
            "InvoiceRecord", _
            "NominalRecord", _
            "POPRecord", _
            "PriceRecord", _
            "PriceListRecord", _
            "PurchaseDeliveryRecord", _
            "PurchaseRecord", _
            "RemittanceRecord", _
            "SalesDeliveryRecord", _
            "SalesRecord", _
            "SOPRecord", _
            "StockRecord", _
            "ToDoRecord", _
            "BankRecord", _
            "InvoiceRecord", _
            "NominalRecord", _
            "POPRecord", _
            "PurchaseRecord", _
            "SalesRecord", _
            "SOPRecord", _
            "StockRecord"}

        For Each sdoRecord As String In SdoRecordNames
            If sdoRecord.Equals(TableName) Then
                Return True
            End If
        Next
        Return False
    End Function
End Class

''' <summary>
''' Holds one company's cached tables keyed by table name; CompanyPath is the value DataCache
''' matches on.
''' </summary>
Public Class CompanyInfo
    Inherits Dictionary(Of String, TableInfo)

    Public CompanyPath As String = ""

    Public Sub New()
    End Sub

    ''' <summary>
    ''' MyBase.Add throws on a duplicate name, so callers check ContainsKey first. The new entry
    ''' starts with an empty DataTable named after the table.
    ''' </summary>
    Public Function Add(ByVal TableName As String) As TableInfo
        Dim tblInfo As New TableInfo
        tblInfo.TableName = TableName
        tblInfo.Data = New DataTable(TableName)
        MyBase.Add(TableName, tblInfo)

        Return tblInfo
    End Function

    ''' <summary>
    ''' Stores the caller's DataTable instance as given, replacing any earlier one under that name,
    ''' and returns it.
    ''' </summary>
    Public Function CacheData(ByVal TableName As String, ByVal Table As DataTable) As DataTable
        Dim tblInfo As TableInfo
        If Me.ContainsKey(TableName) = True Then
            tblInfo = Me.Item(TableName)
        Else
            tblInfo = Me.Add(TableName)
        End If

        tblInfo.Data = Table

        Return tblInfo.Data
    End Function
End Class

''' <summary>
''' Data starts as an empty unnamed table, so it is not Nothing before a load; CompanyInfo.Add
''' replaces it with one named after the table.
''' </summary>
Public Class TableInfo
    Public TableName As String = ""
    Public IndexColumn As String = ""
    Public Data As New DataTable()

    Public Sub New()
    End Sub
End Class

Public Class ItemCollection
    Inherits Dictionary(Of String, LineItem)

    Public Sub New()

    End Sub

End Class

''' <summary>
''' Holds one line's values as public fields. Every field starts empty or zero except TAX_CODE,
''' which starts at 1 and is a Single while the amounts are Double.
''' </summary>
Public Class LineItem
    Public STOCK_CODE As String = ""
    Public DESCRIPTION As String = ""
    Public NOMINAL_CODE As String = ""
    Public TAX_CODE As Single = 1

    Public QTY_ORDER As Double = 0
    Public UNIT_PRICE As Double = 0
    Public NET_AMOUNT As Double = 0
    Public TAX_AMOUNT As Double = 0

    Public COMMENT_1 As String = ""
    Public COMMENT_2 As String = ""
    Public UNIT_OF_SALE As String = ""
    Public FULL_NET_AMOUNT As Double = 0
    Public TAX_RATE As Double = 0

    Public Sub New()
    End Sub

End Class
