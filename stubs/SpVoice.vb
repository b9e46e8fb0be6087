' Stand-in for the speech engine (SAPI.SpVoice) that ComputerSpeak makes with CreateObject("sapi.spvoice").
' There is no COM here: Mono's CreateObject makes the class whose ProgId fits. It speaks through espeak-ng,
' or, where SPEECH_WAV names a file, has espeak-ng write the speech into that WAV file.
<System.Runtime.InteropServices.ProgId("SAPI.SpVoice")> _
Public Class SpVoice

    Public Sub Speak(ByVal Text As String)
        Dim info As New ProcessStartInfo("espeak-ng", "--stdin") With {.UseShellExecute = False, .RedirectStandardInput = True}
        If Environ("SPEECH_WAV") <> "" Then info.Arguments &= " -w """ & Environ("SPEECH_WAV") & """"
        Using espeak As Process = Process.Start(info)
            espeak.StandardInput.Write(Text)
            espeak.StandardInput.Close()
            espeak.WaitForExit()
        End Using
    End Sub
End Class
