Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set up the dialog text at runtime according to the application's assembly information.
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        Copyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AquaTool.Click
        ' The address goes to the shell, which opens it in the default browser. The form stays
        ' open.
        System.Diagnostics.Process.Start("http://research-group.example/")
    End Sub

    Private Sub soldaria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles soldaria.Click
        System.Diagnostics.Process.Start("http://www.institute.example/")
    End Sub

    Private Sub veldevik_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles veldevik.Click
        System.Diagnostics.Process.Start("http://www.university.example")
    End Sub

    Private Sub Copyright_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copyright.Click
        System.Diagnostics.Process.Start("http://www.company.example")
    End Sub

End Class
