Public Class Form8

    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Title, version and copyright come from the assembly, as on the splash screen.
        LabelTitle.Text = My.Application.Info.Title
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString(3)
        LabelCopyright.Text = My.Application.Info.Copyright
    End Sub

End Class
