''' <summary>
''' Lists the job's Sage tax codes in UltraGrid1; the caller reads the chosen row's VALUE.
''' </summary>
Public Class TaxCodeChooser

    Public Sub New(ByVal Job As DataDataSet.JobsRow, ByVal CurrentValue As String)
        MyBase.New(Job, CurrentValue, "VALUE")
        InitializeComponent()
    End Sub

    Protected Overrides Function ReadList(ByVal SageConn As SageSDOObjects.Sage.SageConnector) As DataTable
        Return SageConn.GetTaxCodes(False)
    End Function

End Class
