''' <summary>
''' Opens the monster information window from the reference menu and sorts its list by raising the
''' list view's OnColumnClick. It then checks the order of the health column and the arrow marks on
''' the headers. Column reads one column through Val, so the order is compared by value rather than
''' text.
''' </summary>
Public Class MonsterTests
    Private Shared Function Column(ByVal f As mobinfo, ByVal index As Integer) As List(Of Double)
        Return f.mobview.Items.Cast(Of ListViewItem)().Select(Function(i) Val(i.SubItems(index).Text)).ToList()
    End Function

    <Fact>
    Public Sub NumberColumnSortsByValueAndReverses()
        Click(Forms.Launcher.reflaunch)
        Click(Forms.refmenu.mobinforef)
        Dim f = Forms.mobinfo
        Assert.Contains("heading", f.Label1.Text)
        Raise(f.mobview, "OnColumnClick", New ColumnClickEventArgs(4))
        Dim health = Column(f, 4)
        Assert.Equal(health.OrderBy(Function(v) v).ToList(), health)
        Assert.Equal("∧ Health", f.health.Text)
        ' A second click on the same column reverses the order and flips the arrow.
        Raise(f.mobview, "OnColumnClick", New ColumnClickEventArgs(4))
        Assert.Equal(health.OrderByDescending(Function(v) v).ToList(), Column(f, 4))
        Assert.Equal("∨ Health", f.health.Text)
        ' Sorting another column clears the Health arrow and marks To Hit ascending.
        Raise(f.mobview, "OnColumnClick", New ColumnClickEventArgs(1))
        Assert.Equal("Health", f.health.Text)
        Assert.Equal("∧ To Hit", f.tohit.Text)
        f.Close()
    End Sub
End Class
