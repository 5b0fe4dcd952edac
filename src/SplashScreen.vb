''' <summary>
''' The About window: the program's title and version, closed with OK.
''' </summary>
Public Class SplashScreen

    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblTitle.Text = My.Application.Info.Title
        lblVersion.Text = "Versione " & My.Application.Info.Version.ToString
    End Sub
End Class
