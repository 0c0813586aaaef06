''' <summary>
''' Four-function calculator: digit and separator buttons build a number in the text box, an
''' operator button parks that number and its own caption in My.Settings and clears the box, and =
''' parses both numbers in the current culture, applies the operator and clears the stored pair. C
''' clears the box and the pair.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The decimal button types the current culture's separator, so the number parses back.
        ButtonKomma.Text = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
    End Sub

    Private Sub Ziffer_Click(sender As Object, e As EventArgs) Handles Button0.Click, Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click
        TextBox1.Text &= sender.Text
    End Sub

    Private Sub ButtonKomma_Click(sender As Object, e As EventArgs) Handles ButtonKomma.Click
        ' One separator per number keeps the text parseable by CDbl.
        If Not TextBox1.Text.Contains(ButtonKomma.Text) Then
            TextBox1.Text &= ButtonKomma.Text
        End If
    End Sub

    ''' <summary>
    ''' The first number and the operator wait in My.Settings until = is pressed.
    ''' </summary>
    Private Sub Zeichen_Click(sender As Object, e As EventArgs) Handles ButtonPlus.Click, ButtonMinus.Click, ButtonMal.Click, ButtonGeteilt.Click
        If TextBox1.Text = "" Then Return
        My.Settings.zahl = TextBox1.Text
        My.Settings.zeichen = sender.Text
        TextBox1.Clear()
    End Sub

    Private Sub ButtonGleich_Click(sender As Object, e As EventArgs) Handles ButtonGleich.Click
        ' Without a pending operator, = leaves the box as it is, so C12= still shows 12.
        If My.Settings.zeichen = "" OrElse TextBox1.Text = "" Then Return
        Dim zahl1 As Double = CDbl(My.Settings.zahl)
        Dim zahl2 As Double = CDbl(TextBox1.Text)
        ' The cases match the button captions, which use the signs −, × and ÷, not ASCII
        ' characters.
        Select Case My.Settings.zeichen
            Case "+"
                ' The Double becomes text in the current culture, so 7 ÷ 2 shows 3,5 under de-DE.
                TextBox1.Text = zahl1 + zahl2
            Case "−"
                TextBox1.Text = zahl1 - zahl2
            Case "×"
                TextBox1.Text = zahl1 * zahl2
            Case "÷"
                TextBox1.Text = zahl1 / zahl2
        End Select
        My.Settings.zahl = ""
        My.Settings.zeichen = ""
    End Sub

    Private Sub ButtonC_Click(sender As Object, e As EventArgs) Handles ButtonC.Click
        TextBox1.Clear()
        My.Settings.zahl = ""
        My.Settings.zeichen = ""
    End Sub

End Class
