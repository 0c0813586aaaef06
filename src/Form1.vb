' Runs a one-window text editor around TextBox1, where buttons, menu items and function keys open
' and save the text, read it aloud with the SAPI voice, print it, restyle it and show other forms.
' Opening and saving work in two steps: the handlers only show a dialog, and the dialog's FileOk
' handler does the file work, so a cancelled dialog touches no file. Font and colour chosen with
' Button3 and Button4 are stored in My.Settings and put back by Form1_Load on the next start.
' Printing keeps the text still to be printed in printRest from one PrintPage call to the next.
Imports System.Drawing.Printing
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs)

        SaveFileDialog1.ShowDialog()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


        ' objVoice has no type, so it is an Object and the speak call is late bound, which needs
        ' Option Strict Off; with its default flags SAPI's Speak returns only once the text has
        ' been spoken, so the window waits until then.
        Dim objVoice
        objVoice = CreateObject("sapi.spvoice")
        objVoice.speak(TextBox1.Text)
    End Sub

    Private Sub SaveFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk

        Dim file As System.IO.StreamWriter
        ' A StreamWriter opened on a path without append overwrites any existing file and by
        ' default writes UTF-8 without a byte order mark.
        file = New System.IO.StreamWriter(SaveFileDialog1.FileName)
        file.Write(TextBox1.Text)
        file.Close()

    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

        Dim read As System.IO.StreamReader
        ' The whole file replaces the editor text; StreamReader takes the encoding from a byte
        ' order mark if there is one and reads UTF-8 otherwise.
        read = New System.IO.StreamReader(OpenFileDialog1.FileName)
        TextBox1.Text = read.ReadToEnd()
        read.Close()

    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SpeichernToolStripMenuItem.Click

        ' This only shows the dialog, and SaveFileDialog1_FileOk writes the file once the user
        ' confirms a name.
        SaveFileDialog1.ShowDialog()

    End Sub

    Private Sub ÖffnenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÖffnenToolStripMenuItem.Click

        ' This only shows the dialog, and OpenFileDialog1_FileOk loads the file once the user
        ' confirms one.
        OpenFileDialog1.ShowDialog()

    End Sub

    Private Sub FontDialog1_Apply(sender As Object, e As EventArgs) Handles FontDialog1.Apply

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' On Cancel the editor keeps its font and the settings stay as they are.
        If FontDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        TextBox1.Font = FontDialog1.Font
        ' The settings are saved right away, and this is what lets Form1_Load restore the font on
        ' the next start.
        My.Settings.font = FontDialog1.Font
        My.Settings.Save()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' As with the font, Cancel keeps the colour and the settings as they are.
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        TextBox1.ForeColor = ColorDialog1.Color
        My.Settings.color = ColorDialog1.Color
        My.Settings.Save()

    End Sub

    Private Sub FontToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FontToolStripMenuItem.Click

        ' Unlike Button3, this path leaves My.Settings alone, so the font lasts only until the
        ' form loads again and Form1_Load puts back the saved one.
        If FontDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        TextBox1.Font = FontDialog1.Font


    End Sub

    Private Sub SchriftFarbeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SchriftFarbeToolStripMenuItem.Click

        ' The colour is not stored either, so the saved colour returns on the next load.
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        TextBox1.ForeColor = ColorDialog1.Color


    End Sub


    Private Sub TrackBar1_Scroll_1(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        ' The track bar runs from 30 to 99, so dividing by its maximum gives an opacity from about 0.30
        ' (30/99) up to exactly 1.0 at 99. The form can never become fully transparent.
        Me.Opacity = TrackBar1.Value / TrackBar1.Maximum
    End Sub

    Private Sub KalenderToolStripMenuItem_Click(sender As Object, e As EventArgs)

        ' Form2 is the project's default instance, and Show opens it without blocking, so the
        ' editor stays usable; if the form was closed, the next call creates it anew.
        Form2.Show()

    End Sub

    Private Sub SchließenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SchließenToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub DateiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DateiToolStripMenuItem.Click

    End Sub

    Private Sub PDFÖffnenToolStripMenuItem_Click(sender As Object, e As EventArgs)

        Form3.Show()


    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form3.Show()
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub SpeakTextToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SpeakTextToolStripMenuItem.Click
        Dim objVoice
        objVoice = CreateObject("sapi.spvoice")
        objVoice.speak(TextBox1.Text)

    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click

        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Form5.Show()

    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        ' Each function key is tested on its own, and one KeyDown carries one key code, so at most
        ' one branch runs: F1 speaks, while F2 to F4 open other forms.
        If e.KeyCode = Keys.F1 Then

            Dim objVoice
            objVoice = CreateObject("sapi.spvoice")
            objVoice.speak(TextBox1.Text)


        End If

        If e.KeyCode = Keys.F2 Then
            Form3.Show()

        End If

        If e.KeyCode = Keys.F3 Then

            Form5.Show()


        End If

        If e.KeyCode = Keys.F4 Then
            Form4.Show()

        End If


    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' TextLength is an Integer turned into text by implicit conversion, so the label shows the
        ' character count, for example "5" for "Hallo", and each line break counts as two
        ' characters.
        ToolStripStatusLabel1.Text = TextBox1.TextLength

    End Sub

    Private Sub RtfToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Form4.Show()

    End Sub

    Private Sub WebToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebToolStripMenuItem.Click

        Form5.Show()
    End Sub

    Private Sub RechnerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RechnerToolStripMenuItem.Click

        Form4.Show()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' These are the values stored by Button3_Click and Button4_Click; until either has been
        ' used, whatever defaults My.Settings holds are applied.
        TextBox1.Font = My.Settings.font
        TextBox1.ForeColor = My.Settings.color

    End Sub

    Private Sub KurzbefehleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KurzbefehleToolStripMenuItem.Click

        Form7.Show()

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        SaveFileDialog1.ShowDialog()

    End Sub

    Private Sub RechnerToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles RechnerToolStripMenuItem1.Click
        Form4.Show()

    End Sub

    Private Sub SchriftToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SchriftToolStripMenuItem.Click

    End Sub

    Private Sub DokumentLöschenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DokumentLöschenToolStripMenuItem.Click
        TextBox1.Clear()

    End Sub

    Private Sub AllesMarkierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllesMarkierenToolStripMenuItem.Click
        TextBox1.SelectAll()

    End Sub

    Private Sub VorlesenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VorlesenToolStripMenuItem.Click
        Dim objVoice
        objVoice = CreateObject("sapi.spvoice")
        objVoice.speak(TextBox1.Text)

    End Sub

    Private Sub EinfügenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EinfügenToolStripMenuItem.Click
        TextBox1.Paste()

    End Sub

    Private Sub DruckenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DruckenToolStripMenuItem.Click
        ' Print raises PrintPage once per page and calls it again for as long as the handler sets
        ' HasMorePages.
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' printRest holds the text not yet printed, and Nothing means no print job is running, so the
    ''' next first page starts again from TextBox1.
    ''' </summary>
    Private printRest As String

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' The text is drawn in 12 pt bold black in the font dialog's family, wrapped inside the page
        ' margins. What does not fit is kept for the next page until the whole text is printed.
        ' The margins come in hundredths of an inch and are drawn in points, which Mono's text drawing
        ' also keeps to.
        Dim printFont As New Font(FontDialog1.Font.FontFamily, 12, FontStyle.Bold)
        ' For example, on a page of 850 by 1100 hundredths of an inch with one-inch margins,
        ' MarginBounds is 100,100,650,900 and the area becomes 72,72,468,648 points.
        Dim area As New RectangleF(e.MarginBounds.X * 0.72F, e.MarginBounds.Y * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
        e.Graphics.PageUnit = GraphicsUnit.Point
        If printRest Is Nothing Then printRest = TextBox1.Text
        Dim fitted, lines As Integer
        ' LineLimit makes MeasureString count only whole lines that fit in the height, so fitted
        ' never ends inside a cut-off bottom line, and the next page starts at the first character
        ' not yet drawn.
        e.Graphics.MeasureString(printRest, printFont, area.Size, New StringFormat(StringFormatFlags.LineLimit), fitted, lines)
        e.Graphics.DrawString(printRest.Substring(0, fitted), printFont, Brushes.Black, area)
        printRest = printRest.Substring(fitted)
        ' An empty TextBox gives fitted 0 and an empty rest, so a single blank page is printed and
        ' the job ends.
        e.HasMorePages = printRest <> ""
        ' Setting printRest back to Nothing lets a later print start from the current text rather
        ' than from an empty rest.
        If Not e.HasMorePages Then printRest = Nothing
    End Sub

    Private Sub AllesLöschenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllesLöschenToolStripMenuItem.Click

        TextBox1.Clear()
    End Sub

    Private Sub InfoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles InfoToolStripMenuItem1.Click
        Form8.Show()

    End Sub

    Private Sub ZeitEinfügenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZeitEinfügenToolStripMenuItem.Click
        ' The time is added after a space as text in the current culture's date and time format;
        ' setting Text replaces the whole content rather than inserting at the caret.
        TextBox1.Text = TextBox1.Text & " " & My.Computer.Clock.LocalTime

    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub BtnCalc_Click(sender As Object, e As EventArgs) Handles BtnCalc.Click
        Form4.Show()
    End Sub

    Private Sub BtnWeb_Click(sender As Object, e As EventArgs) Handles BtnWeb.Click
        Form5.Show()
    End Sub

    Private Sub BtnSpeak_Click(sender As Object, e As EventArgs) Handles BtnSpeak.Click

        ' If the voice object cannot be created or speaking fails, the user sees a message box
        ' instead of an unhandled exception.
        Try


            Dim objVoice
            objVoice = CreateObject("sapi.spvoice")
            objVoice.speak(TextBox1.Text)

        Catch exc As Exception

            MsgBox("Sprachausgabe nicht verfügbar.", MsgBoxStyle.Critical)

        End Try
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub KalenderToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KalenderToolStripMenuItem1.Click
        Form2.Show()
    End Sub

    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles Button8.Click
        ' Button8 also only shows the save dialog, and SaveFileDialog1_FileOk does the writing.
        SaveFileDialog1.ShowDialog()

    End Sub
End Class
