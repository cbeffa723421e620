' Stand-in for SpVoice of the Windows speech COM library SpeechLib: hands the text to Debian's
' espeak-ng and returns once it has been spoken.
Namespace SpeechLib

    Public Class SpVoice

        Public Sub Speak(ByVal Text As String)
            Process.Start(New ProcessStartInfo("espeak-ng", """" & Text & """") With {.UseShellExecute = False}).WaitForExit()
        End Sub

    End Class

End Namespace
