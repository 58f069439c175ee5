''' <summary>
''' Each of seven buttons handles its own Click by calling Show on the food object that shares its
''' colour name, so the handlers keep no shared state and can run in any order.
''' </summary>
Public Class drakes

    Private Sub red_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles red.Click
        ' Nothing here checks whether redfood is already showing, so every click repeats the Show
        ' call.
        redfood.Show()
    End Sub

    Private Sub green_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles green.Click
        greenfood.Show()
    End Sub

    Private Sub blue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles blue.Click
        bluefood.Show()
    End Sub

    Private Sub white_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles white.Click
        whitefood.Show()
    End Sub

    Private Sub black_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles black.Click
        blackfood.Show()
    End Sub

    Private Sub gold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gold.Click
        goldfood.Show()
    End Sub

    Private Sub rainbow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rainbow.Click
        ' Adding another colour takes a new button and a matching handler, because each button is
        ' wired only to its own handler.
        rainbowfood.Show()
    End Sub
End Class
