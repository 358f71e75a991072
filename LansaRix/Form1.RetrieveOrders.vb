Partial Public Class Form1

    ''' <summary>
    ''' Retrieves the orders of every job; DownloadOrders skips the disabled ones. A scheduled run
    ''' has the jobs to run on its command line as "/JobID " entries, and only those run.
    ''' </summary>
    Public Sub RetrieveOrders()
        Dim Jobs = (From Rows In AppDataSet.Jobs Where Rows.RowState <> DataRowState.Deleted).ToList
        For Each Job As DataDataSet.JobsRow In Jobs
            If My.Application.CommandLineArgs.Count = 0 OrElse My.Application.CommandLineArgs.Contains("/" & Job.JobID) Then
                DownloadOrders(Job)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs the importer that the job's ImportSource names, then saves the job's orders to Sage
    ''' when the job asks for it. A disabled job is skipped.
    ''' </summary>
    Public Sub DownloadOrders(ByVal Job As DataDataSet.JobsRow)
        If Not Job.Enabled Then Exit Sub
        DebugLogEvent("DownloadOrders Start, Job=" & Job.JobName, Job, False)

        Progress.Reset(True)
        Progress.Text = Job.JobName & " : Retrieving Orders"
        Progress.Show(True)

        Select Case Job.ImportSource.ToUpper
            Case "FLATFILE"
                Call New FlatFileImporter(Job).ImportOrders()
            Case "FTP"
                Call New FTPImporter(Job).ImportOrders()
            Case "SFTP"
                Call New SFTPImporter(Job).ImportOrders()
            Case "HTTP"
                Call New HttpImporter(Job).ImportOrders()
            Case "MYSQL DATABASE"
                Call New MySqlImporter(Job).ImportOrders()
            Case "ACCESS DATABASE"
                Call New AccessImporter(Job).ImportOrders()
            Case "SQL SERVER DATABASE"
                Call New SqlServerImporter(Job).ImportOrders()
        End Select

        Progress.Hide()
        DebugLogEvent("DownloadOrders End, Job=" & Job.JobName, Job, False)

        If Job.SaveToSageOnDownload Then SaveToSage(Job)
    End Sub

    ''' <summary>
    ''' Saves the orders that a menu import added and refreshes the order counts.
    ''' </summary>
    Public Sub SaveAndRefresh(ByVal Job As DataDataSet.JobsRow)
        DebugLogEvent("SaveAndRefresh, Job=" & Job.JobName, Job, False)
        SaveData(False)
        UpdateCounts()
    End Sub

End Class
