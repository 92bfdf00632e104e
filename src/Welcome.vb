''' <summary>
''' The start window: one button for each window that nothing else opens.
''' </summary>
Public Class Welcome
    Private Sub btnFunWideWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFunWideWeb.Click
        ' Three buttons go through SharedMod, and WideOpen's calculator buttons call the same
        ' ShowCalculator.
        SharedMod.ShowWideOpen()
    End Sub
    Private Sub btnSonicBooster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSonicBooster.Click
        SharedMod.ShowSonicBooster()
    End Sub
    Private Sub btnCalculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculator.Click
        SharedMod.ShowCalculator()
    End Sub
    Private Sub btnF9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF9.Click
        F9.Show()
    End Sub
    Private Sub btnOrderKit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrderKit.Click
        ' Show returns without waiting, so Welcome stays usable while the other window is open.
        OrderKit1.Show()
    End Sub
End Class
