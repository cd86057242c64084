' Stand-in written for this project: a plain replacement for the SAPI speech voice (SpeechLib.SpVoice).
' There is no speech device: Speak goes through the text word by word and returns once it is all
' "spoken"; Pause holds it between two words until Resume.
Imports System.Runtime.InteropServices
Imports System.Threading

Namespace SpeechLib

    <ProgId("SAPI.SpVoice")>
    Public Class SpVoice
        Private ReadOnly running As New ManualResetEvent(True)
        Private streams As Integer

        ''' <summary>Speaks <paramref name="Text"/>, returning when it is done; gives the stream number.</summary>
        Public Function Speak(Text As String) As Integer
            Dim stream As Integer = Interlocked.Increment(streams)
            For Each word As String In If(Text, "").Split(New Char() {" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
                running.WaitOne()
            Next
            Return stream
        End Function

        Public Sub Pause()
            running.Reset()
        End Sub

        Public Sub [Resume]()
            running.Set()
        End Sub
    End Class

End Namespace
