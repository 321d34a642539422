Public NotInheritable Class SplashScreen1

    ''' <summary>
    ''' Version.Text is used as its own format string, so after the first load its placeholders are
    ''' gone and later loads leave it unchanged.
    ''' </summary>
    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        'Set up the dialog text at runtime according to the application's assembly information.  
        If My.Application.Info.Title <> "" Then
            ' Any non-empty assembly title is ignored and this fixed name is shown.
            ApplicationTitle.Text = "Renovation 12"
        Else
            'If the application title is missing, use the application name, without the extension
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        'Format the version information using the text set into the Version control at design time as the
        '  formatting string.  This allows for effective localization if desired.
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        'Copyright info
        Copyright.Text = My.Application.Info.Copyright


    End Sub

End Class
