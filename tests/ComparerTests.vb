Imports WELVATRO

Public Class ComparerTests
    <Fact>
    Public Sub SortColumnComparerOrdersItemsByTheirTextAsText()
        Dim items = {New ListViewItem("9"), New ListViewItem("apple"), New ListViewItem("10")}
        ' Items compare by their text as strings, so "10" comes before "9" by its first character.
        Array.Sort(items, New SortColumnComparer())
        Assert.Equal({"10", "9", "apple"}, items.Select(Function(i) i.Text).ToArray())
    End Sub
End Class
