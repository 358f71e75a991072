''' <summary>
''' Lists the job's Sage nominal codes in UltraGrid1; the caller reads the chosen row's ACCOUNT_REF.
''' </summary>
Public Class NominalCodeChooser

    Public Sub New(ByVal Job As DataDataSet.JobsRow, ByVal CurrentValue As String)
        MyBase.New(Job, CurrentValue, "ACCOUNT_REF")
        InitializeComponent()
    End Sub

    Protected Overrides Function ReadList(ByVal SageConn As SageSDOObjects.Sage.SageConnector) As DataTable
        Return SageAccounts(SageConn, "NominalRecord")
    End Function

End Class
