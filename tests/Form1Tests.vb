Imports System.IO

''' <summary>The jobs of the main window, driven through its own menus, buttons and handlers.</summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own Form1, shown by the
    ''' constructor.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllWindows()
    End Sub

    ''' <summary>
    ''' Captures standard output while action runs. SpVoice.Speak writes each text there, so the
    ''' result holds one line per Speak call. The finally restores the console even when action
    ''' throws.
    ''' </summary>
    Private Function Spoken(action As Action) As String
        Dim output As New StringWriter()
        Dim original As TextWriter = Console.Out
        Console.SetOut(output)
        Try
            action()
        Finally
            Console.SetOut(original)
        End Try
        Return output.ToString()
    End Function

    ''' <summary>Runs start and checks that it shows a window of type T, which is then closed.</summary>
    Private Sub AssertOpens(Of T As Form)(start As Action)
        start()
        ' Takes the first visible form of type T, and FirstOrDefault yields Nothing if there is
        ' none. Disposing it afterwards keeps a later call for the same type from finding this
        ' window.
        Dim window As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(w) w.Visible)
        Assert.NotNull(window)
        window.Dispose()
    End Sub

    <Fact>
    Public Sub NewEmptiesTheEditor()
        form.TextBox1.Text = "Entwurf"
        form.DokumentLöschenToolStripMenuItem.PerformClick()
        Assert.Equal("", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub OpenReplacesTheTextAndCancelLeavesIt()
        Dim path As String = System.IO.Path.GetTempFileName()
        File.WriteAllText(path, "Erste Zeile" & vbCrLf & "Zweite Zeile")
        form.TextBox1.Text = "alt"

        ' Opening shows the file dialog modally. CloseModal cancels it, and a cancel must leave
        ' the old text.
        Assert.NotNull(CloseModal(Sub() form.ÖffnenToolStripMenuItem.PerformClick()))
        Assert.Equal("alt", form.TextBox1.Text)

        form.OpenFileDialog1.FileName = path
        ' With the path set, raising FileOk acts as an OK in the dialog. The file's line break
        ' must reach the box unchanged.
        Raise(form.OpenFileDialog1, "FileOk", New System.ComponentModel.CancelEventArgs())
        Assert.Equal("Erste Zeile" & vbCrLf & "Zweite Zeile", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesTheTextToTheChosenFile()
        Dim path As String = System.IO.Path.GetTempFileName()
        form.TextBox1.Text = "Gespeichert"

        ' Both Button8 and the Speichern item must bring up a modal dialog, and each is cancelled
        ' here.
        Assert.NotNull(CloseModal(Sub() form.Button8.PerformClick()))
        Assert.NotNull(CloseModal(Sub() form.SpeichernToolStripMenuItem.PerformClick()))

        form.SaveFileDialog1.FileName = path
        ' Raising FileOk with the temp path runs the save handler. The file must read back exactly
        ' as the box text.
        Raise(form.SaveFileDialog1, "FileOk", New System.ComponentModel.CancelEventArgs())
        Assert.Equal("Gespeichert", File.ReadAllText(path))
    End Sub

    ''' <summary>Prints text through Datei › Drucken and opens the PDF the cups-pdf printer writes.</summary>
    Private Function Printed(text As String) As UglyToad.PdfPig.PdfDocument
        ' Counting the PDFs already in HOME/PDF lets the loop below recognise the one that this
        ' print adds.
        Dim folder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Directory.CreateDirectory(folder)
        Dim before As Integer = Directory.GetFiles(folder, "*.pdf").Length
        form.TextBox1.Text = text

        form.DruckenToolStripMenuItem.PerformClick()

        Dim pdfs As String() = {}
        ' Polls up to 150 times, 200 ms apart, which is about 30 seconds, because the file appears
        ' some time after the click.
        For i As Integer = 1 To 150
            ' Sorting by write time makes Last the newest file.
            pdfs = Directory.GetFiles(folder, "*.pdf").OrderBy(Function(f) File.GetLastWriteTime(f)).ToArray()
            If pdfs.Length > before Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.True(pdfs.Length > before, "no PDF arrived in " & folder)
        ' Waits one more second so that a file still being written is complete before PdfPig opens
        ' it.
        Threading.Thread.Sleep(1000)
        ' The caller owns the returned document and disposes it, as the tests do with Using.
        Return UglyToad.PdfPig.PdfDocument.Open(pdfs.Last())
    End Function

    <Fact>
    Public Sub PrintSendsThePageToTheDefaultPrinter()
        Using pdf = Printed("Druckprobe")
            Assert.Equal(1, pdf.NumberOfPages)
            Assert.Contains("Druckprobe", pdf.GetPage(1).Text)
        End Using
    End Sub

    <Fact>
    Public Sub PrintWrapsLongLinesAndGoesOnToMorePagesInTheChosenFont()
        ' Setting the dialog's font chooses the font that the printed PDF must carry.
        form.FontDialog1.Font = New Font("DejaVu Serif", 16)
        ' Forty words make one line too wide for the page, and 70 more lines plus Ende exceed one
        ' page at 16 pt, so the test exercises both wrapping and paging.
        Dim longLine As String = String.Join(" ", Enumerable.Range(1, 40).Select(Function(i) "wort" & i))
        Dim lines As String = String.Join(vbCrLf, Enumerable.Range(1, 70).Select(Function(i) "Zeile" & i))
        Using pdf = Printed(longLine & vbCrLf & lines & vbCrLf & "Ende")
            Dim text As String = String.Concat(pdf.GetPages().Select(Function(page) page.Text))
            Assert.True(pdf.NumberOfPages > 1)
            Assert.Contains("wort40", text)
            Assert.Contains("Zeile70", text)
            ' Ende, the last line, must be on the last page, which shows that the overflow moved
            ' to the following pages and was not cut.
            Assert.Contains("Ende", pdf.GetPage(pdf.NumberOfPages).Text)
            ' Spaces are removed from the family name before matching, so DejaVu Serif is looked
            ' for as DejaVuSerif in the font name of the first letter.
            Assert.Contains(form.FontDialog1.Font.FontFamily.Name.Replace(" ", ""), pdf.GetPage(1).Letters(0).FontName)
        End Using
    End Sub

    <Fact>
    Public Sub EditMenuSelectsPastesClearsAndAppendsTheTime()
        form.TextBox1.Text = "Hallo"
        form.AllesMarkierenToolStripMenuItem.PerformClick()
        Assert.Equal(5, form.TextBox1.SelectionLength)

        Clipboard.SetText(" Welt")
        ' The caret goes to the end of Hallo, so the paste appends.
        form.TextBox1.Select(5, 0)
        form.EinfügenToolStripMenuItem.PerformClick()
        Assert.Equal("Hallo Welt", form.TextBox1.Text)

        form.ZeitEinfügenToolStripMenuItem.PerformClick()
        ' Everything after the 11 characters of "Hallo Welt " must parse as a date within the last
        ' minute.
        Dim time As String = form.TextBox1.Text.Substring("Hallo Welt ".Length)
        Assert.StartsWith("Hallo Welt ", form.TextBox1.Text)
        Assert.InRange(Date.Parse(time), Date.Now.AddMinutes(-1), Date.Now)

        form.AllesLöschenToolStripMenuItem.PerformClick()
        Assert.Equal("", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub StatusBarCountsTheCharacters()
        form.TextBox1.Text = "Zwölf Zeichen"
        ' The label counts characters, with ö counted as one, which gives 13. Setting Text alone
        ' must update it.
        Assert.Equal("13", form.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub FontAndColourMenusChangeTheEditor()
        form.FontDialog1.Font = New Font(FontFamily.GenericSerif, 20)
        form.ColorDialog1.Color = Color.Crimson
        ' Both dialogs must be answered OK before the items apply the font and colour. ToArgb
        ' compares the colours by value, because a named Crimson and an ARGB colour are not Equal.
        CloseModal(Sub() form.FontToolStripMenuItem.PerformClick(), DialogResult.OK)
        CloseModal(Sub() form.SchriftFarbeToolStripMenuItem.PerformClick(), DialogResult.OK)
        Assert.Equal(20, form.TextBox1.Font.Size)
        Assert.Equal(Color.Crimson.ToArgb(), form.TextBox1.ForeColor.ToArgb())

        ' Cancel leaves the editor as it is.
        form.FontDialog1.Font = New Font(FontFamily.GenericSerif, 16)
        form.ColorDialog1.Color = Color.Navy
        ' With no answer given, CloseModal cancels. The editor must keep 20 pt and Crimson,
        ' although the dialogs now hold 16 pt and Navy.
        CloseModal(Sub() form.FontToolStripMenuItem.PerformClick())
        CloseModal(Sub() form.SchriftFarbeToolStripMenuItem.PerformClick())
        Assert.Equal(20, form.TextBox1.Font.Size)
        Assert.Equal(Color.Crimson.ToArgb(), form.TextBox1.ForeColor.ToArgb())
    End Sub

    <Fact>
    Public Sub SavedFontAndColourComeBackAtTheNextStart()
        ' Button3 and Button4 are hidden in the designer; their handlers save to My.Settings.
        form.FontDialog1.Font = New Font(FontFamily.GenericMonospace, 16)
        form.ColorDialog1.Color = Color.DarkGreen
        ' The clicks are raised through OnClick, because PerformClick does nothing on a button
        ' that cannot be selected.
        CloseModal(Sub() Raise(form.Button3, "Click", EventArgs.Empty), DialogResult.OK)
        CloseModal(Sub() Raise(form.Button4, "Click", EventArgs.Empty), DialogResult.OK)

        ' A second Form1 acts as the next program start, and its load must read the font and
        ' colour back from My.Settings.
        Using nextStart As New Form1()
            nextStart.Show()
            Assert.Equal(16, nextStart.TextBox1.Font.Size)
            Assert.Equal(Color.DarkGreen.ToArgb(), nextStart.TextBox1.ForeColor.ToArgb())

            ' Cancel in the new session keeps the restored font and colour, shown and saved.
            CloseModal(Sub() Raise(nextStart.Button3, "Click", EventArgs.Empty))
            CloseModal(Sub() Raise(nextStart.Button4, "Click", EventArgs.Empty))
            Assert.Equal(16, nextStart.TextBox1.Font.Size)
            ' Checked on the settings themselves as well, so a cancel must not overwrite what was
            ' saved.
            Assert.Equal(16, EvveMex.My.MySettings.Default.font.Size)
            Assert.Equal(Color.DarkGreen.ToArgb(), EvveMex.My.MySettings.Default.color.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub SliderSetsTheOpacity()
        ' Setting Value fires no Scroll event, so the test raises it by hand. Opacity should
        ' become Value/99, which is about 0.33 here, compared to two decimals.
        form.TrackBar1.Value = 33
        Raise(form.TrackBar1, "Scroll", EventArgs.Empty)
        Assert.Equal(33 / 99, form.Opacity, 2)
    End Sub

    <Fact>
    Public Sub ReadAloudSendsTheTextToTheSpeechEngine()
        form.TextBox1.Text = "Guten Tag"
        ' The Vorlesen item, the speak button and F1 in the editor must each speak the whole text
        ' once, giving three lines in that order.
        Dim output As String = Spoken(Sub()
                                          form.VorlesenToolStripMenuItem.PerformClick()
                                          form.BtnSpeak.PerformClick()
                                          Raise(form.TextBox1, "KeyDown", New KeyEventArgs(Keys.F1))
                                      End Sub)
        ' Empty entries are dropped so the trailing newline does not count as a line.
        Assert.Equal({"Guten Tag", "Guten Tag", "Guten Tag"}, output.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

    <Fact>
    Public Sub SpeakButtonReportsWhenNoSpeechEngineWorks()
        ' With its output closed, the speech stand-in fails as a missing engine would.
        Dim broken As New StringWriter()
        ' Writing to a disposed StringWriter throws ObjectDisposedException, so any Speak call
        ' during the click fails and the form's error box must appear.
        broken.Dispose()
        Dim original As TextWriter = Console.Out
        Console.SetOut(broken)
        Dim box As Form
        Try
            ' The finally restores the console before the assertion reads the message.
            box = CloseModal(Sub() form.BtnSpeak.PerformClick())
        Finally
            Console.SetOut(original)
        End Try
        Assert.Equal("Sprachausgabe nicht verfügbar.", MessageOf(box))
    End Sub

    <Fact>
    Public Sub FunctionKeysOpenTheCompanionWindows()
        ' F2, F3 and F4 in the editor open the PDF reader, the browser and the calculator.
        AssertOpens(Of Form3)(Sub() Raise(form.TextBox1, "KeyDown", New KeyEventArgs(Keys.F2)))
        AssertOpens(Of Form5)(Sub() Raise(form.TextBox1, "KeyDown", New KeyEventArgs(Keys.F3)))
        AssertOpens(Of Form4)(Sub() Raise(form.TextBox1, "KeyDown", New KeyEventArgs(Keys.F4)))
    End Sub

    <Fact>
    Public Sub MenusAndButtonsOpenTheCompanionWindows()
        AssertOpens(Of Form5)(Sub() form.WebToolStripMenuItem.PerformClick())
        AssertOpens(Of Form5)(Sub() form.BtnWeb.PerformClick())
        AssertOpens(Of Form4)(Sub() form.RechnerToolStripMenuItem.PerformClick())
        AssertOpens(Of Form4)(Sub() form.BtnCalc.PerformClick())
        AssertOpens(Of Form2)(Sub() form.KalenderToolStripMenuItem1.PerformClick())
        AssertOpens(Of Form8)(Sub() form.InfoToolStripMenuItem1.PerformClick())
        ' The Kurzbefehle item is hidden in the designer; its handler still opens the window.
        AssertOpens(Of Form7)(Sub() Raise(form.KurzbefehleToolStripMenuItem, "Click", EventArgs.Empty))
    End Sub

    <Fact>
    Public Sub TrayMenuOpensSpeaksCalculatesAndCloses()
        ' Tray items are looked up by their designer names, so renaming an item breaks this test.
        Dim items As ToolStripItemCollection = form.NotifyIcon1.ContextMenuStrip.Items
        form.TextBox1.Text = "Aus dem Tray"

        ' Open must bring up a modal window, which CloseModal cancels.
        Assert.NotNull(CloseModal(Sub() items("OpenToolStripMenuItem").PerformClick()))
        Assert.Equal("Aus dem Tray" & Environment.NewLine, Spoken(Sub() items("SpeakTextToolStripMenuItem").PerformClick()))
        AssertOpens(Of Form4)(Sub() items("RechnerToolStripMenuItem1").PerformClick())
        ' Close must dispose the main window itself, not just hide it.
        items("CloseToolStripMenuItem").PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub BeendenClosesTheWindow()
        form.SchließenToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
