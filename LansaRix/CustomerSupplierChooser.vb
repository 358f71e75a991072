''' <summary>
''' Lists the job's Sage customers, or its suppliers, in UltraGrid1; the caller reads the chosen
''' row's ACCOUNT_REF.
''' </summary>
Public Class CustomerSupplierChooser

    Private ShowCustomers As Boolean

    Public Sub New(ByVal Job As DataDataSet.JobsRow, ByVal CurrentValue As String, ByVal ShowCustomers As Boolean)
        MyBase.New(Job, CurrentValue, "ACCOUNT_REF")
        Me.ShowCustomers = ShowCustomers
        InitializeComponent()
        Me.Text = IIf(ShowCustomers, "Choose Customer", "Choose Supplier")
    End Sub

    Protected Overrides Function ReadList(ByVal SageConn As SageSDOObjects.Sage.SageConnector) As DataTable
        Return SageAccounts(SageConn, IIf(ShowCustomers, "SalesRecord", "PurchaseRecord"))
    End Function

End Class
