''' <summary>
''' Acts as a navigation menu: each of its nine Click handlers reacts to one button and calls Show
''' on the one object paired with it, with no shared state, arguments or required call order between
''' handlers.
''' </summary>
Public Class refmenu

    Private Sub creativeref_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles creativeref.Click
        ' Show, unlike ShowDialog, does not block, so the menu stays usable and several targets
        ' can be open at once.
        creative.Show()
    End Sub

    Private Sub drakeref_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles drakeref.Click
        drakes.Show()
    End Sub

    Private Sub dungref_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dungref.Click
        ' Pairing is set by each handler, not by matching names: dungref opens dungsort.
        dungsort.Show()
    End Sub

    Private Sub magicalref_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles magicalref.Click
        magical.Show()
    End Sub

    Private Sub mobinforef_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mobinforef.Click
        mobinfo.Show()
    End Sub

    Private Sub physicalref_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles physicalref.Click
        physical.Show()
    End Sub

    Private Sub totemref_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles totemref.Click
        totems.Show()
    End Sub

    Private Sub townref_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles townref.Click
        town.Show()
    End Sub

    Private Sub wordsref_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles wordsref.Click
        words.Show()
    End Sub
End Class
