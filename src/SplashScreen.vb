''' <summary>
''' Fills the splash labels from the assembly information at load; the version shows major and minor
''' only, such as 2.1.
''' </summary>
Public NotInheritable Class SplashScreen

    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LblTitle.Text = My.Application.Info.Title
        LblVersion.Text = String.Format("Version {0}.{1}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        LblCopyright.Text = My.Application.Info.Copyright
    End Sub

End Class
