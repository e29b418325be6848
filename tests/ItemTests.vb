Imports RadGridViewWPF
Imports Xunit

Public Class ItemTests
    ' A price edited in one grid shows in the other two, since the shared Item tells each grid.
    <Fact>
    Public Sub EditedPriceIsAnnouncedAndReadBack()
        Dim i = 3
        Dim item As New Item() With {.ID = i, .Description = "Item" & i, .Price = i * 10}
        Dim changed As New List(Of String)
        AddHandler item.PropertyChanged, Sub(sender, e) changed.Add(e.PropertyName)

        item.Price = 42.5

        Assert.Equal({"Price"}, changed)
        Assert.Equal(42.5, item.Price)
    End Sub
End Class
