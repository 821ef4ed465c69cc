''' <summary>
''' Shown by My.Application while the main window loads.
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Version.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
    End Sub

End Class
