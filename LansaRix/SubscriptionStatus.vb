''' <summary>
''' Tells when the subscription expires and asks how many days before the expiry date to remind
''' again. TimerUpdateCheck_Tick shows it, hides the reminder controls once the subscription has
''' expired, and saves the settings when this returns OK.
''' </summary>
Public Class SubscriptionStatus

    Public Sub New(ByVal Expires As Date)
        InitializeComponent()
        Label1.Text = "Your subscription expires on " & Expires.ToLongDateString & ", click the Renew button to renew it."
        For Each Days As Integer In {30, 14, 7, 1}
            UltraComboEditor1.Items.Add(Days, CStr(Days))
        Next
        UltraComboEditor1.Value = My.Settings.SubscriptionReminderDays
    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        My.Settings.SubscriptionReminderDays = CInt(UltraComboEditor1.Value)
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub BtnRenew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRenew.Click
        Process.Start("http://www.vendor-site.example/products.aspx?SerialNo=" & Applicense.License.SerialNumber)
    End Sub

End Class
