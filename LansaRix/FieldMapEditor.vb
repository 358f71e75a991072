''' <summary>
''' The field map editor the database pages of the job wizard open: it picks the job's tables and
''' key columns from the database, through a DatabaseExplorer, and maps each import field to a
''' column. Nothing is written to the job or its field map unless OK is clicked.
''' </summary>
Public Class FieldMapEditor

    Private JobRecord As DataView
    Private JobID As Integer
    Private Explorer As DatabaseExplorer

    Public Sub New(ByVal JobRecord As DataView, ByVal JobID As Integer, ByVal Explorer As DatabaseExplorer)
        InitializeComponent()
        Me.JobRecord = JobRecord
        Me.JobID = JobID
        Me.Explorer = Explorer
    End Sub

    ''' <summary>
    ''' The combos for the job's table and key columns; each one's Tag names its Jobs column.
    ''' </summary>
    Private Function JobCombos() As ComboBox()
        Return New ComboBox() {CboCustTbl, CboCustTblCustID, CboOrdTbl, CboOrdTblCustID, CboOrdTblOrderID, CboOrdTblFlagField, CboUpdateTbl, CboItemsTbl, CboItemsTblOrderID}
    End Function

    ''' <summary>
    ''' The table combo that a module's fields and key columns are read from.
    ''' </summary>
    Private Function ModuleTable(ByVal AppTable As Integer) As ComboBox
        Select Case AppTable
            Case AppTableType.Customers : Return CboCustTbl
            Case AppTableType.Orders : Return CboOrdTbl
        End Select
        Return CboItemsTbl
    End Function

    Private Sub FieldMapEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Tables() As Object = Explorer.GetTables.ToArray
        For Each Cbo As ComboBox In New ComboBox() {CboCustTbl, CboOrdTbl, CboUpdateTbl, CboItemsTbl}
            Cbo.Items.AddRange(Tables)
        Next
        For Each Cbo As ComboBox In JobCombos()
            Cbo.Text = JobRecord(0)(Cbo.Tag.ToString).ToString
        Next
        TableChanged(CboCustTbl, e)
        TableChanged(CboOrdTbl, e)
        TableChanged(CboItemsTbl, e)

        Dim FieldList As New SOIFieldList
        For Each F As SOIFieldList.FieldsRow In FieldList.Fields.Select("IsCustomField = False", "SoiModule, ID")
            Dim Mapped() As DataRow = AppDataSet.FieldMappings.Select("JobID=" & JobID & " AND AppTable=" & F.SoiModule & " AND AppField='" & F.Name & "'")
            Dim DbField As String = ""
            If Mapped.Length > 0 Then DbField = Mapped(0)("DbField").ToString
            GridFields.Rows.Add(F.SoiModule, F.Name, [Enum].GetName(GetType(TableID), F.SoiModule) & ": " & F.Description, DbField)
        Next
        ' Mono moves the current cell while the rows are added: the columns offered are those of the
        ' current row's table once all rows are in.
        GridFields_CurrentCellChanged(GridFields, e)
    End Sub

    ''' <summary>
    ''' A table's key column combos offer that table's columns; what they hold is kept.
    ''' </summary>
    Private Sub TableChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboCustTbl.SelectionChangeCommitted, CboOrdTbl.SelectionChangeCommitted, CboItemsTbl.SelectionChangeCommitted, CboCustTbl.Leave, CboOrdTbl.Leave, CboItemsTbl.Leave
        Dim KeyCombos() As ComboBox
        If sender Is CboCustTbl Then
            KeyCombos = New ComboBox() {CboCustTblCustID}
        ElseIf sender Is CboOrdTbl Then
            KeyCombos = New ComboBox() {CboOrdTblCustID, CboOrdTblOrderID, CboOrdTblFlagField}
        Else
            KeyCombos = New ComboBox() {CboItemsTblOrderID}
        End If
        Dim Columns() As Object = ColumnsOf(CType(sender, ComboBox))
        For Each Cbo As ComboBox In KeyCombos
            Dim Current As String = Cbo.Text
            Cbo.Items.Clear()
            Cbo.Items.AddRange(Columns)
            Cbo.Text = Current
        Next
    End Sub

    Private Function ColumnsOf(ByVal TableCombo As ComboBox) As Object()
        ' The chosen item is read before the text, which a SelectionChangeCommitted has not set yet.
        Dim Table As String = TableCombo.Text
        If TableCombo.SelectedItem IsNot Nothing Then Table = TableCombo.SelectedItem.ToString
        If Table = "" Then Return New Object() {}
        Return Explorer.GetColumns(Table).ToArray
    End Function

    Private Sub GridFields_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridFields.CurrentCellChanged
        LstColumns.Items.Clear()
        If GridFields.CurrentRow IsNot Nothing Then
            LstColumns.Items.AddRange(ColumnsOf(ModuleTable(CInt(GridFields.CurrentRow.Cells("AppTable").Value))))
        End If
    End Sub

    Private Sub LstColumns_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LstColumns.DoubleClick
        If GridFields.CurrentRow IsNot Nothing AndAlso LstColumns.SelectedItem IsNot Nothing Then
            GridFields.CurrentRow.Cells("DbField").Value = LstColumns.SelectedItem.ToString
        End If
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        GridFields.EndEdit()
        For Each Cbo As ComboBox In JobCombos()
            JobRecord(0)(Cbo.Tag.ToString) = Cbo.Text
        Next
        ' A field left empty loses its mapping; the others are updated or added.
        For Each Row As DataGridViewRow In GridFields.Rows
            Dim AppField As String = Row.Cells("AppField").Value.ToString
            Dim AppTable As Integer = CInt(Row.Cells("AppTable").Value)
            Dim DbField As String = "" & Row.Cells("DbField").Value
            Dim Mapped() As DataRow = AppDataSet.FieldMappings.Select("JobID=" & JobID & " AND AppTable=" & AppTable & " AND AppField='" & AppField & "'")
            If Mapped.Length > 0 Then
                If DbField = "" Then
                    Mapped(0).Delete()
                ElseIf Mapped(0)("DbField").ToString <> DbField Then
                    Mapped(0)("DbField") = DbField
                End If
            ElseIf DbField <> "" Then
                Dim r As DataRow = AppDataSet.FieldMappings.NewRow
                r("AppField") = AppField
                r("AppTable") = AppTable
                r("DbField") = DbField
                r("JobID") = JobID
                AppDataSet.FieldMappings.Rows.Add(r)
            End If
        Next
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
