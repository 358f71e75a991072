Imports System.IO
Imports Chilkat

Public Class Class1

    Public Sub test()
        Dim sftp As New Chilkat.SFtp()

        ' Set some timeouts, in milliseconds:
        sftp.ConnectTimeoutMs = 5000
        sftp.IdleTimeoutMs = 10000

        Dim port As Integer

        ' Connect to the SSH server.
        ' The standard SSH port = 22
        ' The hostname may be a hostname or IP address.
        Dim hostname As String
        hostname = "127.0.0.1"
        port = 22
        Dim success As Boolean
        success = sftp.Connect(hostname, port)
        If (success <> True) Then
            Console.WriteLine(sftp.LastErrorText)
            Exit Sub
        End If

        Dim sshKey As New Chilkat.SshKey
        Dim sshKeyText As String = sshKey.LoadText("C:\Shared\test.rsa")
        If sshKey.LastMethodSuccess = False Then
            Console.WriteLine(sshKey.LastErrorText)
            Exit Sub
        End If

        success = sshKey.FromOpenSshPrivateKey(sshKeyText)
        If (success <> True) Then
            Console.WriteLine(sshKey.LastErrorText)
            Exit Sub
        End If

        ' Authenticate with the SSH server.  Chilkat SFTP supports
        ' both password-based authenication as well as public-key
        ' authentication.  This example uses public-key authentication.
        success = sftp.AuthenticatePk("test", sshKey)
        If (success <> True) Then
            Console.WriteLine(sftp.LastErrorText)
            Exit Sub
        End If

        ' After authenticating, the SFTP subsystem must be initialized:
        success = sftp.InitializeSftp()
        If (success <> True) Then
            Console.WriteLine(sftp.LastErrorText)
            Exit Sub
        End If

        Dim handle As String
        ' OpenDir returns a handle string that the server keeps open until CloseHandle below
        ' releases it.
        handle = sftp.OpenDir("/files")

        Dim listing As Chilkat.SFtpDir
        listing = sftp.ReadDir(handle)
        ' The temp folder is deleted with all its contents and created again on every run, so
        ' files left from an earlier run are lost and the loop always downloads into an empty
        ' folder.
        Dim tempFolder As String = Path.Combine(Path.GetTempPath(), "SOIFtpOrders")
        If Directory.Exists(tempFolder) Then
            Directory.Delete(tempFolder, True)
        End If

        Directory.CreateDirectory(tempFolder)
        Dim numFilesAndDirs As Integer

        ' The count covers directories as well as files, such as Done itself. Directories are
        ' skipped, and every file is passed through the same download call.
        numFilesAndDirs = listing.NumFilesAndDirs
        If (numFilesAndDirs = 0) Then
            Console.WriteLine("No entries found in this directory.")
        Else

            Dim i As Integer
            For i = 0 To numFilesAndDirs - 1
                Dim sftpFile As Chilkat.SFtpFile
                sftpFile = listing.GetFileObject(i)
                If sftpFile.FileType = "directory" Then Continue For

                If sftp.DownloadFileByName("/files/" & sftpFile.Filename, Path.Combine(tempFolder, sftpFile.Filename)) Then
                    ' Any earlier copy in Done is removed first so the rename can take its name.
                    ' The result is not checked, so having no earlier copy does not stop the move.
                    sftp.RemoveFile("/files/Done/" & sftpFile.Filename)
                    ' A file is moved to Done only after it has been downloaded, so a failed
                    ' download leaves it in place to be tried on the next run.
                    sftp.RenameFileOrDir("/files/" & sftpFile.Filename, "/files/Done/" & sftpFile.Filename)
                Else
                    ErrorHandlers.RaiseError(sftp.LastErrorText)
                End If

                Console.WriteLine(sftpFile.Filename)
                Console.WriteLine(sftpFile.FileType)
                Console.WriteLine("Size in bytes: " & sftpFile.Size32)
                Console.WriteLine("----")
            Next
        End If

        ' Close the directory
        success = sftp.CloseHandle(handle)
        If (success <> True) Then
            Console.WriteLine(sftp.LastErrorText)
            Exit Sub
        End If

        Console.WriteLine("Success.")

    End Sub

End Class
