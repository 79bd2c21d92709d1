Public NotInheritable Class SplashScreen

    ''' <summary>
    ''' Replaces the designer's "Version 2.0"; minor and build join without a dot, so 2.1.5 reads
    ''' "Version 2.15".
    ''' </summary>
    Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set up the dialog text at runtime according to the application's assembly information.  

        'Format version information
        Me.LabelVersion.Text = System.String.Format("Version {0}.{1}{2}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build)
    End Sub

End Class
