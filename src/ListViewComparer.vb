''' <summary>
''' Orders ListView rows by the text of one column, which is fixed at construction together with the
''' direction. Each row's cell is read, compared as numbers when both cells parse as numeric and as
''' strings otherwise, and the operands are swapped for descending order.
''' </summary>
Friend Class ListViewComparer
    Implements System.Collections.IComparer
    Private m_ColumnNumber As Integer
    Private m_SortOrder As SortOrder
    Public Sub New(ByVal column_number As Integer, ByVal sort_order As SortOrder)
        m_ColumnNumber = column_number
        m_SortOrder = sort_order
    End Sub
    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
        Dim item_x As ListViewItem = CType(x, ListViewItem)
        Dim item_y As ListViewItem = CType(y, ListViewItem)

        Dim string_x As String
        ' A row with fewer sub-items than the column index is treated as blank rather than raising
        ' an out-of-range error.
        If (item_x.SubItems.Count <= m_ColumnNumber) Then
            string_x = ""
        Else
            string_x = item_x.SubItems(m_ColumnNumber).Text
        End If

        Dim string_y As String
        If (item_y.SubItems.Count <= m_ColumnNumber) Then
            string_y = ""
        Else
            string_y = item_y.SubItems(m_ColumnNumber).Text
        End If

        If (m_SortOrder = SortOrder.Ascending) Then
            ' The numeric path applies only when both cells are numeric, so "10" sorts after "9"
            ' instead of before it as it would in a string comparison.
            If IsNumeric(string_x) And IsNumeric(string_y) Then
                Dim value_x As Double = Val(string_x)
                Return value_x.CompareTo(Val(string_y))
            Else
                Return String.Compare(string_x, string_y)
            End If
        Else
            ' Descending order swaps the arguments instead of negating the result.
            If IsNumeric(string_x) And IsNumeric(string_y) Then
                Dim value_y As Double = Val(string_y)
                Return value_y.CompareTo(Val(string_x))
            Else
                Return String.Compare(string_y, string_x)
            End If
        End If
    End Function
End Class
