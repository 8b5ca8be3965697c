''' <summary>
''' Start-up screen with the product name and version from the assembly. frmMain_Load shows it
''' with ShowDialog, and SplashTimer closes it by itself.
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProductName.Text = My.Application.Info.ProductName
        lblVersion.Text = String.Format(ml_string(152, "Version {0}"), My.Application.Info.Version.ToString)
        SplashTimer.Start()
    End Sub

    Private Sub SplashTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplashTimer.Tick
        SplashTimer.Stop()
        Me.Close()
    End Sub
End Class
