Namespace Global.SonicBooster.Forms
    ''' <summary>
    ''' The SonicBooster writer's own window: one Joan filling it.
    ''' </summary>
    Public Class FrmWriter
        Public Event OnCalculator As EventHandler

        Public Sub OpenFile(ByVal path As String)
            ' The one-argument LoadFile expects the file's content to be rich text.
            writer.rtbText.LoadFile(path)
        End Sub

        Private Sub writer_OnCalculator(ByVal sender As Object, ByVal e As EventArgs) Handles writer.OnCalculator
            RaiseEvent OnCalculator(Me, e)
        End Sub

        Private Sub writer_OnClose(ByVal sender As Object, ByVal e As EventArgs) Handles writer.OnClose
            ' Closing raises FormClosing below, which stops any reading still in progress.
            Me.Close()
        End Sub

        Private Sub FrmWriter_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
            ' Speech was started asynchronously, so without this call it could keep talking after
            ' the window closes.
            writer.StopReading()
        End Sub
    End Class
End Namespace
