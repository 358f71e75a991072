''' <summary>
''' The warning JobWizardAdvanced shows before its Custom Fields tab: OK opens the tab, and a
''' ticked CheckBox1 tells the caller not to show it again.
''' </summary>
Public Class CustomFieldsWarning
End Class
