Partial Class TaxCodeChooser
    Inherits SageListChooser

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'TaxCodeChooser
        '
        Me.Name = "TaxCodeChooser"
        Me.Text = "Choose Tax Code"
        Me.ResumeLayout(False)

    End Sub
End Class
