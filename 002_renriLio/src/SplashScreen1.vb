Partial NotInheritable Class SplashScreen1

    ''' <summary>
    ''' This text replaces the designer values at load. String.Format changes Version.Text only
    ''' where it holds {0} or {1} placeholders.
    ''' </summary>
    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Set up the dialog text at runtime.

        'Application title
        ApplicationTitle2.Text = "Analysis tool to quantify the effect of superheavy vehicles on pavements"

        Develop.Text = "Develop by A. Martin, PhD; L. Tremblay, PhD; and R. Gagnon, PhD"
        'Format product version.
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        'Copyright info
        Copyright.Text = My.Application.Info.Copyright

    End Sub

End Class
