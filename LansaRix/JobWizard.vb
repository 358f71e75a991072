Imports Norvator.Rss
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class JobWizard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraTextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' This port is read from a text editor, so it arrives as a string. Empty or non-numeric text
    ''' has to be handled wherever it is converted to a port number.
    ''' </summary>
    Friend WithEvents TxtSqlServerPort As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Like the SQL Server port, this value is plain text from an editor. Blank or non-numeric
    ''' entries must be handled before it is used as a port.
    ''' </summary>
    Friend WithEvents TxtMySqlPort As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraCheckEditor2 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor3 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents SFTP As BrabeVia.Wizard.WizardPage
    Friend WithEvents UltraGroupBox3 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraCheckEditor4 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor4 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraGroupBox4 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents SftpUser As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SftpPassword As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor7 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents SftpServer As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Header9 As BrabeVia.Wizard.Header
    Friend WithEvents SftpKeyFile As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor5 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor6 As Infragistics.Win.UltraWinEditors.UltraTextEditor

    ''' <summary>
    ''' An Integer field reads 0 until it is assigned, so 0 here cannot be told apart from a job ID
    ''' that has not been set.
    ''' </summary>
    Private JobID As Integer
    ''' <summary>
    ''' This is Nothing until assigned, so reading it before then raises a NullReferenceException.
    ''' </summary>
    Private JobRecord As DataView
    ''' <summary>
    ''' This reads 0 until it is assigned. Code comparing versions must not run before that, or it
    ''' will see 0 instead of a real version.
    ''' </summary>
    Private CurrentSageVersion As Integer
    ''' <summary>
    ''' This is Nothing until a row is assigned. On a generated typed row, reading a column that
    ''' holds DBNull throws, so nullable columns need their null check first.
    ''' </summary>
    Private Job As DataDataSet.JobsRow
    ''' <summary>
    ''' An enum field starts at the member whose underlying value is zero. It holds a real program
    ''' type only after something assigns it.
    ''' </summary>
    Private SageProgramType As SageSDOObjects.Sage.ProgramType

    ''' <summary>
    ''' Opens the wizard on a job already in AppDataSet. The wizard edits AppDataSet itself, so
    ''' Form1 saves its tables when the wizard returns OK and rolls them back otherwise.
    ''' </summary>
    Public Sub New(ByVal JobID As Integer)
        Me.JobID = JobID
        InitializeComponent()
        ' The invoice types offered for each way of saving an order: invoices take an SDO invoice
        ' type, transactions the number of a Sage transaction type. ComboBox2 filters them, so they are
        ' there before the job's row is bound.
        Dim InvoiceTypes As DataTable = DSMisc.Tables("InvoiceTypes")
        InvoiceTypes.Rows.Add("Invoice", "sdoProductInvoice", "Product Invoice")
        InvoiceTypes.Rows.Add("Invoice", "sdoServiceInvoice", "Service Invoice")
        InvoiceTypes.Rows.Add("Invoice", "sdoProductCredit", "Product Credit")
        InvoiceTypes.Rows.Add("Invoice", "sdoServiceCredit", "Service Credit")
        For Each Tt As SageSDOObjects.Sage.TransactionType In [Enum].GetValues(GetType(SageSDOObjects.Sage.TransactionType))
            If Tt <> SageSDOObjects.Sage.TransactionType.None Then InvoiceTypes.Rows.Add("Transaction", CInt(Tt).ToString, Tt.ToString)
        Next
        DataDataSet = AppDataSet
        JobRecord = New DataView(AppDataSet.Jobs, "JobID=" & JobID, "", DataViewRowState.CurrentRows)
        JobsBindingSource.DataSource = JobRecord
        ' Mono clears a DataView's RowFilter when the view is handed to a BindingSource, so the
        ' filter is set again through the BindingSource.
        JobsBindingSource.Filter = "JobID=" & JobID
        Job = CType(JobRecord(0).Row, DataDataSet.JobsRow)
        FieldMappingsBindingSource.DataSource = AppDataSet.FieldMappings
        FieldMappingsBindingSource.Filter = "JobID=" & JobID
    End Sub

End Class
