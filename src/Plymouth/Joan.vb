Namespace Global.Plymouth
    ''' <summary>
    ''' The SonicBooster text-to-speech writer: the text in the box is read aloud through SAPI.
    ''' </summary>
    Public Class Joan
        Public Event OnCalculator As EventHandler
        Public Event OnClose As EventHandler

        ' Created on the first reading, so StopReading before any reading does nothing.
        Private voice As Object

        Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
            If voice Is Nothing Then voice = CreateObject("sapi.spvoice")
            ' 1: asynchronous, so the window stays usable while it speaks.
            voice.Speak(rtbText.Text, 1)
        End Sub

        Public Sub StopReading()
            ' 2: purge whatever is still queued.
            If voice IsNot Nothing Then voice.Speak("", 2)
        End Sub

        Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
            StopReading()
        End Sub

        Private Sub btnCalculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculator.Click
            RaiseEvent OnCalculator(Me, e)
        End Sub

        Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
            RaiseEvent OnClose(Me, e)
        End Sub
    End Class
End Namespace
