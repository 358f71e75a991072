''' <summary>
''' Lists the job's Sage bank accounts in UltraGrid1; the caller reads the chosen row's ACCOUNT_REF.
''' </summary>
Public Class BankAccountChooser

    Public Sub New(ByVal Job As DataDataSet.JobsRow, ByVal CurrentValue As String)
        MyBase.New(Job, CurrentValue, "ACCOUNT_REF")
        InitializeComponent()
    End Sub

    Protected Overrides Function ReadList(ByVal SageConn As SageSDOObjects.Sage.SageConnector) As DataTable
        Return SageAccounts(SageConn, "BankRecord")
    End Function

End Class
