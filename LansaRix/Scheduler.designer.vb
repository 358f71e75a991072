<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Scheduler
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
        Me.components = New System.ComponentModel.Container
        Dim Override5 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim ToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("This is a list of Order Importer specific tasks, to enable/disable a specific job " & _
                                                                              "for each task check or uncheck the appropriate box.", Infragistics.Win.ToolTipImage.[Default], "Task List", Infragistics.Win.DefaultableBoolean.[Default])
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Scheduler))
        Me.OK_Button = New Infragistics.Win.Misc.UltraButton
        Me.Button4 = New Infragistics.Win.Misc.UltraButton
        Me.Button3 = New Infragistics.Win.Misc.UltraButton
        Me.Button1 = New Infragistics.Win.Misc.UltraButton
        Me.GroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraTree1 = New Infragistics.Win.UltraWinTree.UltraTree
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TxtUser = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.TxtPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.GroupBox3 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Label3 = New Infragistics.Win.Misc.UltraLabel
        Me.TxtConfirnPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label2 = New Infragistics.Win.Misc.UltraLabel
        Me.Label1 = New Infragistics.Win.Misc.UltraLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.UltraTree1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TxtConfirnPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(289, 357)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(92, 303)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(62, 23)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Edit"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(174, 303)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(62, 23)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Remove"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 303)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(62, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Add"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.UltraTree1)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(10, 5, 10, 10)
        Me.GroupBox1.Size = New System.Drawing.Size(246, 337)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.Text = "Scheduled Tasks"
        '
        'UltraTree1
        '
        Me.UltraTree1.FullRowSelect = True
        Me.UltraTree1.HideSelection = False
        Me.UltraTree1.Location = New System.Drawing.Point(10, 21)
        Me.UltraTree1.Name = "UltraTree1"
        Override5.LabelEdit = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraTree1.Override = Override5
        Me.UltraTree1.Size = New System.Drawing.Size(226, 276)
        Me.UltraTree1.TabIndex = 9
        ToolTipInfo1.ToolTipText = "This is a list of Order Importer specific tasks, to enable/disable a specific job " & _
            "for each task check or uncheck the appropriate box."
        ToolTipInfo1.ToolTipTitle = "Task List"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UltraTree1, ToolTipInfo1)
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "FolderClosed.gif")
        Me.ImageList1.Images.SetKeyName(1, "FolderOpen.gif")
        Me.ImageList1.Images.SetKeyName(2, "NewFile.gif")
        Me.ImageList1.Images.SetKeyName(3, "FileCabinet.gif")
        '
        'TxtUser
        '
        Me.TxtUser.Location = New System.Drawing.Point(107, 24)
        Me.TxtUser.Name = "TxtUser"
        Me.TxtUser.Size = New System.Drawing.Size(225, 21)
        Me.TxtUser.TabIndex = 13
        '
        'TxtPassword
        '
        Me.TxtPassword.Location = New System.Drawing.Point(107, 50)
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword.Size = New System.Drawing.Size(225, 21)
        Me.TxtPassword.TabIndex = 14
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.TxtConfirnPassword)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.TxtPassword)
        Me.GroupBox3.Controls.Add(Me.TxtUser)
        Me.GroupBox3.Location = New System.Drawing.Point(273, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(10, 5, 10, 10)
        Me.GroupBox3.Size = New System.Drawing.Size(359, 112)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.Text = "Run Task As"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Confirm Password"
        '
        'TxtConfirnPassword
        '
        Me.TxtConfirnPassword.Location = New System.Drawing.Point(107, 76)
        Me.TxtConfirnPassword.Name = "TxtConfirnPassword"
        Me.TxtConfirnPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtConfirnPassword.Size = New System.Drawing.Size(225, 21)
        Me.TxtConfirnPassword.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(48, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Password"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Computer/User"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(270, 137)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(134, 13)
        Me.LinkLabel1.TabIndex = 16
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Why do I need a password"
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.AutoPopDelay = 0
        Me.UltraToolTipManager1.ContainingControl = Me
        Me.UltraToolTipManager1.ToolTipImage = Infragistics.Win.ToolTipImage.Info
        '
        'Scheduler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(644, 387)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Scheduler"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scheduler"
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.UltraTree1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TxtConfirnPassword, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Button4 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Button3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Button1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TxtPassword As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents TxtUser As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents GroupBox3 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TxtConfirnPassword As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTree1 As Infragistics.Win.UltraWinTree.UltraTree
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
End Class
