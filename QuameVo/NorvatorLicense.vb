Imports System.ComponentModel
Imports RestSharp
''' <summary>
''' Subscription outcomes are listed in the enum, and NorvatorLicense wraps one typed LicensesRow
''' from LicensingData, with each property reading and writing that row directly so that edits go
''' into the provider's DataSet. HasChanges reports whether the row differs from its last accepted
''' state. The licence file lives at a path built from ApplicationName. Remove deletes that file,
''' and SaveToFileSystem hands the row to Module1 for writing. Deactivate posts the serial number,
''' application and machine hash to the REST service and removes the local file only when the server
''' reports success.
''' </summary>
Public Enum SubscriptionStatusList As Integer
    NotFound
    Valid
    Expired
    Disabled
    HashError
    Developer
End Enum


Public Class NorvatorLicense
    Inherits License

    Private type As Type = Nothing
    ''' <summary>
    ''' Backing row: every data property goes through it, so it must belong to a LicensingData
    ''' table; the provider supplies the first Licenses row.
    ''' </summary>
    Private DRow As LicensingData.LicensesRow

    Public Sub New(ByVal type As Type, ByVal DRow As LicensingData.LicensesRow)

        Me.type = type
        Me.DRow = DRow

    End Sub

    ''' <summary>
    ''' Plain auto-property held only in this object, so setting it never affects HasChanges.
    ''' </summary>
    Public Property ServerDate As Date

    Public ReadOnly Property HasChanges As Boolean
        Get
            ' Added, Modified, Deleted and Detached all count as changes. A trial row created by
            ' the provider stays Added, and a default filled in after AcceptChanges marks the row
            ' Modified.
            Return (DRow.RowState <> DataRowState.Unchanged)
        End Get
    End Property


    Public Overrides ReadOnly Property LicenseKey() As String

        Get
            Return SerialNumber
        End Get

    End Property

    Public Property SerialNumber As String
        Get
            Return DRow.SerialNumber
        End Get
        Set(value As String)
            DRow.SerialNumber = value
        End Set
    End Property

    Public Property ApplicationName As String
        Get
            Return DRow.Application
        End Get
        Set(value As String)
            DRow.Application = value
        End Set
    End Property

    Public Property MachineHash As String
        Get
            Return DRow.MachineHash
        End Get
        Set(value As String)
            DRow.MachineHash = value
        End Set
    End Property

    Public Property RegisteredToName As String
        Get
            Return DRow.RegisteredToName
        End Get
        Set(value As String)
            DRow.RegisteredToName = value
        End Set
    End Property

    Public Property RegisteredToCompany As String
        Get
            Return DRow.RegisteredToCompany
        End Get
        Set(value As String)
            DRow.RegisteredToCompany = value
        End Set
    End Property

    Public Property Expires As Date
        Get
            ' The cell is checked through Item first, so a missing expiry never goes through the
            ' typed accessor. Returning Nothing from a Date property yields Date.MinValue.
            If DRow.Item("Expires") Is DBNull.Value Then
                Return Nothing
            Else
                Return DRow.Expires
            End If
        End Get
        Set(value As Date)
            DRow.Expires = value
        End Set
    End Property

    Public Property IsTrial As Boolean
        Get
            Return DRow.IsTrial
        End Get
        Set(value As Boolean)
            DRow.IsTrial = value
        End Set
    End Property

    Public Property CanConnect As Boolean
        Get
            Return DRow.CanConnect
        End Get
        Set(value As Boolean)
            DRow.CanConnect = value
        End Set
    End Property

    Public Property SubscriptionDisabled As Boolean
        Get
            Return DRow.SubscriptionDisabled
        End Get
        Set(value As Boolean)
            DRow.SubscriptionDisabled = value
        End Set
    End Property

    Public Property SubscriptionDisabledReason As String
        Get
            Return DRow.SubscriptionDisabledReason
        End Get
        Set(value As String)
            DRow.SubscriptionDisabledReason = value
        End Set
    End Property

    Public Property IsValid As Boolean
        Get
            Return DRow.IsValid
        End Get
        Set(value As Boolean)
            DRow.IsValid = value
        End Set
    End Property

    Public ReadOnly Property IsDeveloperEdition As Boolean
        Get
            ' The prefix test ignores case, so "dev-42" counts. A Nothing serial compares equal to
            ' "" in VB, which returns False before ToUpper is called.
            Return (DRow.SerialNumber <> "" AndAlso DRow.SerialNumber.ToUpper().StartsWith("DEV-"))
        End Get
    End Property

    Public Property ShowRegisterForm As Boolean
        Get
            Return DRow.ShowRegisterForm
        End Get
        Set(value As Boolean)
            DRow.ShowRegisterForm = value
        End Set
    End Property

    Public Property SubscriptionID As Integer
        Get
            Return DRow.SubscriptionID
        End Get
        Set(value As Integer)
            DRow.SubscriptionID = value
        End Set
    End Property

    Public Property LastConnectionDate As Date
        Get
            Return DRow.LastConnectionDate
        End Get
        Set(value As Date)
            DRow.LastConnectionDate = value
        End Set
    End Property

    Default Public Overloads ReadOnly Property Value(ByVal Key As String) As Object
        Get
            ' Gives the raw cell, which may be DBNull. Key must be an existing column name of the
            ' row.
            Return DRow.Item(Key)
        End Get
    End Property

    Public Sub Remove()
        ' With ApplicationName "App" this is CommonApplicationData\norvator\App\App.wlf. The
        ' provider's LoadLicenceData and ClearLicenceData build the same path, so all three must
        ' stay in step.
        Dim filename As String = IO.Path.Combine(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "norvator" & "\" & ApplicationName), ApplicationName & ".wlf")

        ' Deletion errors are not caught here and reach the caller.
        If IO.File.Exists(filename) Then
            IO.File.Delete(filename)
        End If

    End Sub


    Public Sub SaveToFileSystem()

        Module1.SaveToFileSystem(DRow)

    End Sub

    Public Function DaysRemaining() As Integer

        If DRow.Item("Expires") IsNot DBNull.Value Then
            ' A missing or past expiry both give 0.
            If DRow.Expires <= Date.Now Then Return 0
            ' TimeSpan.Days truncates. For example, an expiry 36 hours ahead gives 1.5 days, which
            ' is reported as 1.
            Return DRow.Expires.Subtract(Date.Now).Days
        End If
        Return 0


    End Function

    Public Function Deactivate(ByRef ResultText As String) As Boolean

        Dim client As New RestClient(My.Settings.RestUrl)

        ' When a shared proxy is configured on LicenseManager, it is used for this call.
        If LicenseManager.ProxyServer IsNot Nothing Then
            client.Proxy = LicenseManager.ProxyServer
        End If

        Dim request As New RestSharp.RestRequest(My.Settings.RestUrl & "\deactivate", DataFormat.Json)
        request.Method = Method.POST

        ' These three values identify the licence and machine to the server.
        request.AddParameter("SerialNumber", SerialNumber)
        request.AddParameter("Application", ApplicationName)
        request.AddParameter("MachineHash", MachineHash)

        Dim sub1 As Subscription

        Dim response As IRestResponse = client.Execute(request)

        ' When deserialization yields Nothing, ResultText keeps the caller's value and the method
        ' returns False.
        sub1 = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Subscription)(response.Content)

        If sub1 IsNot Nothing Then
            ResultText = sub1.ResultText
        End If


        ' Only a successful server reply deletes the local file. DRow itself stays in memory
        ' unchanged.
        If sub1 IsNot Nothing AndAlso sub1.Success Then
            Remove()
            Return True

        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' The row belongs to the provider's DataSet, so nothing is released here.
    ''' </summary>
    Public Overrides Sub Dispose()

    End Sub
End Class
