''' <summary>
''' The program's shared state: the data set, the active job, the main window, the licence and
''' the progress shown while a task runs.
''' </summary>
Module MainModule

    Public AppDataSet As New DataDataSet
    Public ActiveJob As DataDataSet.JobsRow
    Public MyMainForm As Form1
    Public SageFieldInfoDataSet As New DsSageFieldInfo
    Public IsRunningTask As Boolean = False
    Public Applicense As ProgramLicense
    Public CancelCurrentTask As Boolean = False
    Public Progress As New ProgressInfo

    ''' <summary>
    ''' Writes a trace line; an error is also added to the error log.
    ''' </summary>
    Public Sub DebugLogEvent(ByVal Message As String, ByVal Job As DataDataSet.JobsRow, ByVal IsError As Boolean)
        Trace.WriteLine(Date.Now.ToString("s") & " " & Message)
        If IsError Then LogErrorInEventLog(IIf(Job Is Nothing, "Error", "" & Job.JobName), Message)
    End Sub

    Public Sub UpdateCounts()
        If MyMainForm IsNot Nothing Then MyMainForm.UpdateCounts()
    End Sub

    ''' <summary>
    ''' Deletes each customer that no order of its job refers to.
    ''' </summary>
    Public Sub ClearCustomersWithNoOrders(ByVal Customers As DataDataSet.CustomersDataTable)
        For Each Customer As DataRow In Customers.Select()
            If AppDataSet.Orders.Select("JobID=" & Customer("JobID") & " AND CustomerID='" & ("" & Customer("CustomerID")).Replace("'", "''") & "'").Length = 0 Then
                Customer.Delete()
            End If
        Next
    End Sub

End Module

''' <summary>
''' The licensed application: System.ComponentModel.LicenseManager hands it to QuameVo's provider,
''' which reads its ApplicationName.
''' </summary>
<System.ComponentModel.LicenseProvider(GetType(QuameVo.NorvatorLicenseProvider))>
Public Class ProgramLicense

    Public ReadOnly Property ApplicationName As String = "OrderImporter"
    Public ReadOnly License As QuameVo.NorvatorLicense

    Public Sub New()
        License = CType(System.ComponentModel.LicenseManager.Validate(GetType(ProgramLicense), Me), QuameVo.NorvatorLicense)
    End Sub

End Class

''' <summary>
''' The progress of the running task. Form1 shows it in its progress panel through the events;
''' Form is Nothing while a task runs unattended, and errors are then only logged.
''' </summary>
Public Class ProgressInfo

    Public Event OnOpened()
    Public Event OnClosed()
    Public Event OnUpdated(ByVal Value As Integer, ByVal Maximum As Integer)

    Private _Text As String = ""
    Private _Value As Integer
    Private _Maximum As Integer

    Public Property Cancel As Boolean
    Public Property CanCancel As Boolean = True

    Public ReadOnly Property Form As Form1
        Get
            Return IIf(IsRunningTask, Nothing, MyMainForm)
        End Get
    End Property

    Public Property Text As String
        Get
            Return _Text
        End Get
        Set(ByVal value As String)
            _Text = value
            RaiseEvent OnUpdated(_Value, _Maximum)
        End Set
    End Property

    Public Property Value As Integer
        Get
            Return _Value
        End Get
        Set(ByVal value As Integer)
            _Value = value
            RaiseEvent OnUpdated(_Value, _Maximum)
        End Set
    End Property

    Public Property Maximum As Integer
        Get
            Return _Maximum
        End Get
        Set(ByVal value As Integer)
            _Maximum = value
            RaiseEvent OnUpdated(_Value, _Maximum)
        End Set
    End Property

    Public Sub Reset(ByVal ClearCancel As Boolean)
        _Text = ""
        _Value = 0
        _Maximum = 0
        CanCancel = True
        If ClearCancel Then Cancel = False
    End Sub

    Public Sub Show(ByVal Refresh As Boolean)
        RaiseEvent OnOpened()
        If Refresh Then Application.DoEvents()
    End Sub

    Public Sub Hide()
        RaiseEvent OnClosed()
    End Sub

    Public Sub PerformStep(ByVal Refresh As Boolean)
        Value = _Value + 1
        If Refresh Then Application.DoEvents()
    End Sub

End Class

Public Enum AppTableType
    Customer = 1
    Customers = 1
    Order = 2
    Orders = 2
    OrderItems = 3
    Product = 5
End Enum

Public Enum TableID
    Customers = 1
    Orders = 2
    OrderItems = 3
End Enum

Public Class SOI_Modules
    Public Enum ModuleIDs
        SalesOrderProcessing = 1
        InvoicingAndSaleAnalysis = 2
        Stock = 3
    End Enum
End Class

Public Enum DatabaseTypes
    Access
    SqlServer
    MySql
End Enum

''' <summary>
''' The result of a check: IsValid stays True until a check fails, and FailedReason gathers the reasons.
''' </summary>
Public Class ValidationResult

    Public Property IsValid As Boolean = True
    Public Property FailedReason As String = ""
    Public Property Title As String = "Validation Failed"

    Public Sub Append(ByVal Text As String)
        FailedReason &= Text & vbNewLine
    End Sub

    Public Sub DisplayError(ByVal Owner As IWin32Window)
        If IsValid Then Exit Sub
        If Owner Is Nothing Then
            RaiseError(FailedReason, Title)
        Else
            LogErrorInEventLog(Title, FailedReason)
            MessageBox.Show(Owner, FailedReason, Title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

End Class

''' <summary>
''' Encrypts the passwords kept in the data file: TripleDES keyed by the MD5 of the key given,
''' as Base64 text.
''' </summary>
Public Class RenvozaCrypto

    Private Function Transform(ByVal Data() As Byte, ByVal Key As String, ByVal Encrypt As Boolean) As Byte()
        Using Md5 As New Global.System.Security.Cryptography.MD5CryptoServiceProvider, Des As New Global.System.Security.Cryptography.TripleDESCryptoServiceProvider
            Des.Key = Md5.ComputeHash(Text.Encoding.UTF8.GetBytes(Key))
            Des.Mode = Global.System.Security.Cryptography.CipherMode.ECB
            Return If(Encrypt, Des.CreateEncryptor(), Des.CreateDecryptor()).TransformFinalBlock(Data, 0, Data.Length)
        End Using
    End Function

    Public Function EnCrypt(ByVal PlainText As String, ByVal Key As String) As String
        Return Convert.ToBase64String(Transform(Text.Encoding.UTF8.GetBytes(PlainText), Key, True))
    End Function

    Public Function DeCrypt(ByVal CipherText As String, ByVal Key As String) As String
        Return Text.Encoding.UTF8.GetString(Transform(Convert.FromBase64String(CipherText), Key, False))
    End Function

End Class
