<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FieldMapEditor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CboCustTbl = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CboCustTblCustID = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CboOrdTbl = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CboOrdTblCustID = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CboOrdTblOrderID = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CboOrdTblFlagField = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CboUpdateTbl = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CboItemsTbl = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CboItemsTblOrderID = New System.Windows.Forms.ComboBox()
        Me.GridFields = New System.Windows.Forms.DataGridView()
        Me.AppTable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AppField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DbField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LstColumns = New System.Windows.Forms.ListBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        CType(Me.GridFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Customers table"
        '
        'CboCustTbl
        '
        Me.CboCustTbl.Location = New System.Drawing.Point(116, 12)
        Me.CboCustTbl.Name = "CboCustTbl"
        Me.CboCustTbl.Size = New System.Drawing.Size(170, 21)
        Me.CboCustTbl.TabIndex = 1
        Me.CboCustTbl.Tag = "DbCustTbl"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(300, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Customer ID"
        '
        'CboCustTblCustID
        '
        Me.CboCustTblCustID.Location = New System.Drawing.Point(404, 12)
        Me.CboCustTblCustID.Name = "CboCustTblCustID"
        Me.CboCustTblCustID.Size = New System.Drawing.Size(170, 21)
        Me.CboCustTblCustID.TabIndex = 3
        Me.CboCustTblCustID.Tag = "DbCustTblCustID"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Orders table"
        '
        'CboOrdTbl
        '
        Me.CboOrdTbl.Location = New System.Drawing.Point(116, 40)
        Me.CboOrdTbl.Name = "CboOrdTbl"
        Me.CboOrdTbl.Size = New System.Drawing.Size(170, 21)
        Me.CboOrdTbl.TabIndex = 5
        Me.CboOrdTbl.Tag = "DbOrdTbl"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(300, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Customer ID"
        '
        'CboOrdTblCustID
        '
        Me.CboOrdTblCustID.Location = New System.Drawing.Point(404, 40)
        Me.CboOrdTblCustID.Name = "CboOrdTblCustID"
        Me.CboOrdTblCustID.Size = New System.Drawing.Size(170, 21)
        Me.CboOrdTblCustID.TabIndex = 7
        Me.CboOrdTblCustID.Tag = "DbOrdTblCustID"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(300, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Order ID"
        '
        'CboOrdTblOrderID
        '
        Me.CboOrdTblOrderID.Location = New System.Drawing.Point(404, 68)
        Me.CboOrdTblOrderID.Name = "CboOrdTblOrderID"
        Me.CboOrdTblOrderID.Size = New System.Drawing.Size(170, 21)
        Me.CboOrdTblOrderID.TabIndex = 9
        Me.CboOrdTblOrderID.Tag = "DbOrdTblOrderID"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(300, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Flag field"
        '
        'CboOrdTblFlagField
        '
        Me.CboOrdTblFlagField.Location = New System.Drawing.Point(404, 96)
        Me.CboOrdTblFlagField.Name = "CboOrdTblFlagField"
        Me.CboOrdTblFlagField.Size = New System.Drawing.Size(170, 21)
        Me.CboOrdTblFlagField.TabIndex = 11
        Me.CboOrdTblFlagField.Tag = "DbOrdTblFlagField"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 20)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Update table"
        '
        'CboUpdateTbl
        '
        Me.CboUpdateTbl.Location = New System.Drawing.Point(116, 68)
        Me.CboUpdateTbl.Name = "CboUpdateTbl"
        Me.CboUpdateTbl.Size = New System.Drawing.Size(170, 21)
        Me.CboUpdateTbl.TabIndex = 13
        Me.CboUpdateTbl.Tag = "DbUpdateTbl"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 127)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Items table"
        '
        'CboItemsTbl
        '
        Me.CboItemsTbl.Location = New System.Drawing.Point(116, 124)
        Me.CboItemsTbl.Name = "CboItemsTbl"
        Me.CboItemsTbl.Size = New System.Drawing.Size(170, 21)
        Me.CboItemsTbl.TabIndex = 15
        Me.CboItemsTbl.Tag = "DbItemsTbl"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(300, 127)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 20)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Order ID"
        '
        'CboItemsTblOrderID
        '
        Me.CboItemsTblOrderID.Location = New System.Drawing.Point(404, 124)
        Me.CboItemsTblOrderID.Name = "CboItemsTblOrderID"
        Me.CboItemsTblOrderID.Size = New System.Drawing.Size(170, 21)
        Me.CboItemsTblOrderID.TabIndex = 17
        Me.CboItemsTblOrderID.Tag = "DbItemsTblOrderID"
        '
        'GridFields
        '
        Me.GridFields.AllowUserToAddRows = False
        Me.GridFields.AllowUserToDeleteRows = False
        Me.GridFields.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AppTable, Me.AppField, Me.Field, Me.DbField})
        Me.GridFields.Location = New System.Drawing.Point(12, 156)
        Me.GridFields.Name = "GridFields"
        Me.GridFields.RowHeadersVisible = False
        Me.GridFields.Size = New System.Drawing.Size(420, 280)
        Me.GridFields.TabIndex = 18
        '
        'AppTable
        '
        Me.AppTable.Name = "AppTable"
        Me.AppTable.Visible = False
        '
        'AppField
        '
        Me.AppField.Name = "AppField"
        Me.AppField.Visible = False
        '
        'Field
        '
        Me.Field.HeaderText = "Field"
        Me.Field.Name = "Field"
        Me.Field.ReadOnly = True
        Me.Field.Width = 200
        '
        'DbField
        '
        Me.DbField.HeaderText = "Database Column"
        Me.DbField.Name = "DbField"
        Me.DbField.Width = 200
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(440, 156)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(140, 30)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Double-click a column to map the chosen field to it"
        '
        'LstColumns
        '
        Me.LstColumns.Location = New System.Drawing.Point(440, 190)
        Me.LstColumns.Name = "LstColumns"
        Me.LstColumns.Size = New System.Drawing.Size(140, 246)
        Me.LstColumns.TabIndex = 20
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(424, 446)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(75, 24)
        Me.BtnOK.TabIndex = 21
        Me.BtnOK.Text = "OK"
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Location = New System.Drawing.Point(505, 446)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 24)
        Me.BtnCancel.TabIndex = 22
        Me.BtnCancel.Text = "Cancel"
        '
        'FieldMapEditor
        '
        Me.AcceptButton = Me.BtnOK
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(592, 480)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CboCustTbl)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CboCustTblCustID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CboOrdTbl)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CboOrdTblCustID)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CboOrdTblOrderID)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CboOrdTblFlagField)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CboUpdateTbl)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CboItemsTbl)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CboItemsTblOrderID)
        Me.Controls.Add(Me.GridFields)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LstColumns)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.BtnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FieldMapEditor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Field Map"
        CType(Me.GridFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CboCustTbl As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CboCustTblCustID As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CboOrdTbl As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CboOrdTblCustID As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CboOrdTblOrderID As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CboOrdTblFlagField As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CboUpdateTbl As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CboItemsTbl As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CboItemsTblOrderID As System.Windows.Forms.ComboBox
    Friend WithEvents GridFields As System.Windows.Forms.DataGridView
    Friend WithEvents AppTable As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AppField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DbField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LstColumns As System.Windows.Forms.ListBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
End Class
