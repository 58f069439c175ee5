''' <summary>
''' Exercises the dungeon location list through four features. The Calculate link fills the first
''' column with the distance from the location typed in currloc, and a key filter restricts what
''' currloc accepts. A header click sorts the list and marks the header with an arrow, and the reset
''' link restores the start state. ClickColumn raises the list view's own OnColumnClick, just as a
''' real header click would.
''' </summary>
Public Class DungeonTests
    Private Shared Sub ClickColumn(ByVal f As dungsort, ByVal column As Integer)
        Raise(f.dungsrt, "OnColumnClick", New ColumnClickEventArgs(column))
    End Sub

    <Fact>
    Public Sub DistancesFromATypedLocation()
        Click(Forms.Launcher.reflaunch)
        Click(Forms.refmenu.dungref)
        Dim f = Forms.dungsort
        Click(f.CalculateLabel)
        ' From 210,156 to 224,132 the offsets are 14 and 24.
        Assert.Equal("224,132", f.dungsrt.Items(0).SubItems(1).Text)
        ' The distance shown is the larger of the two offsets. From 200,170 the offsets to 224,132
        ' are 24 and 38, giving 38.
        Assert.Equal("24", f.dungsrt.Items(0).Text)
        f.currloc.Text = "200,170"
        Click(f.CalculateLabel)
        Assert.Equal("38", f.dungsrt.Items(0).Text)
        Assert.Equal("0", f.dungsrt.Items(1).Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub CurrentLocationTakesOnlyDigitsCommaAndBackspace()
        Dim f As New dungsort()
        For Each key In {"7"c, ","c, ChrW(8), "a"c, " "c, "-"c}
            Dim press As New KeyPressEventArgs(key)
            Raise(f.currloc, "OnKeyPress", press)
            ' Handled is True for every key other than a digit, a comma or backspace (ChrW(8)),
            ' which keeps that key out of the box.
            Assert.Equal(Not (Char.IsDigit(key) OrElse key = ","c OrElse key = ChrW(8)), press.Handled)
        Next
    End Sub

    <Fact>
    Public Sub ColumnSortsAndASecondClickReverses()
        Dim f As New dungsort()
        f.Show()
        Click(f.CalculateLabel)
        ClickColumn(f, 0)
        Assert.Equal("∧ Dist", f.Distance.Text)
        Dim ascending = f.dungsrt.Items.Cast(Of ListViewItem)().Select(Function(i) Val(i.Text)).ToList()
        Assert.Equal(ascending.OrderBy(Function(d) d).ToList(), ascending)
        ' Requiring a distance of 10 or more proves the sort is numeric, since a text sort would
        ' put "10" before "9".
        Assert.True(ascending.Max() >= 10)
        ClickColumn(f, 0)
        Assert.Equal("∨ Dist", f.Distance.Text)
        Dim descending = f.dungsrt.Items.Cast(Of ListViewItem)().Select(Function(i) Val(i.Text)).ToList()
        Assert.Equal(ascending.OrderByDescending(Function(d) d).ToList(), descending)
        ' Clicking another column clears the arrow on the old header and starts the new column
        ' ascending.
        ClickColumn(f, 2)
        Assert.Equal("Dist", f.Distance.Text)
        Assert.Equal("∧ Dungeon", f.Dungeon.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ResetRestoresTheLocationAndBlanksTheDistances()
        Dim f As New dungsort()
        f.currloc.Text = "100,100"
        Click(f.CalculateLabel)
        Click(f.Label2)
        ' Reset puts back the start location and blanks every distance cell rather than
        ' recomputing it.
        Assert.Equal("210,156", f.currloc.Text)
        Assert.True(f.dungsrt.Items.Cast(Of ListViewItem)().All(Function(i) i.Text = ""))
    End Sub
End Class
