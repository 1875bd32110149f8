Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
            ' SaveMySettingsOnExit is also set; this saves settings at shutdown as well.
            My.Settings.Save()
        End Sub

        ' Mono's Visual Basic runtime has no ClickOnce deployment: this program is never network-deployed.
        Public Shadows ReadOnly Property IsNetworkDeployed As Boolean = False
        Public Shadows ReadOnly Property Deployment As Object = Nothing

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        End Sub

    End Class

End Namespace
