''' <summary>
''' Writes the whole data set behind a licence row as DES-encrypted XML into a per-application file
''' under the machine-wide application data folder.
''' </summary>
Module Module1

    ''' <summary>
    ''' Save the licence data set encrypted, as NorvatorLicenseProvider.LoadLicenceData reads it
    ''' </summary>
    Public Sub SaveToFileSystem(ByVal LicenseRow As LicensingData.LicensesRow)

        Dim ApplicationName As String = LicenseRow.Application
        ' The Application value names both the folder and the file, so Application "X" is saved as
        ' norvator\X\X.wlf.
        Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "norvator" & "\" & ApplicationName)
        Dim filename As String = IO.Path.Combine(folder, ApplicationName & ".wlf")

        IO.Directory.CreateDirectory(folder)

        Dim tStream As IO.FileStream
        Dim Key() As Byte = {&H1, &H2, &H3, &H4, &H5, &H6, &H7, &H8}
        Dim IV() As Byte = {&H30, &H43, &H52, &HA, &H4E, &H3F, &H5B, &H19}
        Dim Encrypt As Security.Cryptography.ICryptoTransform
        Dim fStream As Security.Cryptography.CryptoStream
        Dim Des As New Security.Cryptography.DESCryptoServiceProvider

        ' FileMode.Create empties any existing file, so each save replaces the previous one.
        tStream = New IO.FileStream(filename, IO.FileMode.Create, IO.FileAccess.Write)

        Encrypt = Des.CreateEncryptor(Key, IV)

        fStream = New Security.Cryptography.CryptoStream(tStream, Encrypt, Security.Cryptography.CryptoStreamMode.Write)

        LicenseRow.Table.DataSet.WriteXml(fStream)
        ' Closing the CryptoStream writes the final padded block and also closes the file stream.
        fStream.Close()

    End Sub

End Module
