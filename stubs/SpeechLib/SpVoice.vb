''' <summary>
''' Stand-in for the SpeechLib interop assembly of the Windows speech COM class, which does not
''' exist here. Only what the program calls: SpVoice and Speak. The speaking itself is done by
''' Debian's espeak-ng, found on PATH.
''' </summary>
Public Class SpVoice

    ''' <summary>
    ''' Speaks the text and returns once it has been spoken, like Speak with the default flags.
    ''' </summary>
    Public Sub Speak(ByVal Text As String)
        Dim info As New ProcessStartInfo("espeak-ng")
        info.UseShellExecute = False
        info.RedirectStandardInput = True
        Using espeak As Process = Process.Start(info)
            espeak.StandardInput.Write(Text)
            espeak.StandardInput.Close()
            espeak.WaitForExit()
        End Using
    End Sub

End Class
