' Implements DeployLX's ICustomForm; the constructor runs InitializeComponent to set up the
' instance.
Partial Public Class SubscriptionExtend
    Implements DeployLX.Licensing.v3.ICustomForm

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
