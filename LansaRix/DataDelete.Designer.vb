<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataDelete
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
        Me.GroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.ChkCustOrd = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.ChkOpenPOPs = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.ChkReportHistory = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.OK_Button = New Infragistics.Win.Misc.UltraButton
        Me.Cancel_Button = New Infragistics.Win.Misc.UltraButton
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ChkCustOrd)
        Me.GroupBox1.Controls.Add(Me.ChkOpenPOPs)
        Me.GroupBox1.Controls.Add(Me.ChkReportHistory)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 100)
        Me.GroupBox1.Text = "Delete"
        '
        'ChkCustOrd
        '
        Me.ChkCustOrd.Location = New System.Drawing.Point(10, 20)
        Me.ChkCustOrd.Name = "ChkCustOrd"
        Me.ChkCustOrd.Size = New System.Drawing.Size(300, 20)
        Me.ChkCustOrd.Text = "Orders not saved to Sage, and their customers"
        '
        'ChkOpenPOPs
        '
        Me.ChkOpenPOPs.Location = New System.Drawing.Point(10, 44)
        Me.ChkOpenPOPs.Name = "ChkOpenPOPs"
        Me.ChkOpenPOPs.Size = New System.Drawing.Size(300, 20)
        Me.ChkOpenPOPs.Text = "Open purchase orders"
        '
        'ChkReportHistory
        '
        Me.ChkReportHistory.Location = New System.Drawing.Point(10, 68)
        Me.ChkReportHistory.Name = "ChkReportHistory"
        Me.ChkReportHistory.Size = New System.Drawing.Size(300, 20)
        Me.ChkReportHistory.Text = "Report history (orders saved to Sage)"
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(176, 122)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(257, 122)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.Text = "Cancel"
        '
        'DataDelete
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(344, 157)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DataDelete"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Empty Orders Database"
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents ChkCustOrd As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents ChkOpenPOPs As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents ChkReportHistory As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents OK_Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Cancel_Button As Infragistics.Win.Misc.UltraButton
End Class
