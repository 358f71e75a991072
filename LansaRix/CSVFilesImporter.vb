''' <summary>
''' Imports each .csv file in the job's FilesDirectory by handing it to a new CSVImporter, then
''' archives or deletes the file. ImportOrders sizes Progress by the number of CSV files and steps
''' once per file. It returns early without calling FinishImport when there are no files or no CSV
''' files. After each file, and only when DisableFetchNotifications is False, the file is moved into
''' ArchiveFilesDirectory, or deleted if archiving is off and the import succeeded.
''' </summary>
Public Class CSVFilesImporter
    Inherits BaseImporter

    Sub New(JobInfo As DataDataSet.JobsRow)

        Job = JobInfo

    End Sub

    Sub New(ByVal TheJob As DataDataSet.JobsRow, ByVal FilePath As String)
        Me.New(TheJob)

    End Sub

    Public Sub ImportOrders()

        Progress.Value = 0
        Progress.Text = Job.JobName & " : " & "Importing CSV Files"
        System.Windows.Forms.Application.DoEvents()

        ' Go do import from files
        Dim Files() As String = IO.Directory.GetFiles(Job.FilesDirectory)
        If Files.Length = 0 Then
            Return
        End If

        Progress.Maximum = 0
        For Each File As String In Files
            ' The extension test ignores case, so .CSV files are counted too.
            If IO.Path.GetExtension(File).ToLower = ".csv" Then
                Progress.Maximum += 1
            End If
        Next

        If Progress.Maximum = 0 Then
            Return
        End If

        ' The archive folder is created once, before the loop, so every later move has a
        ' destination.
        If Job.ArchiveImportedFiles Then
            If IO.Directory.Exists(Job.ArchiveFilesDirectory) = False Then
                IO.Directory.CreateDirectory(Job.ArchiveFilesDirectory)
            End If
        End If

        For Each File As String In Files
            If IO.Path.GetExtension(File).ToLower = ".csv" Then
                Dim CSVImport As New CSVImporter(Job)
                Dim Imported As Boolean = CSVImport.ImportOrders(File, False, "")
                If Job.DisableFetchNotifications = False Then
                    If Job.ArchiveImportedFiles Then
                        ' A renamed archive gets _yyyy.MM.dd_HH.mm.ss inserted before the
                        ' extension. Files are archived whether or not Imported is True, moves
                        ' overwrite a same-named archive file, and failures go to
                        ' ErrorHandlers.RaiseError.
                        If Job.RenameArchivedFiles Then
                            Dim ArchiveName As String
                            ArchiveName = IO.Path.GetFileNameWithoutExtension(File)
                            ArchiveName &= Date.Now.ToString("_yyyy.MM.dd_HH.mm.ss") & IO.Path.GetExtension(File)
                            Try
                                My.Computer.FileSystem.MoveFile(File, IO.Path.Combine(Job.ArchiveFilesDirectory, ArchiveName), True)
                            Catch ex As Exception
                                ErrorHandlers.RaiseError(ex, "Post Import Error")
                            End Try
                        Else
                            Try
                                My.Computer.FileSystem.MoveFile(File, IO.Path.Combine(Job.ArchiveFilesDirectory, IO.Path.GetFileName(File)), True)
                            Catch ex As Exception
                                ErrorHandlers.RaiseError(ex, "Post Import Error")
                            End Try
                        End If
                    ElseIf Imported Then
                        Try
                            IO.File.Delete(File)
                        Catch ex As Exception
                            ErrorHandlers.RaiseError(ex, "Post Import Error")
                        End Try
                    End If
                End If

                Progress.PerformStep(False)
                System.Windows.Forms.Application.DoEvents()
            End If
        Next
        FinishImport()


    End Sub


End Class
