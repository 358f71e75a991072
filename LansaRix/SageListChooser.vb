''' <summary>
''' What the Sage choosers share: UltraGrid1 lists what the chooser reads from the job's Sage data,
''' with the row of the current value active; the caller reads the chosen row's key cell.
''' </summary>
Public MustInherit Class SageListChooser

    Private Job As DataDataSet.JobsRow
    Private CurrentValue As String
    Private KeyColumn As String

    Protected Sub New(ByVal Job As DataDataSet.JobsRow, ByVal CurrentValue As String, ByVal KeyColumn As String)
        Me.Job = Job
        Me.CurrentValue = CurrentValue
        Me.KeyColumn = KeyColumn
        InitializeComponent()
    End Sub

    Protected MustOverride Function ReadList(ByVal SageConn As SageSDOObjects.Sage.SageConnector) As DataTable

    ''' <summary>
    ''' Reads one kind of Sage account record (SalesRecord, PurchaseRecord, BankRecord,
    ''' NominalRecord) by reference and name.
    ''' </summary>
    Protected Function SageAccounts(ByVal SageConn As SageSDOObjects.Sage.SageConnector, ByVal RecordName As String) As DataTable
        Return SageSDOObjects.Shared.SdoRecordToTable(SageConn.CreateObject(RecordName), New String() {"ACCOUNT_REF", "NAME"})
    End Function

    ''' <summary>
    ''' Like the other lists read from Sage, the list stays empty in simulate mode or when Sage
    ''' cannot be reached.
    ''' </summary>
    Private Sub SageListChooser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Table As New DataTable
        If Job.SimulateSaveToSage = False And My.Application.CanConnectToSage Then
            Dim SageConn As New SageSDOObjects.Sage.SageConnector
            If ConnectToSage(SageConn, Job, False) Then
                Table = ReadList(SageConn)
                SageConn.Disconnect()
            End If
        End If
        UltraGrid1.DataSource = Table
        For Each Row As Infragistics.Win.UltraWinGrid.UltraGridRow In UltraGrid1.Rows
            If Row.Cells(KeyColumn).Text = CurrentValue Then
                Row.Activate()
                Exit For
            End If
        Next
    End Sub

    Private Sub UltraGrid1_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles UltraGrid1.DoubleClickRow
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
