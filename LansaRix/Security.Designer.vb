<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Security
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
        Me.Label1 = New Infragistics.Win.Misc.UltraLabel
        Me.TxtPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.ChkLockJobEditor = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.ChkLockOrderEditor = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.ChkLockPreferences = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.ChkLockHistoryData = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.OK_Button = New Infragistics.Win.Misc.UltraButton
        Me.Cancel_Button = New Infragistics.Win.Misc.UltraButton
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Admin Password"
        '
        'TxtPassword
        '
        Me.TxtPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdminPassword", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtPassword.Location = New System.Drawing.Point(118, 12)
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.PasswordChar = "*"c
        Me.TxtPassword.Size = New System.Drawing.Size(214, 21)
        Me.TxtPassword.TabIndex = 1
        Me.TxtPassword.Text = My.MySettings.Default.AdminPassword
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ChkLockJobEditor)
        Me.GroupBox1.Controls.Add(Me.ChkLockOrderEditor)
        Me.GroupBox1.Controls.Add(Me.ChkLockPreferences)
        Me.GroupBox1.Controls.Add(Me.ChkLockHistoryData)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 120)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.Text = "Ask for the password before"
        '
        'ChkLockJobEditor
        '
        Me.ChkLockJobEditor.Checked = My.MySettings.Default.LockJobEditor
        Me.ChkLockJobEditor.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "LockJobEditor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChkLockJobEditor.Location = New System.Drawing.Point(10, 20)
        Me.ChkLockJobEditor.Name = "ChkLockJobEditor"
        Me.ChkLockJobEditor.Size = New System.Drawing.Size(300, 20)
        Me.ChkLockJobEditor.TabIndex = 0
        Me.ChkLockJobEditor.Text = "Adding, editing or deleting jobs"
        '
        'ChkLockOrderEditor
        '
        Me.ChkLockOrderEditor.Checked = My.MySettings.Default.LockOrderEditor
        Me.ChkLockOrderEditor.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "LockOrderEditor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChkLockOrderEditor.Location = New System.Drawing.Point(10, 44)
        Me.ChkLockOrderEditor.Name = "ChkLockOrderEditor"
        Me.ChkLockOrderEditor.Size = New System.Drawing.Size(300, 20)
        Me.ChkLockOrderEditor.TabIndex = 1
        Me.ChkLockOrderEditor.Text = "Editing or deleting orders"
        '
        'ChkLockPreferences
        '
        Me.ChkLockPreferences.Checked = My.MySettings.Default.LockPreferences
        Me.ChkLockPreferences.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "LockPreferences", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChkLockPreferences.Location = New System.Drawing.Point(10, 68)
        Me.ChkLockPreferences.Name = "ChkLockPreferences"
        Me.ChkLockPreferences.Size = New System.Drawing.Size(300, 20)
        Me.ChkLockPreferences.TabIndex = 2
        Me.ChkLockPreferences.Text = "Changing the preferences"
        '
        'ChkLockHistoryData
        '
        Me.ChkLockHistoryData.Checked = My.MySettings.Default.LockHistoryData
        Me.ChkLockHistoryData.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "LockHistoryData", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChkLockHistoryData.Location = New System.Drawing.Point(10, 92)
        Me.ChkLockHistoryData.Name = "ChkLockHistoryData"
        Me.ChkLockHistoryData.Size = New System.Drawing.Size(300, 20)
        Me.ChkLockHistoryData.TabIndex = 3
        Me.ChkLockHistoryData.Text = "Erasing the history"
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(176, 175)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(257, 175)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 4
        Me.Cancel_Button.Text = "Cancel"
        '
        'Security
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(344, 210)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtPassword)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Security"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Security"
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TxtPassword As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents GroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents ChkLockJobEditor As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents ChkLockOrderEditor As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents ChkLockPreferences As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents ChkLockHistoryData As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents OK_Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Cancel_Button As Infragistics.Win.Misc.UltraButton
End Class
