' Stand-in for System.Speech's SpeechSynthesizer, which Mono does not have. It speaks nothing: it
' writes each text it is given to standard output, one line each, so a run shows what would be heard.
Namespace Global.System.Speech.Synthesis

    Public Class SpeechSynthesizer
        Public Property Volume As Integer = 100
        Public Property Rate As Integer

        Public Sub SpeakAsync(ByVal textToSpeak As String)
            Console.WriteLine(textToSpeak)
        End Sub
    End Class

End Namespace
