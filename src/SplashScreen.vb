Public NotInheritable Class SplashScreen
    '----------------------------------------------------------------------------------------
    ' DESCRIPTION: Standard splash screen informing the user of version and copyright info.
    '----------------------------------------------------------------------------------------
    '---------------
    ' SPLASH SCREEN
    '---------------
    Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set the version information.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ' Uses the assembly name when no title is set.
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' The designer text is the format string, so 1.5 shows as "Version 1.05".
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        Copyright.Text = My.Application.Info.Copyright

    End Sub

End Class
