<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CsvMapperTips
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Infragistics.Win.Misc.UltraLabel
        Me.CheckBox1 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.OK_Button = New Infragistics.Win.Misc.UltraButton
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(376, 120)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Open a sample CSV, XLS or XLSX file of the kind this job imports. Its first rows " & _
            "are shown with a yellow row at the top: in that row, choose for each column the field it fills." & vbCrLf & vbCrLf & _
            "Columns already named like a field are mapped by themselves and shown in grey. Tick " & _
            """First Row Contains Field Names"" when the file has a header row."
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(12, 140)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(250, 20)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Don't show these tips again"
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(313, 138)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 2
        Me.OK_Button.Text = "OK"
        '
        'CsvMapperTips
        '
        Me.AcceptButton = Me.OK_Button
        Me.ClientSize = New System.Drawing.Size(400, 173)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "CsvMapperTips"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "CSV/Excel Mapping Tips"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents CheckBox1 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents OK_Button As Infragistics.Win.Misc.UltraButton
End Class
