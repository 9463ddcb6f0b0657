' Stand-in for System.Speech, which Mono lacks: an unsigned assembly of that name, built beside the
' program off Windows, whose SpeechSynthesizer writes the text it is given to standard output
' instead of speaking it on a sound card.
Namespace Synthesis
    Public Class SpeechSynthesizer
        Public Sub Speak(textToSpeak As String)
            Console.WriteLine(textToSpeak)
        End Sub
    End Class
End Namespace
