' Downloads order files from a job's FTP pick folder, imports them through the CSV, Excel or XML
' importers, then archives or deletes each imported file on the server. ImportOrders connects with
' the job's FTP settings and lists the pick folder. It copies every .csv, .xls and .xml file into
' a fresh local temp folder, and only after all downloads does it import them one by one. One
' Chilkat connection serves both passes. A failed connect, an empty listing, a cancel and a normal
' finish all end at FinishUp, which disconnects, calls FinishImport and removes the temp folder.
Option Strict On
Option Explicit On

Imports Chilkat
Imports System.IO
Imports System.Xml.Linq

Public Class FTPImporter
    Inherits BaseImporter

    Private WithEvents Ftp As New Chilkat.Ftp2

    Sub New(ByVal JobInfo As DataDataSet.JobsRow)

        Job = JobInfo

    End Sub

    Sub New(ByVal TheJob As DataDataSet.JobsRow, ByVal FilePath As String)
        Me.New(TheJob)

    End Sub

    Public Sub ImportOrders()
        Const TempDirName As String = "SOIFtpOrders"
        Dim TempDir As String

        DebugLogEvent("FTPImporter.ImportOrders Start, Job=" & Job.JobName, Job, False)

        Progress.Value = 0
        Progress.Text = Job.JobName & " : Checking For New Files"
        Application.DoEvents()

        ' Every connection setting comes from the job row, so each job can use its own server,
        ' port, passive mode and TLS mode.
        Ftp.Hostname = Job.FTPServer
        Ftp.Username = Job.FTPUserName
        Ftp.Password = Job.FTPPassword
        Ftp.Passive = Job.FTPPassive
        Ftp.Port = Job.FtpPort
        Ftp.AuthTls = Job.FtpsOverTls

        ' A failed connect is reported with the library's error text and control falls to
        ' FinishUp. TempDir is still Nothing there, and Directory.Exists returns False for it, so
        ' no folder is deleted.
        If Ftp.Connect = False Then
            RaiseError(Ftp.LastErrorText)

        Else
            TempDir = Path.Combine(Path.GetTempPath(), TempDirName)

            ' The temp folder is wiped and recreated so files left by an earlier run are never
            ' imported. The File.Exists checks below depend on this, because a failed download
            ' leaves no local copy.
            If Directory.Exists(TempDir) Then Directory.Delete(TempDir, True)
            Directory.CreateDirectory(TempDir)

            If Ftp.Connect Then
                ' The archive folder is created first so the later renames have a destination; the
                ' result is not checked, so an archive folder that already exists does not stop
                ' the run.
                Ftp.CreateRemoteDir(Job.FTPArchiveDir)

                Ftp.ChangeRemoteDir(Job.FTPPickDir)

                ' Only the listing root's direct file elements are taken, and each element's text
                ' is the remote name used below.
                Dim Files = From el In XElement.Parse(Ftp.DirTreeXml).Elements("file") Select el

                Dim Count As Integer = Files.Count
                ' An empty listing goes straight to the FinishUp steps (disconnect,
                ' FinishImport, temp cleanup).
                If Count = 0 Then GoTo FinishUp

                Progress.Maximum = Count
                Progress.Show(True)

                ' This first pass downloads every supported file before any import starts, so the
                ' import pass works only from local copies.
                For Each foundFile In Files
                    Application.DoEvents()
                    If Progress.Cancel Then GoTo FinishUp

                    Select Case Path.GetExtension(foundFile.Value).ToLower()
                        Case ".csv", ".xls", ".xml"
                            Progress.Text = Job.JobName & " : Downloading: " & foundFile.Value
                            Application.DoEvents()

                            ' With FTPPickDir "/in/" and a listed name "a.csv", this fetches
                            ' "/in/a.csv" into TempDir\a.csv. TrimEnd keeps a single slash whether
                            ' or not the job's folder ends with one. A failed download is reported
                            ' and the loop goes on.
                            If Ftp.GetFile(Job.FTPPickDir.TrimEnd("/"c) & "/" & foundFile.Value, Path.Combine(TempDir, Path.GetFileName(foundFile.Value))) = False Then
                                RaiseError(Ftp.LastErrorText)
                            End If
                            Progress.PerformStep(False)
                            Application.DoEvents()

                    End Select
                Next

                ' This second pass imports each downloaded file; a cancel here leaves the loop and
                ' still reaches FinishUp.
                For Each foundFile In Files
                    Application.DoEvents()
                    If Progress.Cancel Then Exit For

                    Select Case Path.GetExtension(foundFile.Value).ToLower()
                        Case ".csv"
                            Progress.Text = Job.JobName & " : Importing: " & Path.GetFileName(foundFile.Value)
                            Application.DoEvents()

                            If Not File.Exists(TempDir & "\" & Path.GetFileName(foundFile.Value)) Then Continue For
                            Dim C As New CSVImporter(Job)
                            ' A file that fails to import stays in the pick folder.
                            Dim Imported As Boolean = C.ImportOrders(TempDir & "\" & Path.GetFileName(foundFile.Value), False, "")

                            ' The remote file is archived or deleted only when the import
                            ' succeeded and fetch notifications are not disabled; otherwise it
                            ' stays in the pick folder.
                            If Job.DisableFetchNotifications = False AndAlso Imported Then
                                If Job.FTPArchiveFiles Then
                                    Progress.Text = Job.JobName & " : Remote Archiving: " & Path.GetFileName(foundFile.Value)
                                    Application.DoEvents()
                                    ' Any earlier file with the same name in the archive folder is
                                    ' deleted first, so the rename can move this one into its
                                    ' place.
                                    Ftp.DeleteRemoteFile(Job.FTPArchiveDir & "/" & Path.GetFileName(foundFile.Value))
                                    Ftp.RenameRemoteFile(Job.FTPPickDir.TrimEnd("/"c) & "/" & foundFile.Value, Job.FTPArchiveDir & "/" & Path.GetFileName(foundFile.Value))

                                Else
                                    Progress.Text = Job.JobName & " : Remote Deleting: " & Path.GetFileName(foundFile.Value)
                                    Application.DoEvents()
                                    ' The bare listed name resolves against the current remote
                                    ' folder, which ChangeRemoteDir set to the pick folder.
                                    Ftp.DeleteRemoteFile(foundFile.Value)

                                End If
                            End If

                        Case ".xls"
                            Progress.Text = Job.JobName & " : Importing: " & Path.GetFileName(foundFile.Value)
                            Application.DoEvents()

                            Dim E As New ExcelImporter(Job)
                            Dim Imported As Boolean = E.ImportOrders(TempDir & "\" & Path.GetFileName(foundFile.Value), False)

                            If Job.DisableFetchNotifications = False AndAlso Imported Then
                                If Job.FTPArchiveFiles Then
                                    Progress.Text = Job.JobName & " : Remote Archiving: " & Path.GetFileName(foundFile.Value)
                                    Application.DoEvents()
                                    Ftp.DeleteRemoteFile(Job.FTPArchiveDir & "/" & Path.GetFileName(foundFile.Value))
                                    Ftp.RenameRemoteFile(Job.FTPPickDir.TrimEnd("/"c) & "/" & foundFile.Value, Job.FTPArchiveDir & "/" & Path.GetFileName(foundFile.Value))

                                Else
                                    Progress.Text = Job.JobName & " : Remote Deleting: " & Path.GetFileName(foundFile.Value)
                                    Application.DoEvents()
                                    Ftp.DeleteRemoteFile(foundFile.Value)

                                End If
                            End If

                        Case ".xml"
                            Progress.Text = Job.JobName & " : Importing: " & Path.GetFileName(foundFile.Value)
                            Application.DoEvents()

                            If Not File.Exists(TempDir & "\" & Path.GetFileName(foundFile.Value)) Then Continue For
                            ' An XML file is read whole into a string and passed to HttpImporter's
                            ' XML order path rather than to a file-based importer.
                            Dim Sr As StreamReader = File.OpenText(TempDir & "\" & Path.GetFileName(foundFile.Value))
                            Dim XmlString As String = Sr.ReadToEnd()
                            Sr.Close()

                            Dim H As New HttpImporter(Job)
                            Dim Imported As Boolean = H.AddXmlDataToOrders(XmlString, "")

                            If Job.DisableFetchNotifications = False AndAlso Imported Then
                                If Job.FTPArchiveFiles Then
                                    Progress.Text = Job.JobName & " : Remote Archiving: " & Path.GetFileName(foundFile.Value)
                                    Application.DoEvents()
                                    Ftp.DeleteRemoteFile(Job.FTPArchiveDir & "/" & Path.GetFileName(foundFile.Value))
                                    Ftp.RenameRemoteFile(Job.FTPPickDir.TrimEnd("/"c) & "/" & foundFile.Value, Job.FTPArchiveDir & "/" & Path.GetFileName(foundFile.Value))

                                Else
                                    Progress.Text = Job.JobName & " : Remote Deleting: " & Path.GetFileName(foundFile.Value)
                                    Application.DoEvents()
                                    Ftp.DeleteRemoteFile(foundFile.Value)

                                End If
                            End If

                    End Select
                Next
            End If
        End If

' This is reached by falling through as well as by GoTo, so cleanup runs after a normal finish, a
' cancel or a failed connect.
FinishUp:
        Progress.Hide()

        DebugLogEvent("FTPImporter.ImportOrders End, Job=" & Job.JobName, Job, False)

        Ftp.Disconnect()
        FinishImport()
        If Directory.Exists(TempDir) Then Directory.Delete(TempDir, True)

    End Sub

End Class
