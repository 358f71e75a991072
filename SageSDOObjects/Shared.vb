''' <summary>
''' Converts the record collections of a late-bound data object into DataTables, and inspects
''' accounting data folders through their setup.dta file. Both table builders choose columns from a
''' field map, from a field list or from every field of the source. They copy each record into a row
''' and report progress through shared events, raised before the first row, after each row and at
''' the end. GetDataVersion matches the setup file's exact byte length to a version number, which
''' GetDataVersionName turns into a label. FindSageAccDateFolders walks a directory tree,
''' GetCompanyList tabulates the folders it finds, and GetCompanyName reads each company name from
''' the setup file's leading bytes.
''' </summary>
Public Class [Shared]

    ''' <summary>
    ''' The events are Shared, so every attached handler receives progress from every conversion in
    ''' the process, whichever caller started it.
    ''' </summary>
    Public Delegate Sub BeginToTableEventHandler(RowCount As Integer)
    Public Shared Event BeginToTable As BeginToTableEventHandler

    Public Delegate Sub EndToTableEventHandler(RowCount As Integer)
    Public Shared Event EndToTable As EndToTableEventHandler

    Public Delegate Sub RowAddedEventHandler(RowCount As Integer, Current As Integer)
    Public Shared Event RowAdded As RowAddedEventHandler

    ''' <summary>
    ''' These raisers let code outside the class fire the same shared events, for example to report
    ''' progress from its own loop.
    ''' </summary>
    Public Shared Sub OnBeginToTable(RowCount As Integer)
        RaiseEvent BeginToTable(RowCount)
    End Sub
    Public Shared Sub OnRowAdded(RowCount As Integer, Current As Integer)
        RaiseEvent RowAdded(RowCount, Current)
    End Sub
    Public Shared Sub OnEndToTable(RowCount As Integer)
        RaiseEvent EndToTable(RowCount)
    End Sub

    ''' <summary>
    ''' Walks the source with MoveFirst and MoveNext. When both Fields and FieldMap are given, the
    ''' map wins for the columns and for the data.
    ''' </summary>
    Public Shared Function SdoRecordToTable(SdoRecordObject As Object, Optional ByVal Fields() As String = Nothing, Optional ByVal FieldMap As Hashtable = Nothing) As DataTable

        Dim DT As New DataTable
        Dim RowCount As Integer

        ' The map's keys are source field names and its values are column names. Column order
        ' follows the Hashtable's key enumeration, which is not insertion order.
        If FieldMap IsNot Nothing Then ' Add columns to DT using user defined field map.
            For Each FieldName As String In FieldMap.Keys
                DT.Columns.Add(FieldMap.Item(FieldName))
            Next
        ElseIf Fields IsNot Nothing Then ' Add columns to DT as specified in Fields array.
            For Each Field As String In Fields
                DT.Columns.Add(Field)
            Next
        Else ' Add columns to DT for every column in the SDO Object
            For Each Field In SdoRecordObject.Fields
                DT.Columns.Add(Field.Name)
            Next
        End If

        RowCount = SdoRecordObject.Count
        ' The source must be on its first record because the Do loop reads the current record
        ' before it calls MoveNext, and a False result from MoveNext ends the loop.
        SdoRecordObject.MoveFirst()
        RaiseEvent BeginToTable(RowCount)
        ' This empty check is needed because a Do...Loop While body runs once before its test, so
        ' without it an empty source would still be read once.
        If RowCount = 0 Then ' No records, so no rows are added.
        ElseIf FieldMap IsNot Nothing Then ' Add data to DT using user defined field map.
            Do
                Dim NewRow As DataRow = DT.NewRow
                For Each SdoFieldName As String In FieldMap.Keys
                    NewRow.Item(FieldMap.Item(SdoFieldName)) = SdoRecordObject.Fields.Item(SdoFieldName).Value
                Next
                DT.Rows.Add(NewRow)
                ' The second argument is the running row total, so with 3 records handlers see
                ' (3,1), (3,2), (3,3).
                RaiseEvent RowAdded(RowCount, DT.Rows.Count)
            Loop While SdoRecordObject.MoveNext
        Else ' Add data to DT where DT column names are the same as the SDO field names.
            ' With a Fields list and no map, each listed name must also be a field on the source,
            ' because the column name is used to look up the value.
            Do
                Dim NewRow As DataRow = DT.NewRow
                For Each Column As DataColumn In DT.Columns
                    NewRow.Item(Column.ColumnName) = SdoRecordObject.Fields.Item(Column.ColumnName).Value
                Next
                DT.Rows.Add(NewRow)
                RaiseEvent RowAdded(RowCount, DT.Rows.Count)
            Loop While SdoRecordObject.MoveNext
        End If
        RaiseEvent EndToTable(RowCount)
        Return DT
    End Function

    ''' <summary>
    ''' Builds the same table as SdoRecordToTable, but fetches records by position with read instead
    ''' of moving a cursor.
    ''' </summary>
    Public Shared Function SdoFileToTable(SdoRecordObject As Object, Optional ByVal Fields() As String = Nothing, Optional ByVal FieldMap As Hashtable = Nothing) As DataTable
        Dim DT As New DataTable
        Dim RowCount As Integer

        If FieldMap IsNot Nothing Then ' Add columns to DT using user defined field map.
            For Each FieldName As String In FieldMap.Keys
                DT.Columns.Add(FieldMap.Item(FieldName))
            Next
        ElseIf Fields IsNot Nothing Then ' Add columns to DT as specified in Fields array.
            For Each Field As String In Fields
                DT.Columns.Add(Field)
            Next
        Else ' Add columns to DT for every column in the SDO Object
            For Each Field In SdoRecordObject.Fields
                DT.Columns.Add(Field.Name)
            Next
        End If

        RowCount = SdoRecordObject.Count
        RaiseEvent BeginToTable(RowCount)
        If FieldMap IsNot Nothing Then
            ' Positions are 1-based, so a Count of 0 skips the loop and a Count of 5 reads
            ' positions 1 to 5.
            For i As Integer = 1 To RowCount ' Add data to DT using user defined field map.
                SdoRecordObject.read(i)
                Dim NewRow As DataRow = DT.NewRow
                For Each SdoFieldName As String In FieldMap.Keys
                    NewRow.Item(FieldMap.Item(SdoFieldName)) = SdoRecordObject.Fields.Item(SdoFieldName).Value
                Next
                DT.Rows.Add(NewRow)
                RaiseEvent RowAdded(RowCount, DT.Rows.Count)
            Next
        Else ' Add data to DT where DT column names are the same as the SDO field names.
            For i As Integer = 1 To RowCount
                SdoRecordObject.read(i)
                Dim NewRow As DataRow = DT.NewRow
                For Each Column As DataColumn In DT.Columns
                    NewRow.Item(Column.ColumnName) = SdoRecordObject.Fields.Item(Column.ColumnName).Value
                Next
                DT.Rows.Add(NewRow)
                RaiseEvent RowAdded(RowCount, DT.Rows.Count)
            Next
        End If
        RaiseEvent EndToTable(RowCount)
        Return DT
    End Function

    ''' <summary>
    ''' Path may name the setup file itself or a folder that contains setup.dta. The file path is
    ''' tried first.
    ''' </summary>
    Public Shared Function GetDataVersion(Path As String) As Integer
        Dim SetupFilePath As String = ""
        If IO.File.Exists(Path) Then
            SetupFilePath = Path
        ElseIf IO.File.Exists(IO.Path.Combine(Path, "setup.dta")) = True Then
            SetupFilePath = IO.Path.Combine(Path, "setup.dta")
        End If
        If (SetupFilePath <> "") Then
            Dim FI As New IO.FileInfo(SetupFilePath)
            ' Only the exact lengths listed here are recognized. For example, a 10473-byte file
            ' returns 11, and any length not listed falls through to 0, as does a missing file.
            Select Case FI.Length
                Case 6095 : Return 8 ' Sage50 V8 
                Case 6148 : Return 9 ' Sage50 V9 
                Case 6207 : Return 10 ' Sage50 V10 
                Case 10473 : Return 11 ' Sage50 V11
                Case 10640 : Return 12 ' Sage50 V12
                Case 10745 : Return 13 ' Sage50 V13
                Case 11076 : Return 14 ' Sage50 2008 v14
                Case 11223 : Return 15 ' Sage50 2009 v15
                Case 11389 : Return 16 ' Sage50 2010 v16
                Case 13100 : Return 17 ' Sage50 2011 v17
                Case 14496 : Return 18 ' Sage50 2012 v18 
                Case 20985 : Return 21 ' Sage50 2015 v21 
                Case 21426 : Return 22 ' Sage50 2016 v22
                Case 21481 : Return 23 ' Sage50 2017 v23
                Case 22340 : Return 19 ' Sage50 2013 v19
                Case 22381 : Return 20 ' Sage50 2014 v20
                Case 22399 : Return 24 ' Sage50 2018 v24
                Case 22817 : Return 25 ' sage50 2019 v25 
                Case 22836 : Return 26 ' sage50 2020 v26
                Case 23618 : Return 27 ' Sage50 2021 v27  
                Case 24654 : Return 28 ' Sage50 2022 v28
                Case 32606 : Return 29 ' Sage50 2023 v29
                Case 33501 : Return 30 ' Sage50 2024 v30

            End Select

        End If
        Return 0
    End Function

    ''' <summary>
    ''' Composes the two lookups, so an unrecognized or missing file yields "0".
    ''' </summary>
    Public Shared Function GetDataVersionName(Path As String) As String
        Return GetDataVersionName(GetDataVersion(Path))
    End Function

    ''' <summary>
    ''' Versions 13 and above give a year label, and 8 to 12 return the number itself. Anything
    ''' else, including the 0 for an unrecognized file, returns "0".
    ''' </summary>
    Public Shared Function GetDataVersionName(Version As Integer) As String

        Select Case Version

            Case 30 : Return "2024"
            Case 29 : Return "2023"
            Case 28 : Return "2022"
            Case 27 : Return "2021"
            Case 26 : Return "2020"
            Case 25 : Return "2019"
            Case 24 : Return "2018"
            Case 23 : Return "2017"
            Case 22 : Return "2016"
            Case 21 : Return "2015"
            Case 20 : Return "2014"
            Case 19 : Return "2013"
            Case 18 : Return "2012"
            Case 17 : Return "2011"
            Case 16 : Return "2010"
            Case 15 : Return "2009"
            Case 14 : Return "2008"
            Case 13 : Return "2007"
            Case 12 : Return "12"
            Case 11 : Return "11"
            Case 10 : Return "10"
            Case 9 : Return "9"
            Case 8 : Return "8"
        End Select
        Return "0"
    End Function

    ''' <summary>
    ''' Produces one row per folder found under SearchPath, with a lower-cased path and the name
    ''' read from that folder's setup file.
    ''' </summary>
    Public Shared Function GetCompanyList(SearchPath As String, Optional AppendVersionName As Boolean = False) As DataTable
        Dim DT As New DataTable("Companies")
        DT.Columns.Add("CompanyName")
        DT.Columns.Add("CompanyPath")
        Dim CoList As New ArrayList
        ' A blank or whitespace search path skips the search and returns an empty table that still
        ' has both columns.
        If SearchPath.Trim <> "" Then FindSageAccDateFolders(SearchPath, CoList)
        For Each Folder As String In CoList
            Dim SetupPath As String = Folder
            Dim SetupFilePath As String = IO.Path.Combine(SetupPath, "setup.dta")
            If IO.File.Exists(SetupFilePath) Then
                Dim Row As DataRow = DT.NewRow
                Row.Item("CompanyPath") = SetupPath.ToLower
                Row.Item("CompanyName") = GetCompanyName(SetupPath, AppendVersionName)
                DT.Rows.Add(Row)
            End If
        Next
        Return DT
    End Function
    Public Shared Function GetCompanyName(AccDataDir As String, Optional AppendVersionName As Boolean = False) As String
        Dim CompanyName As String = ""
        Dim SetupFilePath As String = IO.Path.Combine(AccDataDir, "setup.dta")
        If IO.File.Exists(SetupFilePath) Then

            ' Skips the first three bytes, then reads up to 60 bytes. Bytes a short read leaves
            ' unfilled stay zero and become spaces below, so the Trim removes them.
            Dim BS As IO.FileStream = IO.File.OpenRead(SetupFilePath)
            BS.ReadByte() : BS.ReadByte() : BS.ReadByte()
            Dim Buffer(59) As Byte
            BS.Read(Buffer, 0, Buffer.Length)
            BS.Close() : BS.Dispose()
            ' Remove characters less than 32
            For i As Integer = Buffer.GetLowerBound(0) To Buffer.GetUpperBound(0)
                If Buffer(i) < 32 Then Buffer(i) = 32
            Next
            ' For example, the bytes for "Acme" followed by zero bytes decode to "Acme" and
            ' trailing spaces, which trims to "Acme".
            CompanyName = New System.Text.UTF8Encoding().GetString(Buffer).Trim

            If AppendVersionName Then CompanyName = CompanyName & " v" & GetDataVersionName(SetupFilePath)
        End If
        ' Runs of non-ASCII characters are stripped from the final text, including the appended
        ' version label. A missing setup file gives an empty string.
        Return System.Text.RegularExpressions.Regex.Replace(CompanyName, "[^\u0000-\u007F]+", String.Empty)
    End Function

    ''' <summary>
    ''' Adds to Results and returns that same list, so the recursive calls all fill one list.
    ''' </summary>
    Public Shared Function FindSageAccDateFolders(Path As String, Results As ArrayList) As ArrayList
        Try
            Dim DI As New IO.DirectoryInfo(Path)
            Dim CompanyFile As String = IO.Path.Combine(Path, "setup.dta")
            ' On recursive calls this never matches, because a parent recurses only into
            ' subfolders without setup.dta. The check matters for the top-level folder.
            If IO.File.Exists(CompanyFile) Then
                Results.Add(Path)
            End If
            'Continue Search
            'Search Subfolders
            For Each SubFolder As String In IO.Directory.GetDirectories(Path)
                ' A subfolder that holds setup.dta is recorded and not searched further, so
                ' company folders nested inside it are not found.
                If IO.File.Exists(IO.Path.Combine(New IO.DirectoryInfo(SubFolder).FullName, "setup.dta")) Then
                    Results.Add(SubFolder)
                Else
                    Results = FindSageAccDateFolders(SubFolder, Results)
                End If
            Next
        Catch ex As Exception
            ' Any error, such as a folder that cannot be listed, shows a message box and ends the
            ' search at this level. Folders already added stay in the list.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")

        End Try

        Return Results
    End Function

End Class
