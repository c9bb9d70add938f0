' Stand-in for the SAPI speech engine's SpVoice object, a Windows COM class that File > Text to
' speech creates with CreateObject("sapi.spvoice"). Compiled into the program, so that CreateObject
' finds it by its ProgId. Speak hands the text to espeak-ng, which speaks it on the sound card, or
' writes it to the file that the environment variable YNOTE_SPEECH_WAV names.
Namespace SAPI
<System.Runtime.InteropServices.ProgId("SAPI.SpVoice")> _
Public Class SpVoice

    Public Function Speak(ByVal Text As String) As Integer
        Dim start As New ProcessStartInfo("espeak-ng", "--stdin")
        Dim wav As String = Environment.GetEnvironmentVariable("YNOTE_SPEECH_WAV")
        If wav <> "" Then start.Arguments &= " -w """ & wav & """"
        start.UseShellExecute = False
        start.RedirectStandardInput = True
        ' Like SAPI's Speak without flags, this returns once the text has been spoken.
        Using speaker As Process = Process.Start(start)
            speaker.StandardInput.Write(Text)
            speaker.StandardInput.Close()
            speaker.WaitForExit()
        End Using
        Return 0
    End Function
End Class
End Namespace
