' Builds a job report for a date range from archived XML files. On load, the date pickers default
' to the whole current month. Button1 scans the archive folder and reads into DsArchive1 each file
' whose name starts with the selected job and encodes a date inside the range, then refreshes the
' viewer.
Imports System.IO
Public Class Reports

    Private Sub Reports_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataDataSet.Jobs.Merge(AppDataSet.Jobs)

        DateStart.Value = New Date(DateTime.Now.Year, DateTime.Now.Month, 1, 0, 0, 0)
        ' Steps back from one month ahead until the month matches the current one. On Jan 15 it
        ' goes from Feb 15 back to Jan 31; on Jan 31, AddMonths gives Feb 28 or 29 and still lands
        ' on Jan 31.
        Dim LastDay As Date = DateTime.Now.AddMonths(1)
        While LastDay.Month <> DateTime.Now.Month
            LastDay = LastDay.AddDays(-1)
        End While
        DateEnd.Value = New Date(DateTime.Now.Year, DateTime.Now.Month, LastDay.Day, 23, 59, 59)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim JobNameHeader(0) As Microsoft.Reporting.WinForms.ReportParameter
        JobNameHeader(0) = New Microsoft.Reporting.WinForms.ReportParameter("JobNameHeader", ComboBox1.Text)
        ReportViewer1.LocalReport.SetParameters(JobNameHeader)

        ' Cleared first because ReadXml below adds rows to whatever data is already present.
        DsArchive1.Archive.Rows.Clear()
        Dim StartDate As DateTime = DateStart.Value
        Dim EndDate As DateTime = DateEnd.Value

        Dim DirName As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "NorvaTor\Order Importer\Archive")
        If Directory.Exists(DirName) Then
            For Each file As String In My.Computer.FileSystem.GetFiles(DirName)
                Dim FileName As String = Path.GetFileNameWithoutExtension(file)
                If FileName.IndexOf(ComboBox1.Value & "-") = 0 Then
                    ' A name like Job-1-15-2024 becomes 1/15/2024, parsed with the current
                    ' culture; a name that cannot be parsed throws.
                    FileName = FileName.Substring(FileName.IndexOf("-") + 1).Replace("-", "/")
                    Dim CurDate As Date = Convert.ToDateTime(FileName)
                    If CurDate >= StartDate And CurDate <= EndDate Then
                        DsArchive1.ReadXml(file)
                    End If
                End If
            Next
        End If

        ReportViewer1.BringToFront()
        ReportViewer1.RefreshReport()
    End Sub
End Class
