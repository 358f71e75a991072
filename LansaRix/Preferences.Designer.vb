<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Preferences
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
        Me.ChkUseIEProxySettings = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.ChkUseProxy = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label1 = New Infragistics.Win.Misc.UltraLabel
        Me.TxtProxyAddress = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label2 = New Infragistics.Win.Misc.UltraLabel
        Me.TxtProxyPort = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label3 = New Infragistics.Win.Misc.UltraLabel
        Me.TxtProxyUserName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label4 = New Infragistics.Win.Misc.UltraLabel
        Me.TxtProxyPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label5 = New Infragistics.Win.Misc.UltraLabel
        Me.TxtProxyDomain = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.GroupBox2 = New Infragistics.Win.Misc.UltraGroupBox
        Me.ChkUsingSimpleShedule = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.NumSheduleInterval = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New Infragistics.Win.Misc.UltraLabel
        Me.TxtLiveUpdateKey = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.ChkSuppressWelcome = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.OK_Button = New Infragistics.Win.Misc.UltraButton
        Me.Cancel_Button = New Infragistics.Win.Misc.UltraButton
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumSheduleInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ChkUseIEProxySettings)
        Me.GroupBox1.Controls.Add(Me.ChkUseProxy)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TxtProxyAddress)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtProxyPort)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TxtProxyUserName)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TxtProxyPassword)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtProxyDomain)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(340, 200)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "Proxy Server"
        '
        'ChkUseIEProxySettings
        '
        Me.ChkUseIEProxySettings.Checked = My.MySettings.Default.UseIEProxySettings
        Me.ChkUseIEProxySettings.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseIEProxySettings", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChkUseIEProxySettings.Location = New System.Drawing.Point(10, 20)
        Me.ChkUseIEProxySettings.Name = "ChkUseIEProxySettings"
        Me.ChkUseIEProxySettings.Size = New System.Drawing.Size(300, 20)
        Me.ChkUseIEProxySettings.TabIndex = 0
        Me.ChkUseIEProxySettings.Text = "Use the Internet Explorer proxy settings"
        '
        'ChkUseProxy
        '
        Me.ChkUseProxy.Checked = My.MySettings.Default.UseProxy
        Me.ChkUseProxy.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseProxy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChkUseProxy.Location = New System.Drawing.Point(10, 44)
        Me.ChkUseProxy.Name = "ChkUseProxy"
        Me.ChkUseProxy.Size = New System.Drawing.Size(300, 20)
        Me.ChkUseProxy.TabIndex = 1
        Me.ChkUseProxy.Text = "Use this proxy server"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.Text = "Address"
        '
        'TxtProxyAddress
        '
        Me.TxtProxyAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProxyAddress", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtProxyAddress.Location = New System.Drawing.Point(125, 70)
        Me.TxtProxyAddress.Name = "TxtProxyAddress"
        Me.TxtProxyAddress.Size = New System.Drawing.Size(200, 21)
        Me.TxtProxyAddress.TabIndex = 2
        Me.TxtProxyAddress.Text = My.MySettings.Default.ProxyAddress
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 20)
        Me.Label2.Text = "Port"
        '
        'TxtProxyPort
        '
        Me.TxtProxyPort.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProxyPort", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtProxyPort.Location = New System.Drawing.Point(125, 95)
        Me.TxtProxyPort.Name = "TxtProxyPort"
        Me.TxtProxyPort.Size = New System.Drawing.Size(200, 21)
        Me.TxtProxyPort.TabIndex = 3
        Me.TxtProxyPort.Text = My.MySettings.Default.ProxyPort
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.Text = "User Name"
        '
        'TxtProxyUserName
        '
        Me.TxtProxyUserName.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProxyUserName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtProxyUserName.Location = New System.Drawing.Point(125, 120)
        Me.TxtProxyUserName.Name = "TxtProxyUserName"
        Me.TxtProxyUserName.Size = New System.Drawing.Size(200, 21)
        Me.TxtProxyUserName.TabIndex = 4
        Me.TxtProxyUserName.Text = My.MySettings.Default.ProxyUserName
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 20)
        Me.Label4.Text = "Password"
        '
        'TxtProxyPassword
        '
        Me.TxtProxyPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProxyPassword", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtProxyPassword.Location = New System.Drawing.Point(125, 145)
        Me.TxtProxyPassword.Name = "TxtProxyPassword"
        Me.TxtProxyPassword.PasswordChar = "*"c
        Me.TxtProxyPassword.Size = New System.Drawing.Size(200, 21)
        Me.TxtProxyPassword.TabIndex = 5
        Me.TxtProxyPassword.Text = My.MySettings.Default.ProxyPassword
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 172)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 20)
        Me.Label5.Text = "Domain"
        '
        'TxtProxyDomain
        '
        Me.TxtProxyDomain.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProxyDomain", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtProxyDomain.Location = New System.Drawing.Point(125, 170)
        Me.TxtProxyDomain.Name = "TxtProxyDomain"
        Me.TxtProxyDomain.Size = New System.Drawing.Size(200, 21)
        Me.TxtProxyDomain.TabIndex = 6
        Me.TxtProxyDomain.Text = My.MySettings.Default.ProxyDomain
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ChkUsingSimpleShedule)
        Me.GroupBox2.Controls.Add(Me.NumSheduleInterval)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 220)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(340, 50)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.Text = "Retrieve orders of every job every (minutes)"
        '
        'ChkUsingSimpleShedule
        '
        Me.ChkUsingSimpleShedule.Checked = My.MySettings.Default.UsingSimpleShedule
        Me.ChkUsingSimpleShedule.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UsingSimpleShedule", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChkUsingSimpleShedule.Location = New System.Drawing.Point(10, 20)
        Me.ChkUsingSimpleShedule.Name = "ChkUsingSimpleShedule"
        Me.ChkUsingSimpleShedule.Size = New System.Drawing.Size(200, 20)
        Me.ChkUsingSimpleShedule.TabIndex = 0
        Me.ChkUsingSimpleShedule.Text = "While the program is open"
        '
        'NumSheduleInterval
        '
        Me.NumSheduleInterval.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SheduleInterval", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumSheduleInterval.Location = New System.Drawing.Point(250, 20)
        Me.NumSheduleInterval.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.NumSheduleInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumSheduleInterval.Name = "NumSheduleInterval"
        Me.NumSheduleInterval.Size = New System.Drawing.Size(75, 21)
        Me.NumSheduleInterval.TabIndex = 1
                '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(22, 283)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 20)
        Me.Label6.Text = "Live Update Key"
        '
        'TxtLiveUpdateKey
        '
        Me.TxtLiveUpdateKey.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "LiveUpdateKey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtLiveUpdateKey.Location = New System.Drawing.Point(137, 280)
        Me.TxtLiveUpdateKey.Name = "TxtLiveUpdateKey"
        Me.TxtLiveUpdateKey.Size = New System.Drawing.Size(200, 21)
        Me.TxtLiveUpdateKey.TabIndex = 2
        Me.TxtLiveUpdateKey.Text = My.MySettings.Default.LiveUpdateKey
        '
        'ChkSuppressWelcome
        '
        Me.ChkSuppressWelcome.Checked = My.MySettings.Default.SuppressWelcome
        Me.ChkSuppressWelcome.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SuppressWelcome", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChkSuppressWelcome.Location = New System.Drawing.Point(22, 308)
        Me.ChkSuppressWelcome.Name = "ChkSuppressWelcome"
        Me.ChkSuppressWelcome.Size = New System.Drawing.Size(300, 20)
        Me.ChkSuppressWelcome.TabIndex = 3
        Me.ChkSuppressWelcome.Text = "Do not show the welcome screen at start"
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(196, 340)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 4
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(277, 340)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 5
        Me.Cancel_Button.Text = "Cancel"
        '
        'Preferences
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(364, 375)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtLiveUpdateKey)
        Me.Controls.Add(Me.ChkSuppressWelcome)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Preferences"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preferences"
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.NumSheduleInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents ChkUseIEProxySettings As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents ChkUseProxy As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TxtProxyAddress As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TxtProxyPort As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TxtProxyUserName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TxtProxyPassword As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TxtProxyDomain As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents GroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents ChkUsingSimpleShedule As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents NumSheduleInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TxtLiveUpdateKey As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ChkSuppressWelcome As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents OK_Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Cancel_Button As Infragistics.Win.Misc.UltraButton
End Class
