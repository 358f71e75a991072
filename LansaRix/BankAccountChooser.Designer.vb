Partial Class BankAccountChooser
    Inherits SageListChooser

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'BankAccountChooser
        '
        Me.Name = "BankAccountChooser"
        Me.Text = "Choose Bank Account"
        Me.ResumeLayout(False)

    End Sub
End Class
