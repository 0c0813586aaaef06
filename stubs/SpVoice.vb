' Stand-in for the speech engine behind CreateObject("sapi.spvoice"): there is no COM and no
' speech engine here, so CreateObject finds this class by its ProgId. It speaks nothing: Speak
' writes the text it was asked to speak to standard output, so a run shows what was spoken.
<System.Runtime.InteropServices.ProgId("sapi.spvoice")>
Public Class SpVoice

    Public Sub Speak(text As String)
        Console.WriteLine(text)
    End Sub

End Class
