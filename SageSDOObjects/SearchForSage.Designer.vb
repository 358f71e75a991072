<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SearchForSage
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private Sub InitializeComponent()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnPath = New System.Windows.Forms.ColumnHeader()
        Me.ColumnCompany = New System.Windows.Forms.ColumnHeader()
        Me.ColumnVersion = New System.Windows.Forms.ColumnHeader()
        Me.LblSearching = New System.Windows.Forms.Label()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnPath, Me.ColumnCompany, Me.ColumnVersion})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(12, 12)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(560, 280)
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ColumnPath.Text = "Path"
        Me.ColumnPath.Width = 300
        Me.ColumnCompany.Text = "Company"
        Me.ColumnCompany.Width = 180
        Me.ColumnVersion.Text = "Version"
        '
        'LblSearching
        '
        Me.LblSearching.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LblSearching.AutoEllipsis = True
        Me.LblSearching.Location = New System.Drawing.Point(12, 305)
        Me.LblSearching.Name = "LblSearching"
        Me.LblSearching.Size = New System.Drawing.Size(380, 23)
        '
        'BtnOK
        '
        Me.BtnOK.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.BtnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BtnOK.Location = New System.Drawing.Point(416, 300)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(75, 23)
        Me.BtnOK.Text = "OK"
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Location = New System.Drawing.Point(497, 300)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 23)
        Me.BtnCancel.Text = "Cancel"
        '
        'SearchForSage
        '
        Me.AcceptButton = Me.BtnOK
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(584, 335)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.LblSearching)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.BtnCancel)
        Me.Name = "SearchForSage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Search for Sage data"
        Me.ResumeLayout(False)
    End Sub

    Public WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnPath As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnCompany As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnVersion As System.Windows.Forms.ColumnHeader
    Friend WithEvents LblSearching As System.Windows.Forms.Label
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
End Class
