''' <summary>
''' Computes and sorts distances from a location typed as "x,y". Typing is filtered to digits,
''' commas and backspace. Clicking the calculate label writes into each row's first column the
''' larger of the x and y differences between that point and the row's coordinate in column 1.
''' Clicking a header sorts on that column and marks the direction with a two-character arrow
''' prefix, which m_SortingColumn keeps so the prefix can be stripped later.
''' </summary>
Public Class dungsort
    ''' <summary>
    ''' Nothing until the first sort; afterwards its text always starts with the two-character arrow
    ''' prefix.
    ''' </summary>
    Private m_SortingColumn As ColumnHeader

    Private Sub currloc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles currloc.KeyPress
        ' Every key outside '0'-'9' is swallowed, then backspace (8) and comma (44) are let back
        ' through.
        If Asc(e.KeyChar) < Asc("0") Or Asc(e.KeyChar) > Asc("9") Then e.Handled = True
        If Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 44 Then e.Handled = False

    End Sub

    Private Sub CalculateLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateLabel.Click
        Dim currcoor(2) As String
        Dim n As Double
        Dim m As Double
        Dim sdim As Short
        Dim i As Integer
        Dim coord(2) As String
        Dim x As Double
        Dim y As Double

        If currloc.Text = "" Then
        Else
            currcoor = currloc.Text.Split(",")
            ' Input without a comma, such as "12", splits to a single element and is rejected
            ' here.
            If currcoor.Length < 2 Then MessageBox.Show("Current Location must fall within (3-254),(3-254).", "Entered location impossible.") : Exit Sub
            n = Val(currcoor(0))
            m = Val(currcoor(1))
            If (n < 3 Or n > 254 Or m < 3 Or m > 254) Then MessageBox.Show("Current Location must fall within (3-254),(3-254).", "Entered location impossible.") : Exit Sub
            For i = 0 To dungsrt.Items.Count - 1
                coord = dungsrt.Items.Item(i).SubItems(1).Text.Split(",")
                x = Val(coord(0))
                y = Val(coord(1))
                ' The distance is the larger axis difference; for 10,20 against a row at 13,5,
                ' dx=3 and dy=15, so 15 is shown.
                If Math.Abs(n - x) >= Math.Abs(m - y) Then
                    sdim = Math.Abs(n - x)
                Else
                    If Math.Abs(n - x) < Math.Abs(m - y) Then sdim = Math.Abs(m - y)
                End If
                dungsrt.Items.Item(i).Text = sdim
            Next i
        End If
    End Sub

    ' User clicks a column header. Sort on that column or reverse the sort order.
    Private Sub dungsrt_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles dungsrt.ColumnClick
        Dim new_sorting_column As ColumnHeader = dungsrt.Columns(e.Column)

        ' Determine the sort order.
        Dim sort_order As SortOrder
        If m_SortingColumn Is Nothing Then
            sort_order = SortOrder.Ascending
        Else
            If new_sorting_column.Equals(m_SortingColumn) Then
                ' Same column. Switch the sort order.
                If m_SortingColumn.Text.StartsWith("∧ ") Then
                    sort_order = SortOrder.Descending
                Else
                    sort_order = SortOrder.Ascending
                End If
            Else
                sort_order = SortOrder.Ascending
            End If

            ' Remove the old sort indicator.
            m_SortingColumn.Text = m_SortingColumn.Text.Substring(2)
        End If

        ' Display the new sort order.
        m_SortingColumn = new_sorting_column
        If sort_order = SortOrder.Ascending Then
            m_SortingColumn.Text = "∧ " & m_SortingColumn.Text
        Else
            m_SortingColumn.Text = "∨ " & m_SortingColumn.Text
        End If

        ' Create a comparer.
        dungsrt.ListViewItemSorter = New ListViewComparer(e.Column, sort_order)

        ' Sort.
        dungsrt.Sort()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dim i As Integer
        ' Restores a fixed location and blanks the distances without recalculating them.
        currloc.Text = "210,156"
        For i = 0 To dungsrt.Items.Count - 1
            dungsrt.Items.Item(i).Text = ""
        Next i
    End Sub
End Class
