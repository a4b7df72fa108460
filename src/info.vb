Public Class info

    Private Sub info_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ApplicationTitle.Text = My.Application.Info.Title
        ' Version.Text starts as the format template, as on the splash screen.
        Version.Text = String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)
        Copyright.Text = My.Application.Info.Copyright
    End Sub

End Class
