Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '   Set the title of the application.
        If My.Application.Info.Title <> "" Then
            Me.ApplicationTitle.Text = My.Application.Info.Title
        Else
            ' With no assembly title set, the assembly name is shown instead, minus any text after
            ' its last dot.
            Me.ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        '   Format the version information using the text set into the VersionLabel control
        '       at design time as the formatting string.  This allows for effective
        '       localization if desired.
        Me.Version.Text = System.String.Format(Me.Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        '   Copyright info
        Me.Copyright.Text = My.Application.Info.Copyright

    End Sub

End Class
