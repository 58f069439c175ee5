''' <summary>
''' Acts as a launcher menu: each click handler opens another form through its Visual Basic default
''' instance using a modeless Show, so repeated clicks reuse the one open window and this menu stays
''' usable alongside it.
''' </summary>
Public Class calcmenu


    Private Sub bombcalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bombcalc.Click

    End Sub
    Private Sub expcalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles expcalc.Click
        XpToNextLevelForm.Show()
    End Sub

    Private Sub wvcalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkValuesLabel.Click
        WorkValuesForm.Show()
    End Sub

    Private Sub possecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles possecalc.Click
        posse.Show()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        damage.Show()
    End Sub
End Class
