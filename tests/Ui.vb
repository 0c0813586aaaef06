Imports System.Reflection

''' <summary>
''' Drives the forms as a user would where Mono offers no public way: raises protected events and
''' answers the modal windows (dialogs, message boxes) that a click opens.
''' </summary>
Friend Module Ui

    ''' <summary>Calls target's protected OnName(args), so its handlers run as the program wires them.</summary>
    Sub Raise(target As Object, name As String, args As EventArgs)
        target.GetType().GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public,
                                   Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ''' <summary>
    ''' Runs action; the first modal window it opens is closed with answer (Cancel unless told).
    ''' Returns that window, or Nothing when none opened.
    ''' </summary>
    Function CloseModal(action As Action, Optional answer As DialogResult = DialogResult.Cancel) As Form
        Dim seen As Form = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each window As Form In Application.OpenForms
                                       If window.Modal Then
                                           seen = window
                                           timer.Stop()
                                           window.DialogResult = answer
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return seen
    End Function

    ''' <summary>Closes every window a test left open, so the next test starts clean.</summary>
    Sub CloseAllWindows()
        For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
            window.Dispose()
        Next
    End Sub

    ''' <summary>The text a Mono message box shows.</summary>
    Function MessageOf(box As Form) As String
        Return box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)
    End Function

End Module
