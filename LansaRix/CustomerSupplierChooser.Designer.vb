Partial Class CustomerSupplierChooser
    Inherits SageListChooser

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'CustomerSupplierChooser
        '
        Me.Name = "CustomerSupplierChooser"
        Me.ResumeLayout(False)

    End Sub
End Class
