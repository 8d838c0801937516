' Orders ListView rows by the text of one subitem column, starting at column 0 and ascending, and
' flips the sign of the result for descending order.
Imports System.ComponentModel

Public Class SortColumnComparer
    Implements IComparer

    Private sortColumn As Integer
    Private sortDirection As ListSortDirection

    Public Sub New()
        sortDirection = ListSortDirection.Ascending
    End Sub

    Public Overloads Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
        ' Both arguments must be ListViewItem objects that have a subitem at that index; for
        ' example, "a" against "b" gives a negative result, so "a" sorts first.
        Compare = [String].Compare(CType(x, ListViewItem).SubItems(sortColumn).Text, CType(y, ListViewItem).SubItems(sortColumn).Text)
        If sortDirection = ListSortDirection.Descending Then Compare *= -1
    End Function

End Class
