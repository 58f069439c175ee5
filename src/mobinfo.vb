Public Class mobinfo

    ''' <summary>
    ''' Last sorted column, Nothing until the first click. Its header text carries a two-character
    ''' arrow prefix that the next click strips off.
    ''' </summary>
    Private m_SortingColumn As ColumnHeader

    Private Sub mobview_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles mobview.ColumnClick
        ' Get the new sorting column.
        Dim new_sorting_column As ColumnHeader = _
            mobview.Columns(e.Column)

        ' Figure out the new sorting order.
        Dim sort_order As System.Windows.Forms.SortOrder
        If m_SortingColumn Is Nothing Then
            ' New column. Sort ascending.
            sort_order = SortOrder.Ascending
        Else
            ' See if this is the same column.
            If new_sorting_column.Equals(m_SortingColumn) Then
                ' Same column. Switch the sort order.
                If m_SortingColumn.Text.StartsWith("∧ ") Then
                    ' The header text is the only record of the current direction, so the prefix
                    ' must stay exactly "∧ " or "∨ ".
                    sort_order = SortOrder.Descending
                Else
                    sort_order = SortOrder.Ascending
                End If
            Else
                ' New column. Sort ascending.
                sort_order = SortOrder.Ascending
            End If

            ' Remove the old sort indicator.
            m_SortingColumn.Text = _
                m_SortingColumn.Text.Substring(2)
        End If

        ' Display the new sort order.
        m_SortingColumn = new_sorting_column
        If sort_order = System.Windows.Forms.SortOrder.Ascending Then
            ' Both prefixes are two characters, matching the Substring(2) removal above.
            m_SortingColumn.Text = "∧ " & m_SortingColumn.Text
        Else
            m_SortingColumn.Text = "∨ " & m_SortingColumn.Text
        End If

        ' Create a comparer.
        mobview.ListViewItemSorter = New ListViewComparer(e.Column, sort_order)

        ' Sort.
        mobview.Sort()
    End Sub
End Class
