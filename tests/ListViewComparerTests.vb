''' <summary>
''' Checks ListViewComparer, built from a column index and a SortOrder. Cells that both read as
''' numbers compare by value, and any other pair compares as text using String.Compare. A row too
''' short to have the column counts as an empty cell, and Descending reverses the sign of the
''' result.
''' </summary>
Public Class ListViewComparerTests
    Private Shared Function Row(ParamArray cells As String()) As ListViewItem
        Return New ListViewItem(cells)
    End Function

    <Fact>
    Public Sub NumbersCompareAsNumbers()
        Dim ascending As New ListViewComparer(1, SortOrder.Ascending)
        Assert.True(ascending.Compare(Row("a", "9"), Row("b", "10")) < 0)
        ' 10 and 10.0 are equal as numbers even though their text differs.
        Assert.Equal(0, ascending.Compare(Row("a", "10"), Row("b", "10.0")))
    End Sub

    <Fact>
    Public Sub MixedCellsCompareAsText()
        Dim ascending As New ListViewComparer(0, SortOrder.Ascending)
        ' One non-numeric cell is enough to fall back to text order, where "10" sorts before "9x".
        Assert.Equal(String.Compare("10", "9x"), ascending.Compare(Row("10"), Row("9x")))
        Assert.True(ascending.Compare(Row("10"), Row("9x")) < 0)
    End Sub

    <Fact>
    Public Sub ShortRowSortsAsAnEmptyCell()
        Dim ascending As New ListViewComparer(3, SortOrder.Ascending)
        Assert.True(ascending.Compare(Row("a"), Row("a", "b", "c", "d")) < 0)
        ' Both rows lack column 3, so both count as empty and compare equal, even though their
        ' column 0 differs.
        Assert.Equal(0, ascending.Compare(Row("a"), Row("b", "c")))
    End Sub

    <Fact>
    Public Sub DescendingSwaps()
        Dim descending As New ListViewComparer(0, SortOrder.Descending)
        Assert.True(descending.Compare(Row("9"), Row("10")) > 0)
        Assert.True(descending.Compare(Row("apple"), Row("pear")) > 0)
    End Sub
End Class
