Partial Public Class InventoryTests

    ''' <summary>
    ''' The shared tests in InventoryTests.vb call this through the partial class, so it must build
    ''' one row in each of the three tables, using the seven-argument product row with a Command
    ''' value.
    ''' </summary>
    Private Shared Function Filled() As InventoryDataSet
        Dim ds As New InventoryDataSet()
        ds.ProductInfo.AddProductInfoRow("P1", "Drill", "Acme", "D-18", "Acme Tools", New Byte() {1, 2, 3}, "Reorder")
        ds.Stock.AddStockRow("P1", 12, 8999)
        ds.User.AddUserRow("admin", "secret", "Administrator", "Manager")
        Return ds
    End Function

    ''' <summary>
    ''' Checks one value per table after a copy or round trip; FindByStockId(0) relies on the first
    ''' stock row of a fresh dataset being numbered 0.
    ''' </summary>
    Private Shared Sub AssertSameRows(ByVal ds As InventoryDataSet)
        Dim p As InventoryDataSet.ProductInfoRow = ds.ProductInfo.FindByPCode("P1")
        Assert.Equal("Acme Tools", p.Manufacturer)
        Assert.Equal(New Byte() {1, 2, 3}, p.Picture)
        Assert.Equal("Reorder", p.Command)
        Assert.Equal(8999, ds.Stock.FindByStockId(0).Price)
        Assert.Equal("secret", ds.User.FindByUsername("admin").Password)
    End Sub

    <Fact>
    Public Sub ProductCatalogue_FindsNullsConstraintsAndRemoval()
        Dim ds As InventoryDataSet = Filled()
        Dim p As InventoryDataSet.ProductInfoRow = ds.ProductInfo.FindByPCode("P1")
        Assert.Equal({"Drill", "Acme", "D-18", "Acme Tools", "Reorder"}, {p.Description, p.Brand, p.Model, p.Manufacturer, p.Command})
        Assert.Equal(New Byte() {1, 2, 3}, p.Picture)
        Assert.Null(ds.ProductInfo.FindByPCode("P9"))

        Assert.False(p.IsCommandNull())
        p.SetCommandNull()
        Assert.True(p.IsCommandNull())
        ' Once a column is null, its typed property throws instead of returning Nothing, so
        ' callers must test Is...Null first.
        Assert.Throws(Of StrongTypingException)(Function() p.Command)

        ' PCode is the key that FindByPCode searches: a null code is refused, and so is a second
        ' "P1".
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.ProductInfo.AddProductInfoRow(Nothing, "x", "x", "x", "x", Nothing, "x"))
        Assert.Throws(Of ConstraintException)(Sub() ds.ProductInfo.AddProductInfoRow("P1", "x", "x", "x", "x", Nothing, "x"))

        ' Removing the row takes it out of the table at once, so the count drops straight to 0.
        ds.ProductInfo.RemoveProductInfoRow(p)
        Assert.Equal(0, ds.ProductInfo.Count)
    End Sub
End Class
