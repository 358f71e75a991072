' Declares a Windows Form built from Infragistics grids, check, text, numeric and combo editors,
' tab pages, labels and group boxes, together with an ADO.NET DataSet, a table, its columns and a
' binding source. Its one constructor receives a view of job records, a Sage version number and a
' Sage program type. It stores the JobID of the view's first row and the other two arguments in
' fields, and only then builds the controls through InitializeComponent. Fields for CSV data, a
' directory name and a file name are initialised at declaration and are not touched by the
' constructor.
Imports SageSDOObjects
Partial Public Class JobWizardAdvanced
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Every field from here to the end of the region is declared WithEvents, so methods of the
    ''' class can subscribe to that object's events with Handles clauses instead of AddHandler.
    ''' </summary>
    Friend WithEvents CheckBox3 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents Button1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TextBox4 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents CheckBox7 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TextBox6 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Private WithEvents UltraGridCustomers As Infragistics.Win.UltraWinGrid.UltraGrid
    Private WithEvents UltraGridOrders As Infragistics.Win.UltraWinGrid.UltraGrid
    Private WithEvents UltraGridOrderItems As Infragistics.Win.UltraWinGrid.UltraGrid
    Private WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Private WithEvents UltraGrid2 As Infragistics.Win.UltraWinGrid.UltraGrid
    Private WithEvents UltraGrid3 As Infragistics.Win.UltraWinGrid.UltraGrid
    Private WithEvents UltraGridCustomerMatchRules As Infragistics.Win.UltraWinGrid.UltraGrid
    Private WithEvents UltraGridCSVSourceFields As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents CheckBox9 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents TextBox8 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ChkSyncSOPAndPOP As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraDropDown1 As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents AppFieldPicker As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents SoiFieldList1 As LansaRix.SOIFieldList
    Friend WithEvents CheckBox10 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraTabControlCustomFields As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage3 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl9 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl10 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraCheckEditor1 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor2 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents BsDefaultValues As System.Windows.Forms.BindingSource
    Friend WithEvents GridCustomerSoiFields As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents LstSavedOrderStorageAction As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraNumericEditor1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraNumericEditor2 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraCheckEditor3 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor4 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor5 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Private WithEvents UltraGridProducts As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraNumericEditor3 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
#End Region

    ''' <summary>
    ''' Created empty together with the form instance, so the field is never Nothing even before any
    ''' rows or columns are added.
    ''' </summary>
    Dim TblCsvData As New DataTable
    Dim DirName As String = ""
    Dim FileName As String = ""
    Dim JobID As String
    ''' <summary>
    ''' DataView is a reference type, so this field points at the caller's own view, and changes
    ''' made through either reference are seen by both.
    ''' </summary>
    Dim JobRecord As DataView
    Dim SageVersion As Integer

    ''' <summary>
    ''' The constructor always overwrites this default with its argument, so AccountsProfessional is
    ''' only the value seen before the constructor body runs.
    ''' </summary>
    Private SageProgramType As Sage.ProgramType = Sage.ProgramType.AccountsProfessional

    ''' <summary>
    ''' The view must contain at least one row whose JobID is not null, because reading item 0 of an
    ''' empty DataView throws and CStr throws on DBNull.
    ''' </summary>
    Public Sub New(ByVal TheDataSource As DataView, ByVal SageVersionNo As Integer, ByVal SageProgramType As Sage.ProgramType)
        Me.JobRecord = TheDataSource
        ' Only the first row is read; for example, if row 0 holds JobID 42 and row 1 holds 43,
        ' JobID becomes "42" and row 1 is ignored here.
        Me.JobID = CStr(JobRecord.Item(0).Item("JobID"))
        Me.SageVersion = SageVersionNo
        ' The parameter has the same name as the field, so Me is needed; without it the assignment
        ' would set the parameter to itself and leave the field at its default.
        Me.SageProgramType = SageProgramType
        InitializeComponent()
    End Sub

End Class
