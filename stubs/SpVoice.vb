' Stand-in for the SAPI speech device (COM "SAPI.spvoice"), which this machine does not have.
' CreateObject("SAPI.spvoice") finds this class by its ProgId. It speaks nothing: it writes each
' text it is given to standard output, one line each, so a run shows what would be heard.
Namespace Global.SAPI

    <Global.System.Runtime.InteropServices.ProgId("SAPI.spvoice")>
    Public Class spvoice
        Public Property Volume As Integer = 100
        Public Property Rate As Integer

        Public Sub Speak(ByVal text As String, Optional ByVal flags As Integer = 0)
            Console.WriteLine(text)
        End Sub
    End Class

End Namespace
