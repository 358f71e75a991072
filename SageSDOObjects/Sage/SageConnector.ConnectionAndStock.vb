' Reaches the accounts data in two ways: through the SDO Workspace (Connect, IsValidUser) and
' through an ODBC driver chosen by Version (ConnectWithODBC and the query helpers). It also checks
' stock levels and posts stock adjustments. Setting CompanyPath refreshes Version, which then
' picks both the folder in CreateSageDirectory and the ODBC driver name, so CompanyPath should be
' set before either is used. All ODBC helpers share the single OdbcConnection field and reopen it
' on demand with the stored credentials. Stock methods take a record object that can be reused
' across calls and create one when Nothing is passed; each sets STOCK_CODE and calls Find before
' reading fields.
Imports System.ServiceProcess
Imports SageSDOObjects.Sage
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports System.Data
Imports System.IO
Namespace Sage
Partial Public Class SageConnector


    ''' <summary>
    ''' Makes sure the data folder for the current Version exists. Versions 8 to 13 use Program
    ''' Files, or the 32-bit Program Files folder on a 64-bit OS. Versions 14 to 30 use a yearly
    ''' folder under common application data whose year is Version plus 1994: Version 20 gives
    ''' Sage\Accounts\2014. Any other positive Version, or a Version of zero or below, leaves the
    ''' path as the empty string it starts with.
    ''' </summary>
    Public Sub CreateSageDirectory()

        Dim SageDirectory As Object = ""

        If Not Version <= 0 Then
            Select Case Version
                Case 8, 9, 10, 11, 12, 13

                    If Environment.Is64BitOperatingSystem Then

                        SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), "Sage\Accounts")
                    Else

                        SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "Sage\Accounts")
                    End If
                Case 14
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2008")
                Case 15
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2009")
                Case 16
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2010")
                Case 17
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2011")
                Case 18
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2012")
                Case 19
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2013")
                Case 20
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2014")
                Case 21
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2015")
                Case 22
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2016")
                Case 23
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2017")
                Case 24
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2018")
                Case 25
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2019")
                Case 26
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2020")
                Case 27
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2021")
                Case 28
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2022")
                Case 29
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2023")
                Case 30
                    SageDirectory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Sage\Accounts\2024")
                Case Else
            End Select
        End If


        ' Any exception from CreateDirectory is swallowed, so callers get no sign of failure. A
        ' folder that already exists is left alone.
        If SageDirectory IsNot Nothing Then
            Try
                System.IO.Directory.CreateDirectory(SageDirectory)
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Passes the serial and activation code to the SDO engine together with fixed application
    ''' details, and returns the engine's own answer.
    ''' </summary>
    Public Function Register(Serial As String, ActivationCode As String) As Boolean

        Return SDOEngine.Register(Serial, ActivationCode, "NorvaTor Sage Applications", "NorvaTor.com Ltd", 27)

    End Function

    ''' <summary>
    ''' Setting the path also re-reads Version through GetSageVersion, but only when the folder
    ''' exists. For a missing folder the previous Version stays, and ConnectWithODBC and
    ''' CreateSageDirectory go on using it.
    ''' </summary>
    Public Property CompanyPath As String
        Get
            Return i_CompanyPath
        End Get
        Set(Value As String)
            i_CompanyPath = Value
            If Directory.Exists(Value) Then
                Version = GetSageVersion()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The company name held in the given setup.dta, as [Shared].GetCompanyName reads it.
    ''' </summary>
    Public Function GetCompanyNameFromSetupFile(SetupFile As String) As String
        ' Only the folder that holds the setup file is passed on; the file name itself is dropped.
        Return [Shared].GetCompanyName(IO.Path.GetDirectoryName(SetupFile))
    End Function

    ''' <summary>
    ''' Stored as given. UserName and Password are what the parameterless Connect, ConnectWithODBC
    ''' and IsValidUser overloads send.
    ''' </summary>
    Public Property UserName As String
        Get
            Return i_UserName
        End Get
        Set(Value As String)
            i_UserName = Value

        End Set
    End Property
    Public Property Password As String
        Get
            Return i_Password
        End Get
        Set(Value As String)

            i_Password = Value
        End Set
    End Property

    ''' <summary>
    ''' Uses the stored CompanyPath, UserName and Password, and shows message boxes on failure
    ''' because Silent defaults to False.
    ''' </summary>
    Public Function Connect() As Boolean

        Return Connect(CompanyPath, UserName, Password)

    End Function

    Public Function Connect(Silent As Boolean) As Boolean

        Return Connect(CompanyPath, UserName, Password, Silent)

    End Function

    ''' <summary>
    ''' Steps run in order: register if needed, check the version's service for newer releases,
    ''' validate the user, then open the Workspace. On each failure path LastException is set and
    ''' False is returned. Silent only controls whether message boxes appear. The service check
    ''' reads GetSageVersion afresh for this call, while GetProgramType below is given the Version
    ''' property.
    ''' </summary>
    Public Function Connect(CompanyPath As String, UserName As String, Password As String, Optional Silent As Boolean = False) As Boolean

        If Not IsRegistered Then
            Register()
        End If

        Try

            Dim SageVersion As Integer = GetSageVersion()
            ' From version 22 on, a Windows service named after the version must be running; for
            ' example, Version 22 gives a name ending in v22. A stopped service fails the
            ' connection before any user check. If no such service exists, reading Status throws
            ' and the Catch below reports it.
            If SageVersion >= 22 Then

                Dim ServiceName = $"Sage 50 Accounts Service v{SageVersion}"
                Dim sc As Object = New ServiceController(ServiceName)
                If sc IsNot Nothing Then
                    If sc.Status <> ServiceProcess.ServiceControllerStatus.Running Then
                        LastException = New System.Exception($"Service {ServiceName} is not running")
                        If Not Silent Then MsgBox(LastException.Message)
                        Return False
                    End If
                Else
                        LastException = New System.Exception($"Service {ServiceName} is not inslalled")
                    If Not Silent Then MsgBox(LastException.Message)
                    Return False
                    End If

            End If

            ' An invalid user gets its own message and never reaches Workspace.Connect. For a
            ' valid user, Workspace.Connect is also given this machine's name.
            If Workspace.IsValidUser(CompanyPath, UserName, Password, "RenvozaOrderManager") Then
                IsConnected = Workspace.Connect(CompanyPath, UserName, Password, System.Windows.Forms.SystemInformation.ComputerName)

                ' ProgramType is set and ConnectionOpened raised only after a successful connect.
                ' IsConnected still keeps a False result.
                If IsConnected Then
                    i_ProgramType = GetProgramType(Version)
                    RaiseEvent ConnectionOpened()
                End If

                Return IsConnected

            Else
                LastException = New System.Exception("Specified User Name is invalid.")
                If Not Silent Then MsgBox("Specified User Name is invalid.")
                Return False
            End If

        Catch ex As System.Exception
            ' Any exception lands here. The first box shows the exception's message, the second
            ' the engine's LastError text.
            Me.LastException = ex
            If Not Silent Then
                MsgBox(ex.Message, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Norvator Sage Connector")
                MsgBox(LastError, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Sage Data Objects")
            End If
            Return False
        End Try

    End Function

    Public Function ConnectWithODBC(ReTryAttempts As Integer) As OdbcConnection
        Return ConnectWithODBC(CompanyPath, UserName, Password, ReTryAttempts)
    End Function

    ''' <summary>
    ''' Makes a single attempt, so a failure to open throws straight away.
    ''' </summary>
    Public Function ConnectWithODBC() As OdbcConnection
        Return ConnectWithODBC(CompanyPath, UserName, Password, 1)
    End Function

    ''' <summary>
    ''' Builds a connection string from the driver for Version plus the UID, PWD and DIR keys. It
    ''' then replaces the shared OdbcConnection and opens it, trying up to ReTryAttempts times.
    ''' </summary>
    Public Function ConnectWithODBC(CompanyPath As String, UserName As String, Password As String, ReTryAttempts As Integer) As OdbcConnection

        Dim OdbcSB As New OdbcConnectionStringBuilder

        ' The driver name is a fixed prefix followed by the version number; Version 24 gives a
        ' name ending in v24. A Version outside 8 to 30 leaves Driver unset.
        Select Case Version
            Case 8
                OdbcSB.Driver = "Sage Line 50 v8"
            Case 9
                OdbcSB.Driver = "Sage Line 50 v9"
            Case 10
                OdbcSB.Driver = "Sage Line 50 v10"
            Case 11
                OdbcSB.Driver = "Sage Line 50 v11"
            Case 12
                OdbcSB.Driver = "Sage Line 50 v12"
            Case 13
                OdbcSB.Driver = "Sage Line 50 v13"
            Case 14
                OdbcSB.Driver = "Sage Line 50 v14"
            Case 15
                OdbcSB.Driver = "Sage Line 50 v15"
            Case 16
                OdbcSB.Driver = "Sage Line 50 v16"
            Case 17
                OdbcSB.Driver = "Sage Line 50 v17"
            Case 18
                OdbcSB.Driver = "Sage Line 50 v18"
            Case 19
                OdbcSB.Driver = "Sage Line 50 v19"
            Case 20
                OdbcSB.Driver = "Sage Line 50 v20"
            Case 21
                OdbcSB.Driver = "Sage Line 50 v21"
            Case 22
                OdbcSB.Driver = "Sage Line 50 v22"
            Case 23
                OdbcSB.Driver = "Sage Line 50 v23"
            Case 24
                OdbcSB.Driver = "Sage Line 50 v24"
            Case 25
                OdbcSB.Driver = "Sage Line 50 v25"
            Case 26
                OdbcSB.Driver = "Sage Line 50 v26"
            Case 27
                OdbcSB.Driver = "Sage Line 50 v27"
            Case 28
                OdbcSB.Driver = "Sage Line 50 v28"
            Case 29
                OdbcSB.Driver = "Sage Line 50 v29"
            Case 30
                OdbcSB.Driver = "Sage Line 50 v30"
        End Select

        OdbcSB.Add("UID", UserName)
        OdbcSB.Add("PWD", Password)
        OdbcSB.Add("DIR", CompanyPath)

        ' An open connection is closed before it is replaced. One that exists but is not open is
        ' replaced without a Close call.
        If OdbcConnection IsNot Nothing Then
            If OdbcConnection.State = ConnectionState.Open Then
                OdbcConnection.Close()
                OdbcConnection = Nothing
            End If
        End If
        OdbcConnection = New OdbcConnection(OdbcSB.ConnectionString)

        ' Each failed Open waits one second before the next try, and the last failure is rethrown.
        ' With ReTryAttempts of 3, the tries start at about 0, 1 and 2 seconds. A value below 1
        ' skips the loop and returns the connection unopened.
        For I As Integer = 1 To ReTryAttempts
            Try
                OdbcConnection.Open()
                ' ConnectionOpened fires once for the successful open, and the Exit For below then
                ' ends the loop.
                RaiseEvent ConnectionOpened()
            Catch ex As Exception
                If I = ReTryAttempts Then
                    Throw ex
                Else
                    Threading.Thread.Sleep(1000)
                    Continue For
                End If
            End Try
            Exit For
        Next

        Return OdbcConnection

    End Function


    ''' <summary>
    ''' The result passes straight through from Workspace.GetCompanies. It is typed as Object
    ''' because no return type is declared.
    ''' </summary>
    Public Function GetCompanies(SearchPath As String)

        Return Workspace.GetCompanies(SearchPath)

    End Function

    Public Function IsValidUser() As Boolean

        Return IsValidUser(CompanyPath, UserName, Password)

    End Function

    ''' <summary>
    ''' Rows come from OdbcFill, so a closed connection is reopened first.
    ''' </summary>
    Public Function OdbcGetData(SQL As String) As DataTable

        Dim Tbl As New DataTable
        OdbcFill(SQL, Tbl)

        Return Tbl

    End Function

    ''' <summary>
    ''' Returns an empty table that carries only the column layout the query would produce.
    ''' </summary>
    Public Function FillSchema(SQL As String) As DataTable

        Dim Tbl As New DataTable
        FillSchema(SQL, Tbl)

        Return Tbl
    End Function


    Public Sub FillSchema(SQL As String, Tbl As DataTable)

        ' The connection is reopened lazily with a single
        ' attempt using the current CompanyPath, UserName and Password; the other ODBC helpers
        ' below follow the same rule.
        If Me.OdbcConnection Is Nothing OrElse Me.OdbcConnection.State = ConnectionState.Closed Then
            ConnectWithODBC()
        End If
        Dim Da As New OdbcDataAdapter(SQL, Me.OdbcConnection)
        ' SchemaType.Source keeps the data source's own column names and types without applying
        ' table mappings. No data rows are read.
        Da.FillSchema(Tbl, SchemaType.Source)

    End Sub

    Public Sub OdbcFill(SQL As String, Tbl As DataTable)

        If Me.OdbcConnection Is Nothing OrElse Me.OdbcConnection.State = ConnectionState.Closed Then
            ConnectWithODBC()
        End If
        Dim Da As New OdbcDataAdapter(SQL, Me.OdbcConnection)
        Da.Fill(Tbl)
    End Sub
    ''' <summary>
    ''' Adds the query's rows to the table named TableName in Ds, creating that table if Ds lacks
    ''' it.
    ''' </summary>
    Public Sub OdbcFill(SQL As String, Ds As DataSet, TableName As String)

        If Me.OdbcConnection Is Nothing OrElse Me.OdbcConnection.State = ConnectionState.Closed Then
            ConnectWithODBC()
        End If
        Dim Da As New OdbcDataAdapter(SQL, Me.OdbcConnection)
        Da.Fill(Ds, TableName)
    End Sub

    ''' <summary>
    ''' The reader runs on the shared connection. Passing CommandBehavior.CloseConnection closes
    ''' that connection when the reader closes, and the next helper call then reopens it.
    ''' </summary>
    Public Function ObdcExecuteReader(SQL As String, Optional CmdBehavior As CommandBehavior = CommandBehavior.Default) As OdbcDataReader

        If Me.OdbcConnection Is Nothing OrElse Me.OdbcConnection.State = ConnectionState.Closed Then
            ConnectWithODBC()
        End If


        Dim Cmd As New OdbcCommand(SQL, Me.OdbcConnection)
        Return Cmd.ExecuteReader(CmdBehavior)

    End Function
    ''' <summary>
    ''' Returns the first column of the first row, or Nothing when the query gives no rows.
    ''' </summary>
    Public Function ObdcExecuteScalar(SQL As String) As Object
        If Me.OdbcConnection Is Nothing OrElse Me.OdbcConnection.State = ConnectionState.Closed Then
            ConnectWithODBC()
        End If


        Dim Cmd As New OdbcCommand(SQL, Me.OdbcConnection)
        Return Cmd.ExecuteScalar()
    End Function

    ''' <summary>
    ''' Unlike Connect, this always shows a message box on an exception, since it has no Silent
    ''' option. The Workspace result is converted with Convert.ToBoolean.
    ''' </summary>
    Public Function IsValidUser(CompanyPath As String, UserName As String, Password As String) As Boolean
        If Not IsRegistered Then
            Register()
        End If

        Try
            Return Convert.ToBoolean(Workspace.IsValidUser(CompanyPath, UserName, Password, "RenvozaOrderManager"))

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Sage Data Objects")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns a Product over a new blank stock record, or Nothing when AddNew fails.
    ''' </summary>
    Public Function NewProduct() As Product

        Dim stock = CreateObject("StockRecord")

        If stock.AddNew() Then
            Return New Product(stock)
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Looks up StockCode in the caller's own record, so the returned Product wraps that same
    ''' record object. Returns Nothing when the code is not found.
    ''' </summary>
    Public Function FindProduct(StockRecord As Object, StockCode As String) As Product

        StockRecord.Fields("STOCK_CODE").Value = StockCode

        If StockRecord.Find(False) Then
            Return New Product(StockRecord)
        Else
            Return Nothing
        End If


    End Function

    ''' <summary>
    ''' Unlike FindProduct, this creates its own record and puts it into edit mode before wrapping
    ''' it.
    ''' </summary>
    Public Function EditProduct(StockCode As String) As Product

        Dim StockRecord = CreateObject("StockRecord")
        StockRecord.Fields("STOCK_CODE").Value = StockCode

        If StockRecord.Find(False) Then
            StockRecord.Edit()
            Return New Product(StockRecord)
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Answers False only when the code is found, its ITEM_TYPE equals sdoStockItem, and free stock
    ''' is short. Free stock is QTY_IN_STOCK minus QTY_ALLOCATED. With 10 in stock and 4 allocated,
    ''' wanting 7 gives 6 &lt; 7, so False; wanting 6 gives True. An unknown code, or any other item
    ''' type, answers True.
    ''' </summary>
    Public Function HasSufficientStock(ByVal StockRecord As Object, ByVal StockCode As String, ByVal Quantity As Double) As Boolean

        If StockRecord Is Nothing Then StockRecord = CreateObject("StockRecord")

        StockRecord.Fields.Item("STOCK_CODE").Value = StockCode

        If StockRecord.Find(False) AndAlso CInt(StockRecord.Fields.Item("ITEM_TYPE").Value) = StockItemTypes.sdoStockItem AndAlso CDbl(StockRecord.Fields.Item("QTY_IN_STOCK").Value) - CDbl(StockRecord.Fields.Item("QTY_ALLOCATED").Value) < Quantity Then
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Checks each code by the same rule as the single-code overload, reusing one record, and stops
    ''' at the first shortfall. An empty dictionary answers True.
    ''' </summary>
    Public Function HasSufficientStock(ByVal StockRecord As Object, ByVal StockRequired As Dictionary(Of String, Double)) As Boolean

        If StockRecord Is Nothing Then StockRecord = CreateObject("StockRecord")
        For Each key As String In StockRequired.Keys
            StockRecord.Fields.Item("STOCK_CODE").Value = key
            If StockRecord.Find(False) AndAlso CInt(StockRecord.Fields.Item("ITEM_TYPE").Value) = StockItemTypes.sdoStockItem AndAlso CDbl(StockRecord.Fields.Item("QTY_IN_STOCK").Value) - CDbl(StockRecord.Fields.Item("QTY_ALLOCATED").Value) < StockRequired(key) Then
                Return False
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' An empty dictionary posts nothing and answers True.
    ''' </summary>
    Public Function PostStockAjustmentIn(ByVal ReferenceNumber As String, ByVal StockRecord As Object, ByVal StockLevelChanges As Dictionary(Of String, Double), Optional ByVal IsReturnedGoods As Boolean = False) As Boolean

        If StockRecord Is Nothing Then StockRecord = CreateObject("StockRecord")
        Dim Posted = True
        For Each key As String In StockLevelChanges.Keys
            ' Posts one adjustment per stock code, all under the same reference and returned-goods
            ' flag, reusing one record. A failed code does not stop the rest, but answers False.
            Posted = PostStockAjustmentIn(ReferenceNumber, StockRecord, key, StockLevelChanges(key), IsReturnedGoods) AndAlso Posted

        Next

        Return Posted

    End Function

    ''' <summary>
    ''' Posts one stock adjustment in (or goods returned) for StockCode as a stock transaction under
    ''' ReferenceNumber. False when the code is not found in StockRecord; otherwise the result of
    ''' the transaction's Update.
    ''' </summary>
    Public Function PostStockAjustmentIn(ByVal ReferenceNumber As String, ByVal StockRecord As Object, ByVal StockCode As String, ByVal Quantity As Double, Optional ByVal IsReturnedGoods As Boolean = False) As Boolean

        ' The record only confirms that the code exists. The posting is made on a separate
        ' transaction object.
        If StockRecord Is Nothing Then StockRecord = CreateObject("StockRecord")
        StockRecord.Fields.Item("STOCK_CODE").Value = StockCode
        If Not StockRecord.Find(False) Then Return False

        Dim StockTran = CreateObject("StockTran")
        StockTran.AddNew()
        StockTran.Fields.Item("STOCK_CODE").Value = StockCode
        ' IsReturnedGoods picks between the goods-returned and adjustment-in types. The quantity
        ' is posted as given, with today's date and the caller's reference.
        StockTran.Fields.Item("TYPE").Value = CInt(If(IsReturnedGoods, StockTransactionType.GoodsReturned, StockTransactionType.AdjustmentIn))
        StockTran.Fields.Item("QUANTITY").Value = Quantity
        StockTran.Fields.Item("REFERENCE").Value = ReferenceNumber
        StockTran.Fields.Item("DATE").Value = Date.Today
        Return StockTran.Update()

    End Function

End Class
End Namespace
