' Stand-in for the Speech API voice (COM ProgId "SAPI.spvoice"), reached through CreateObject.
' Speak hands the text to espeak-ng when it is installed, else does nothing.
Imports System.Runtime.InteropServices

Namespace SpeechLib

    <ComVisible(True), ProgId("SAPI.spvoice")> _
    Public Class SpVoice
        Public Function Speak(ByVal Text As String, Optional ByVal Flags As Integer = 0) As Integer
            Try
                Dim psi As New Diagnostics.ProcessStartInfo("espeak-ng", """" & Text.Replace("""", "'") & """")
                psi.UseShellExecute = False
                psi.CreateNoWindow = True
                Diagnostics.Process.Start(psi)
            Catch ex As Exception
            End Try
            Return 0
        End Function
    End Class

End Namespace
