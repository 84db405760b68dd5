' Stand-in for DataGridView's column sort, which under Mono compares the cells' text and never
' raises SortCompare, so the duration column would sort "1:02:05" before "5:07". This grid
' sorts the rows through SortCompare as .NET does, comparing the cell values where no handler
' decides. A header click on the column sorted last in ascending order turns it to descending.
Public Class SortingDataGridView
    Inherits DataGridView

    Private sortedBy As DataGridViewColumn
    Private sortedAscending As Boolean

    Public Overrides Sub Sort(ByVal dataGridViewColumn As DataGridViewColumn, ByVal direction As ListSortDirection)
        If direction = ListSortDirection.Ascending AndAlso dataGridViewColumn Is sortedBy AndAlso sortedAscending Then
            direction = ListSortDirection.Descending
        End If
        sortedBy = dataGridViewColumn
        sortedAscending = (direction = ListSortDirection.Ascending)

        Dim index As Integer = dataGridViewColumn.Index
        Dim sign As Integer = If(sortedAscending, 1, -1)
        MyBase.Sort(Comparer(Of DataGridViewRow).Create(
            Function(row1, row2)
                Dim e As New DataGridViewSortCompareEventArgs(dataGridViewColumn, row1.Cells(index).Value, row2.Cells(index).Value, row1.Index, row2.Index)
                OnSortCompare(e)
                Return sign * If(e.Handled, e.SortResult, Comparer.Default.Compare(e.CellValue1, e.CellValue2))
            End Function))
    End Sub
End Class
