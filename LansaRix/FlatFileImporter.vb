' Imports order files from a job's local folder: .csv goes to the CSV importer, .xls and .xlsx to
' the Excel importer, and .xml text to HttpImporter, and each imported file can then be archived.
' ImportOrders first counts the supported files to size the progress bar. It creates the archive
' folder if archiving is on, then works through files in the order Directory.GetFiles returns
' them. FinishImport runs only when every supported file imports; a missing folder, no supported
' files or any failed import returns before it.
Option Explicit On
Option Strict On

Imports System.IO

Public Class FlatFileImporter
    Inherits BaseImporter

    Sub New(ByVal JobInfo As DataDataSet.JobsRow)

        Job = JobInfo

    End Sub

    Sub New(ByVal TheJob As DataDataSet.JobsRow, ByVal FilePath As String)

        Me.New(TheJob)

    End Sub

    Public Sub ImportOrders()
        DebugLogEvent("FlatFileImporter.ImportOrders Start, Job=" & Job.JobName, Job, False)

        If Directory.Exists(Job.FilesDirectory) = False Then
            RaiseError("The directory: " & Job.FilesDirectory & ControlChars.CrLf & " does not exist", "Cannot import")
            Exit Sub
        End If

        Progress.Value = 0
        Progress.Text = Job.JobName & " : Importing Files"
        Application.DoEvents()

        Dim FileList() As String = Directory.GetFiles(Job.FilesDirectory)
        If FileList.Length = 0 Then Exit Sub

        ' Maximum counts only supported extensions, so a folder holding a.csv, b.txt and c.xml
        ' gives 2, and a count of zero ends the run.
        Progress.Maximum = 0

        For Each F As String In FileList
            Select Case Path.GetExtension(F).ToLower()
                Case ".csv", ".xls", ".xlsx", ".xml"
                    Progress.Maximum += 1
            End Select
        Next

        If Progress.Maximum = 0 Then
            Exit Sub
        End If

        ' The archive folder is created before the loop so every later move has a destination.
        If Job.ArchiveImportedFiles Then
            If Not Directory.Exists(Job.ArchiveFilesDirectory) Then
                Directory.CreateDirectory(Job.ArchiveFilesDirectory)
            End If
        End If

        For Each F As String In FileList
            Select Case Path.GetExtension(F).ToLower()
                Case ".csv"
                    Dim C As New CSVImporter(Job)
                    ' A failed CSV, Excel or XML import stops the whole run, and the remaining
                    ' files stay where they are.
                    If C.ImportOrders(F, False, "") = False Then
                        Exit Sub
                    End If

                Case ".xls", ".xlsx"
                    Dim E As New ExcelImporter(Job)
                    If E.ImportOrders(F, False) = False Then
                        Exit Sub
                    End If

                Case ".xml"
                    Dim Sr As StreamReader = File.OpenText(F)
                    Dim XmlString As String = Sr.ReadToEnd()
                    Sr.Close()

                    Dim H As New HttpImporter(Job)
                    If H.AddXmlDataToOrders(XmlString, "") = False Then
                        Exit Sub
                    End If

                ' An unsupported file is left where it is and only advances the progress bar.
                Case Else
                    Progress.PerformStep(False)
                    Application.DoEvents()
                    Continue For

            End Select

            ' When archiving is off or notifications are disabled, the imported file stays in the
            ' source folder and is picked up again on the next run.
            If Job.DisableFetchNotifications = False AndAlso Job.ArchiveImportedFiles Then
                Dim Moved As Boolean = False
                If Job.RenameArchivedFiles Then
                    Dim NewFileName As String = Path.GetFileNameWithoutExtension(F)
                    ' A file orders.csv becomes orders_yyyy.MM.dd_HH.mm.ss.csv with the current
                    ' local time filled in, so repeated imports of one name keep separate archive
                    ' copies down to the second.
                    NewFileName = NewFileName & Date.Now.ToString("_yyyy.MM.dd_HH.mm.ss") & Path.GetExtension(F)
                    Try
                        ' Overwrite True lets the move replace an archived file of the same name;
                        ' a failed move is reported and leaves the file in the source folder.
                        My.Computer.FileSystem.MoveFile(F, Path.Combine(Job.ArchiveFilesDirectory, NewFileName), True)
                        Moved = True
                    Catch ex As Exception
                        RaiseError(ex, "Post Import Error")
                    End Try

                Else
                    Try
                        My.Computer.FileSystem.MoveFile(F, Path.Combine(Job.ArchiveFilesDirectory, Path.GetFileName(F)), True)
                        Moved = True
                    Catch ex As Exception
                        RaiseError(ex, "Post Import Error")
                    End Try

                End If

                ' This runs only when the move succeeded. After a successful move the
                ' file is gone, and File.Delete does not throw for a missing file.
                If Moved Then
                    Try
                        File.Delete(F)
                    Catch ex As Exception
                        RaiseError(ex, "Post Import Error")

                    End Try
                End If

            End If

            ' Each imported file advances the bar by one step.
            Progress.PerformStep(False)
            Application.DoEvents()

        Next

        DebugLogEvent("FlatFileImporter.ImportOrders End, Job=" & Job.JobName, Job, False)

        FinishImport()

    End Sub

End Class
