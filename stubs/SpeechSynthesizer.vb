' Stand-in for System.Speech's synthesizer, which Mono does not have. It hands the text to
' espeak-ng (Debian's package) in Spanish, which speaks it on the default sound device.
Namespace Global.System.Speech.Synthesis
    Public Class SpeechSynthesizer
        Implements IDisposable

        Public Sub Speak(ByVal texto As String)
            Dim inicio As New Diagnostics.ProcessStartInfo("espeak-ng", "-v es """ & texto.Replace("""", "\""") & """")
            inicio.UseShellExecute = False
            Using espeak As Diagnostics.Process = Diagnostics.Process.Start(inicio)
                espeak.WaitForExit()
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
