' Stand-in for the System.Speech synthesizer, which Mono does not have. It holds only what frmCLC
' calls. Each prompt is written to standard output as "speak: <text>" and handed to espeak-ng.

Namespace System.Speech.Synthesis
    Public Class SpeechSynthesizer
        ''' <summary>-10 to 10, 0 the normal speed.</summary>
        Public Property Rate As Integer
        ''' <summary>0 to 100.</summary>
        Public Property Volume As Integer = 100

        ' Each prompt waits for the one before it, so prompts are spoken in the order given.
        Private queue As Task = Task.FromResult(0)

        ''' <summary>Throws for Nothing, as the synthesizer it stands for does.</summary>
        Public Sub SpeakAsync(ByVal textToSpeak As String)
            If textToSpeak Is Nothing Then Throw New ArgumentNullException(NameOf(textToSpeak))
            Console.WriteLine("speak: " & textToSpeak)
            ' espeak-ng speaks 175 words a minute by default; each step of Rate scales that by
            ' the tenth root of 3, so -10 is a third of it and 10 three times it. Its amplitude
            ' 100 is the normal loudness.
            Dim args As String = "-s " & CInt(175 * Math.Pow(3, Rate / 10)) & " -a " & Volume & " --stdin"
            queue = queue.ContinueWith(Sub() Speak(args, textToSpeak))
        End Sub

        Private Shared Sub Speak(ByVal args As String, ByVal text As String)
            Dim info As New ProcessStartInfo("espeak-ng", args)
            info.UseShellExecute = False
            info.RedirectStandardInput = True
            Using espeak As Process = Process.Start(info)
                espeak.StandardInput.Write(text)
                espeak.StandardInput.Close()
                espeak.WaitForExit()
            End Using
        End Sub
    End Class
End Namespace
