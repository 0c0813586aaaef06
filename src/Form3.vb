Imports UglyToad.PdfPig
Imports UglyToad.PdfPig.DocumentLayoutAnalysis.TextExtractor
Public Class Form3

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        OpenFileDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' The text of every page of the chosen PDF is shown, page after page. A file that is no
    ''' readable PDF leaves the text as it was.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

        Try

            Using pdf As PdfDocument = PdfDocument.Open(OpenFileDialog1.FileName)
                TextBox1.Text = String.Join(vbCrLf & vbCrLf, pdf.GetPages().Select(Function(page) ContentOrderTextExtractor.GetText(page)))
            End Using

        Catch exc As Exception

            MsgBox("PDF kann nicht gelesen werden.", MsgBoxStyle.Critical)

        End Try

    End Sub

End Class
