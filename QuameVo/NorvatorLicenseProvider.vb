Imports System.ComponentModel

''' <summary>
''' Licences are produced by reading an encrypted local file into a typed LicensingData set and
''' wrapping its first Licenses row in a NorvatorLicense. GetLicense reads the application name from
''' the licensed instance by reflection and then calls LoadLicenceData. That method decrypts and
''' reads the .wlf file, fills column defaults, and then either creates and saves a trial row when
''' there is none or rejects a row for another application. After loading, GetLicense fills defaults
''' across every table and returns the licence. Shared helpers delete the file for a given
''' application and compute the machine hash recorded in new rows.
''' </summary>
Public Class NorvatorLicenseProvider
    Inherits LicenseProvider

    ''' <summary>
    ''' The returned licence wraps a row of this DataSet, so edits made through it land here.
    ''' </summary>
    Private LicenseData As New LicensingData

    ''' <summary>
    ''' Set by GetLicense before LoadLicenceData runs, because the file path depends on it.
    ''' </summary>
    Private _ApplicationName As String

    Public ReadOnly Property ApplicationName As String
        Get
            Return _ApplicationName
        End Get
    End Property

    Public Overrides Function GetLicense(context As LicenseContext, type As Type, instance As Object, allowExceptions As Boolean) As License
        Try


            ' The instance needs a public ApplicationName property. If it is missing or the
            ' instance is Nothing, the exception is caught below and loading is skipped.
            Dim p As Reflection.PropertyInfo = instance.GetType.GetProperty("ApplicationName")
            _ApplicationName = p.GetValue(instance, Nothing)
            LoadLicenceData()
        Catch ex As Exception
            ' Event log failures, such as an unregistered source, are swallowed so that the
            ' message box still appears.
            Try
                EventLog.WriteEntry("QuameVo", "GetLicense" & vbCrLf & vbCrLf & ex.Message & vbCrLf & vbCrLf & ex.StackTrace, EventLogEntryType.Error)
            Catch
            End Try
            ' Execution continues after the message. On an application mismatch the row already
            ' exists with IsValid False and is still returned. If no row was ever added, Rows(0)
            ' below throws instead.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "NorvatorLicense.GetLicense")
        End Try


        ' Covers every table, including any that InferSchema added. The assignments happen after
        ' AcceptChanges, so filled rows become Modified.
        For Each table As DataTable In LicenseData.Tables
            For Each col As DataColumn In table.Columns
                If col.DefaultValue IsNot DBNull.Value Then
                    For Each row As DataRow In table.Rows
                        If row(col.ColumnName) Is DBNull.Value Then
                            row(col.ColumnName) = col.DefaultValue
                        End If
                    Next
                End If
            Next
        Next

        ' Only the first row is wrapped. The initializer writes ApplicationName back into the
        ' row's Application column.
        Return New NorvatorLicense(type, LicenseData.Licenses.Rows(0)) With {.ApplicationName = ApplicationName}
    End Function

    Private Sub LoadLicenceData()

        Dim filename As String = IO.Path.Combine(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "norvator" & "\" & ApplicationName), ApplicationName & ".wlf")

        If IO.File.Exists(filename) Then
            Dim tStream As IO.FileStream
            ' The file is DES-encrypted, and these arrays are the decryptor's key and IV.
            Dim Key() As Byte = {&H1, &H2, &H3, &H4, &H5, &H6, &H7, &H8}
            Dim IV() As Byte = {&H30, &H43, &H52, &HA, &H4E, &H3F, &H5B, &H19}
            Dim Encrypt As Security.Cryptography.ICryptoTransform
            Dim fStream As Security.Cryptography.CryptoStream
            Dim Des As New Security.Cryptography.DESCryptoServiceProvider

            tStream = New IO.FileStream(filename, IO.FileMode.Open, IO.FileAccess.Read)

            Encrypt = Des.CreateDecryptor(Key, IV)

            fStream = New Security.Cryptography.CryptoStream(tStream, Encrypt, Security.Cryptography.CryptoStreamMode.Read)

            ' InferSchema lets elements outside the typed schema add tables or columns instead of
            ' being rejected.
            LicenseData.ReadXml(fStream, XmlReadMode.InferSchema)
            ' Closing the CryptoStream also closes the underlying file stream.
            fStream.Close()
            ' Marks the loaded rows Unchanged, so HasChanges reflects only later edits.
            LicenseData.AcceptChanges()
        End If

        ' Columns that came in as DBNull get their schema default, for example a column missing
        ' from an older file.
        For Each col As DataColumn In LicenseData.Licenses.Columns
            If col.DefaultValue IsNot DBNull.Value Then
                For Each row As DataRow In LicenseData.Licenses.Rows()
                    If row(col.ColumnName) Is DBNull.Value Then
                        row(col.ColumnName) = col.DefaultValue
                    End If
                Next
            End If
        Next

        ' The new row is added after AcceptChanges, so it stays Added. It is written to disk at
        ' once so that the next load finds a file.
        If LicenseData.Licenses.Rows.Count = 0 Then
            'no licence found, create a broken licence
            Dim LicenseRow As LicensingData.LicensesRow = LicenseData.Licenses.NewLicensesRow
            LicenseRow.Application = ApplicationName
            LicenseRow.IsTrial = True
            LicenseRow.MachineHash = GetMachineHash()
            LicenseData.Licenses.AddLicensesRow(LicenseRow)
            Module1.SaveToFileSystem(LicenseRow)
        Else
            ' Only the first row is compared. It is marked invalid before throwing, so the licence
            ' GetLicense returns reports IsValid False.
            If LicenseData.Licenses.Item(0).Application <> ApplicationName Then
                LicenseData.Licenses.Item(0).IsValid = False
                Throw New Exception("The licence file being loaded is for a different application!")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Shared, so it works without a provider instance. AppKey plays the role of ApplicationName in
    ''' the same path, and a delete failure is shown rather than thrown.
    ''' </summary>
    Public Shared Sub ClearLicenceData(ByVal AppKey As String)
        Dim ApplicationName As String = AppKey

        Dim filename As String = IO.Path.Combine(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "norvator" & "\" & ApplicationName), ApplicationName & ".wlf")

        If IO.File.Exists(filename) Then
            Try
                IO.File.Delete(filename)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Clear Licence Data")
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Generate The Machine Hash
    ''' </summary>
    ''' <returns>The Machine Hash</returns>
    ''' <remarks>
    ''' THIS FUNCTION MUST MATCH EXACTLY AS INSTALLED - NEVER ALTER!!!</remarks>
    Public Shared Function GetOldMachineHash() As String
        Try
            ' For a system folder on C:, the root "C:\" is trimmed to "C:", the form WMI expects
            ' as the Win32_LogicalDisk device id.
            Dim drivePathRoot As String = System.IO.Path.GetPathRoot(
            Environment.GetFolderPath(Environment.SpecialFolder.System))
            drivePathRoot = drivePathRoot.Trim("\"c)
            Dim disk As New System.Management.ManagementObject("win32_logicaldisk.deviceid=" & Chr(34) & drivePathRoot & Chr(34))
            disk.Get()
            ' The volume serial is UTF-8 encoded, MD5-hashed and written as hex, so the result is
            ' 32 uppercase hex characters.
            Dim hdname As String = disk("VolumeSerialNumber").ToString
            Dim mhash As System.Security.Cryptography.MD5CryptoServiceProvider = New System.Security.Cryptography.MD5CryptoServiceProvider
            Dim ahash() As Byte = System.Text.Encoding.UTF8.GetBytes(hdname)
            ahash = mhash.ComputeHash(ahash)
            Dim text1 As System.Text.StringBuilder = New System.Text.StringBuilder
            For Each btmp As Byte In ahash
                text1.Append(btmp.ToString("x2").ToLower)
            Next
            Dim hashfinal As String = text1.ToString()
            Return hashfinal.ToUpper

        Catch ex As Exception

            ' The failure is logged to the event log and then rethrown, so callers still see it.
            EventLog.WriteEntry("QuameVo", ex.Message & ex.StackTrace)
            Throw ex

        End Try


    End Function

    ''' <summary>
    ''' Generate The Machine Hash
    ''' </summary>
    ''' <returns>The Machine Hash</returns>
    ''' <remarks></remarks>
    Public Shared Function GetMachineHash() As String

        Try
            ' New trial rows record this value, not GetOldMachineHash.
            Return HardWareQuery.Value()
        Catch ex As Exception
            EventLog.WriteEntry("QuameVo", ex.Message & ex.StackTrace)
            Throw ex
        End Try

    End Function
End Class
