' Stand-in for System.Speech's SpeechSynthesizer, which Mono does not have. It speaks nothing: it
' writes each text it is given to standard output, one line each, so a run shows what would be heard.
Namespace Global.System.Speech.Synthesis

    Public Class SpeechSynthesizer
        Implements IDisposable
        Public Property Volume As Integer = 100
        Public Property Rate As Integer
        Public Event SpeakCompleted As EventHandler(Of SpeakCompletedEventArgs)

        Public Sub SpeakAsync(ByVal textToSpeak As String)
            Console.WriteLine(textToSpeak)
            RaiseEvent SpeakCompleted(Me, New SpeakCompletedEventArgs)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class SpeakCompletedEventArgs
        Inherits EventArgs
    End Class

End Namespace
