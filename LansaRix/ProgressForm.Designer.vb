<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgressForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgressForm))
        Me.ProgressGroupBox = New Infragistics.Win.Misc.UltraGroupBox
        Me.ProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.BtnCancel = New Infragistics.Win.Misc.UltraButton
        CType(Me.ProgressGroupBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProgressGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProgressGroupBox
        '
        Me.ProgressGroupBox.Controls.Add(Me.ProgressBar1)
        Me.ProgressGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.ProgressGroupBox.Name = "ProgressGroupBox"
        Me.ProgressGroupBox.Size = New System.Drawing.Size(345, 73)
        Me.ProgressGroupBox.TabIndex = 1
        Me.ProgressGroupBox.Text = "Progress"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProgressBar1.Location = New System.Drawing.Point(20, 33)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(303, 18)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 0
        Me.ProgressBar1.Text = "[Formatted]"
        Me.ProgressBar1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(146, 91)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 23)
        Me.BtnCancel.TabIndex = 2
        Me.BtnCancel.Text = "Cancel"
        '
        'ProgressForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(371, 124)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.ProgressGroupBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ProgressForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.ProgressGroupBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProgressGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProgressGroupBox As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents BtnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
End Class
