Partial Class NominalCodeChooser
    Inherits SageListChooser

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'NominalCodeChooser
        '
        Me.Name = "NominalCodeChooser"
        Me.Text = "Choose Nominal Code"
        Me.ResumeLayout(False)

    End Sub
End Class
