Imports System.Globalization
Imports System.IO
Imports UglyToad.PdfPig.Content
Imports UglyToad.PdfPig.Fonts.Standard14Fonts
Imports UglyToad.PdfPig.Writer

''' <summary>The companion windows: Rechner, PDF reader and Info.</summary>
Public Class CompanionTests
    Implements IDisposable

    ''' <summary>
    ''' Each test ends by disposing every open form, so its windows never reach the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllWindows()
    End Sub

    ''' <summary>
    ''' Opens a fresh calculator and, for each character of keys, clicks the one button in
    ''' TableLayoutPanel1 whose caption equals it. Single fails if no button or more than one button
    ''' matches. Returns what the display shows afterwards.
    ''' </summary>
    Private Function Rechner(keys As String) As String
        Dim calculator As New Form4()
        calculator.Show()
        For Each key As Char In keys
            calculator.TableLayoutPanel1.Controls.Cast(Of Button)().Single(Function(b) b.Text = key).PerformClick()
        Next
        Return calculator.TextBox1.Text
    End Function

    <Fact>
    Public Sub RechnerComputesInTheCurrentCulture()
        Dim culture As CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' de-DE makes the comma the decimal separator. Form4_Load runs on Show and reads that
        ' separator, so the culture must be set before Rechner creates the form, and keys such as
        ' 0,5 then find the button.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        Try
            Assert.Equal("42", Rechner("C12+30="))
            Assert.Equal("3,5", Rechner("C7÷2="))
            Assert.Equal("1,5", Rechner("C0,5×3="))
            Assert.Equal("-1", Rechner("C2−3="))
        Finally
            ' Restoring the thread culture keeps later tests on their own culture.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub RechnerEqualsWithoutOperatorKeepsTheNumber()
        Assert.Equal("12", Rechner("C12="))
    End Sub

    <Fact>
    Public Sub PdfReaderShowsEveryPageInOrder()
        ' Builds a two-page PDF in memory, with one known text on each page, and writes it to a
        ' temp file.
        Dim builder As New PdfDocumentBuilder()
        Dim font = builder.AddStandard14Font(Standard14Font.Helvetica)
        builder.AddPage(PageSize.A4).AddText("Erste Seite", 12, New UglyToad.PdfPig.Core.PdfPoint(50, 700), font)
        builder.AddPage(PageSize.A4).AddText("Zweite Seite", 12, New UglyToad.PdfPig.Core.PdfPoint(50, 700), font)
        Dim path As String = System.IO.Path.GetTempFileName()
        File.WriteAllBytes(path, builder.Build())

        Dim reader As New Form3()
        reader.Show()
        ' Button1 must open the file dialog modally. CloseModal cancels it and returns it, so a
        ' non-null result shows that a dialog appeared.
        Assert.NotNull(CloseModal(Sub() reader.Button1.PerformClick()))
        reader.OpenFileDialog1.FileName = path
        ' A cancelled dialog raises no FileOk. The test sets the file name and raises FileOk
        ' itself, which runs the handler as if a file had been confirmed.
        Raise(reader.OpenFileDialog1, "FileOk", New System.ComponentModel.CancelEventArgs())

        Dim text As String = reader.TextBox1.Text
        Assert.Contains("Erste Seite", text)
        Assert.Contains("Zweite Seite", text)
        ' Pages joined in order put the first page's text before the second's.
        Assert.True(text.IndexOf("Erste") < text.IndexOf("Zweite"))
    End Sub

    <Fact>
    Public Sub PdfReaderReportsAFileThatIsNoPdf()
        Dim path As String = System.IO.Path.GetTempFileName()
        ' Plain text is no PDF, so PdfDocument.Open throws and the handler's message box appears
        ' modally. CloseModal dismisses it and hands it back.
        File.WriteAllText(path, "kein PDF")
        Dim reader As New Form3()
        reader.Show()
        reader.OpenFileDialog1.FileName = path

        Dim box As Form = CloseModal(Sub() Raise(reader.OpenFileDialog1, "FileOk", New System.ComponentModel.CancelEventArgs()))

        Assert.Equal("PDF kann nicht gelesen werden.", MessageOf(box))
        ' The failed read must leave the text box empty and the form open.
        Assert.Equal("", reader.TextBox1.Text)
        Assert.False(reader.IsDisposed)
    End Sub

    <Fact>
    Public Sub InfoShowsTitleVersionAndCopyright()
        Dim info As New Form8()
        info.Show()
        Assert.Equal("Tortavo Writer", info.LabelTitle.Text)
        Assert.Equal("Version 1.0.0", info.LabelVersion.Text)
        Assert.Equal("Copyright 2012 By Tortavo Media Inc", info.LabelCopyright.Text)
    End Sub

End Class
