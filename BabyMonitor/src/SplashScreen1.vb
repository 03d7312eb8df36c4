Public NotInheritable Class SplashScreen1

    'Shown by My.Application while Form1 loads; it shows the program's title and version.
    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitle.Text = My.Application.Info.Title
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

End Class
