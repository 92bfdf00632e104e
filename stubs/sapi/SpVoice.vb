' Stand-in for the SAPI voice (ProgId SAPI.SpVoice), found by CreateObject in this DLL beside
' EVMENO.exe: it says nothing itself, and writes to standard output what it is told to say and
' each purge.
Imports System.Runtime.InteropServices

<ProgId("SAPI.SpVoice")>
Public Class SpVoice
    Private Const SVSFPurgeBeforeSpeak As Integer = 2

    Public Function Speak(text As String, flags As Integer) As Integer
        If (flags And SVSFPurgeBeforeSpeak) <> 0 Then Console.WriteLine("SpVoice purge")
        If text <> "" Then Console.WriteLine("SpVoice says: " & text)
        Return 0
    End Function
End Class
