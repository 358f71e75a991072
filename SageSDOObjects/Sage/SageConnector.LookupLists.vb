' Builds lookup lists from Sage data as DataTables, each with a key column and a display-name
' column, in two families. The SDO versions read records one at a time through CreateObject and
' report progress through [Shared].OnBeginToTable, OnRowAdded and OnEndToTable. The ODBC versions
' run a fixed SELECT through OdbcFill and take their column names from the query. Every lookup
' function takes DisplayCombined, which puts the key in front of the display name, and ends with
' AcceptChanges so the returned rows carry no pending edits. A small name and path pair class, a
' Dispose that disconnects the workspace, and two connection delegate types sit alongside.
Imports System.IO

Namespace Sage

    Partial Public Class SageConnector

        ''' <summary>
        ''' Plain name and path pair filled by the constructor. It is a separate type from the
        ''' top-level CompanyInfo used by DataCache, which is a table dictionary with only a
        ''' CompanyPath field.
        ''' </summary>
        Public Class CompanyInfo
            Private i_CompanyName As String = ""
            Private i_CompanyPath As String = ""

            Public Sub New(ByVal Name As String, ByVal Path As String)
                i_CompanyName = Name
                i_CompanyPath = Path
            End Sub

            Public Property CompanyName() As String
                Get
                    Return i_CompanyName
                End Get
                Set(ByVal Value As String)
                    i_CompanyName = Value
                End Set
            End Property

            Public Property CompanyPath() As String
                Get
                    Return i_CompanyPath
                End Get
                Set(ByVal Value As String)
                    i_CompanyPath = Value
                End Set
            End Property
        End Class

        ''' <summary>
        ''' VALUE is the record position cnt, not a field read from the record. With
        ''' DisplayCombined, a third category named Tools gets NAME "3 Tools".
        ''' </summary>
        Public Function GetStockCategories(Optional ByVal DisplayCombined As Boolean = False) As DataTable
            Dim RetTable As New DataTable("StockCategory")
            RetTable.Columns.Add("VALUE")
            RetTable.Columns.Add("NAME")

            ' A Count of zero skips the loop and returns the two columns with no rows.
            Dim rec = CreateObject("StockCategory")
            Dim RecCount As Integer = rec.Count
            ' Progress is reported with the total before the loop, with the total and rows so far
            ' after each add, and with the total at the end.
            [Shared].OnBeginToTable(RecCount)

            For cnt As Integer = 1 To RecCount
                ' Records are read by 1-based position, so the loop runs from 1 to RecCount
                ' inclusive.
                rec.read(cnt)
                Dim NewRow = RetTable.NewRow
                NewRow.Item("VALUE") = cnt
                If DisplayCombined = True Then
                    NewRow.Item("NAME") = NewRow.Item("VALUE") & " " & rec.Fields.Item("NAME").Value
                Else
                    NewRow.Item("NAME") = rec.Fields.Item("NAME").Value
                End If
                RetTable.Rows.Add(NewRow)
                [Shared].OnRowAdded(RecCount, RetTable.Rows.Count)
            Next
            ' Marks every added row Unchanged, so callers that check RowState see a freshly loaded
            ' table.
            RetTable.AcceptChanges()
            [Shared].OnEndToTable(RecCount)

            Return RetTable
        End Function

        Public Function GetStockCategoriesODBC(Optional ByVal DisplayCombined As Boolean = False) As DataTable
            Dim RetTable As New DataTable("StockCategory")
            ' Columns come from the query, so this table has NUMBER and NAME instead of the VALUE
            ' and NAME of the SDO version.
            OdbcFill("SELECT NUMBER,NAME FROM STOCK_CAT", RetTable)

            If DisplayCombined = True Then
                For Each row As DataRow In RetTable.Rows
                    row("NAME") = row("NUMBER") & " " & row("NAME")
                Next
            End If
            ' Needed here because the DisplayCombined loop leaves the rewritten rows in the
            ' Modified state.
            RetTable.AcceptChanges()

            Return RetTable
        End Function

        Public Function GetPriceListsODBC(Optional ByVal DisplayCombined As Boolean = False) As DataTable
            Dim RetTable As New DataTable("PriceLists")
            ' Only rows with TYPE 'P' are returned, and the aliases rename the columns to Value
            ' and Text.
            OdbcFill("SELECT PRICING_REF As 'Value',NAME As 'Text' FROM PRICE_LIST WHERE TYPE = 'P'", RetTable)

            If DisplayCombined = True Then
                For Each row As DataRow In RetTable.Rows
                    ' Uses a colon separator, unlike the other lists: Value A and Text Retail give
                    ' "A: Retail".
                    row("Text") = row("Value") & ": " & row("Text")
                Next
            End If
            RetTable.AcceptChanges()

            Return RetTable
        End Function

        Public Function GetDepartmentsODBC(Optional ByVal DisplayCombined As Boolean = False) As DataTable
            Dim RetTable As New DataTable("DepartmentData")
            OdbcFill("SELECT NUMBER,NAME FROM DEPARTMENT", RetTable)

            If DisplayCombined = True Then
                For Each row As DataRow In RetTable.Rows
                    row("NAME") = row("NUMBER") & " " & row("NAME")
                Next
            End If
            RetTable.AcceptChanges()

            Return RetTable
        End Function

        Public Function GetCurrenciesODBC(Optional ByVal DisplayCombined As Boolean = False) As DataTable
            Dim RetTable As New DataTable("CurrencyData")
            ' NUMBER is fetched as well, but only CODE is used for the combined name: CODE EUR and
            ' NAME Euro give "EUR Euro".
            OdbcFill("SELECT CODE,NUMBER,NAME FROM CURRENCY", RetTable)

            If DisplayCombined = True Then
                For Each row As DataRow In RetTable.Rows
                    row("NAME") = row("CODE") & " " & row("NAME")
                Next
            End If
            RetTable.AcceptChanges()

            Return RetTable
        End Function

        ''' <summary>
        ''' CODE holds the record position cnt rather than a field read from the record, so its
        ''' values differ from the CODE column of GetCurrenciesODBC.
        ''' </summary>
        Public Function GetCurrencies(Optional ByVal DisplayCombined As Boolean = False) As DataTable
            Dim RetTable As New DataTable("CurrencyData")
            RetTable.Columns.Add("CODE")
            RetTable.Columns.Add("NAME")

            Dim rec = CreateObject("CurrencyData")
            Dim RecCount As Integer = rec.Count
            [Shared].OnBeginToTable(RecCount)

            For cnt As Integer = 1 To RecCount
                rec.read(cnt)
                Dim NewRow = RetTable.NewRow
                NewRow.Item("CODE") = cnt
                If DisplayCombined = True Then
                    NewRow.Item("NAME") = NewRow.Item("CODE") & " " & rec.Fields.Item("NAME").Value
                Else
                    NewRow.Item("NAME") = rec.Fields.Item("NAME").Value
                End If
                RetTable.Rows.Add(NewRow)
                [Shared].OnRowAdded(RecCount, RetTable.Rows.Count)
            Next
            RetTable.AcceptChanges()
            [Shared].OnEndToTable(RecCount)

            Return RetTable
        End Function

        ''' <summary>
        ''' One row per country record: COUNTRY_CODE from its CODE field and COUNTRY_NAME from NAME
        ''' (with the code in front when DisplayCombined).
        ''' </summary>
        Public Function GetCountryList(Optional ByVal DisplayCombined As Boolean = False) As DataTable
            Dim RetTable As New DataTable("CountryCodes")
            RetTable.Columns.Add("COUNTRY_CODE")
            RetTable.Columns.Add("COUNTRY_NAME")

            Dim rec = CreateObject("CountryCodeRecord")
            Dim RecCount As Integer = rec.Count
            [Shared].OnBeginToTable(RecCount)

            For cnt As Integer = 1 To RecCount
                rec.read(cnt)
                Dim NewRow = RetTable.NewRow
                ' Unlike stock categories and currencies, the key here is a record field, not the
                ' loop position.
                NewRow.Item("COUNTRY_CODE") = rec.Fields.Item("CODE").Value
                If DisplayCombined = True Then
                    NewRow.Item("COUNTRY_NAME") = NewRow.Item("COUNTRY_CODE") & " " & rec.Fields.Item("NAME").Value
                Else
                    NewRow.Item("COUNTRY_NAME") = rec.Fields.Item("NAME").Value
                End If
                RetTable.Rows.Add(NewRow)
                [Shared].OnRowAdded(RecCount, RetTable.Rows.Count)
            Next
            RetTable.AcceptChanges()
            [Shared].OnEndToTable(RecCount)

            Return RetTable
        End Function

        Public Function GetDepartments(Optional ByVal DisplayCombined As Boolean = False) As DataTable
            Dim RetTable As New DataTable("DepartmentData")
            RetTable.Columns.Add("DEPT_REF")
            RetTable.Columns.Add("NAME")

            Dim rec = CreateObject("DepartmentData")
            Dim RecCount As Integer = rec.Count
            [Shared].OnBeginToTable(RecCount)

            For cnt As Integer = 1 To rec.Count
                rec.read(cnt)
                Dim NewRow = RetTable.NewRow
                ' From Version 13 upward the key is read from the record's DEPT_REF field. Below
                ' that the record position is used, so the fifth record gets DEPT_REF 5.
                If Me.Version >= 13 Then
                    NewRow.Item("DEPT_REF") = rec.Fields.Item("DEPT_REF").Value
                Else
                    NewRow.Item("DEPT_REF") = cnt
                End If
                If DisplayCombined = True Then
                    NewRow.Item("NAME") = NewRow.Item("DEPT_REF") & " " & rec.Fields.Item("NAME").Value
                Else
                    NewRow.Item("NAME") = rec.Fields.Item("NAME").Value
                End If
                RetTable.Rows.Add(NewRow)
                [Shared].OnRowAdded(RecCount, RetTable.Rows.Count)
            Next
            RetTable.AcceptChanges()
            [Shared].OnEndToTable(RecCount)

            Return RetTable
        End Function

        Public Function GetTaxCodes(Optional ByVal DisplayCombined As Boolean = False) As DataTable
            Dim RetTable As New DataTable("TaxCodes")
            RetTable.Columns.Add("VALUE")
            RetTable.Columns.Add("NAME")
            RetTable.Columns.Add("RATE")

            ' Tax codes are not separate records: record 1 of ControlData holds all of them as
            ' numbered fields.
            Dim rec = CreateObject("ControlData")
            ' The total is a fixed 100 because the loop always produces codes 0 to 99, whatever
            ' their contents.
            [Shared].OnBeginToTable(100)
            rec.read(1)

            For cnt As Integer = 0 To 99
                Dim NewRow = RetTable.NewRow
                NewRow.Item("VALUE") = cnt
                ' Field names are built from the index, so cnt 5 reads T5_RATE and T5_DESCRIPTION.
                NewRow.Item("RATE") = rec.Fields.Item("T" & cnt & "_RATE").Value
                If DisplayCombined = True Then
                    ' Combined names put T before the number: code 5 with description Standard
                    ' gives "T5 Standard".
                    NewRow.Item("NAME") = "T" & NewRow.Item("VALUE") & " " & rec.Fields.Item("T" & cnt & "_DESCRIPTION").Value
                Else
                    NewRow.Item("NAME") = rec.Fields.Item("T" & cnt & "_DESCRIPTION").Value
                End If
                RetTable.Rows.Add(NewRow)
                [Shared].OnRowAdded(100, RetTable.Rows.Count)
            Next
            RetTable.AcceptChanges()
            [Shared].OnEndToTable(100)

            Return RetTable
        End Function

        Public Function GetTaxCodesODBC(Optional ByVal DisplayCombined As Boolean = False) As DataTable
            Dim RetTable As New DataTable("TaxCodes")
            OdbcFill("SELECT TAX_CODE,DESCRIPTION FROM TAX_CODE", RetTable)

            For Each row As DataRow In RetTable.Rows
                ' Replace removes every T character, so T9 becomes 9, matching the numeric VALUE
                ' of the SDO version.
                row.Item("TAX_CODE") = CStr("" & row.Item("TAX_CODE")).Replace("T", "")
            Next

            If DisplayCombined = True Then
                For Each row As DataRow In RetTable.Rows
                    ' The T is added back only for display. Trim drops the trailing space left
                    ' when DESCRIPTION is empty, so "T9 " becomes "T9".
                    row.Item("DESCRIPTION") = CStr("T" & row.Item("TAX_CODE") & " " & row.Item("DESCRIPTION")).Trim
                Next
            End If
            RetTable.AcceptChanges()

            Return RetTable
        End Function

        ''' <summary>
        ''' Disconnects only when a workspace exists and IsConnected is set, then drops the
        ''' workspace and engine references. A second call finds both Nothing and skips every step.
        ''' </summary>
        Public Sub Dispose()
            If i_Workspace IsNot Nothing Then
                If Me.IsConnected = True Then
                    i_Workspace.Disconnect()
                    Me.IsConnected = False
                End If
                i_Workspace = Nothing
            End If
            If i_SDOEngine IsNot Nothing Then
                i_SDOEngine = Nothing
            End If
        End Sub

        Public Delegate Sub ConnectionClosedEventHandler()
        Public Delegate Sub ConnectionOpenedEventHandler()
    End Class
End Namespace
