Partial Public Class InventoryTests

    ''' <summary>
    ''' The second project's dataset has no Command column, so its product row takes six arguments.
    ''' </summary>
    Private Shared Function Filled() As InventoryDataSet1
        Dim ds As New InventoryDataSet1()
        ds.ProductInfo.AddProductInfoRow("P1", "Drill", "Acme", "D-18", "Acme Tools", New Byte() {1, 2, 3})
        ds.Stock.AddStockRow("P1", 12, 8999)
        ds.User.AddUserRow("admin", "secret", "Administrator", "Manager")
        Return ds
    End Function

    ''' <summary>
    ''' Mirrors the first project's check without Command; FindByStockId(0) again assumes stock
    ''' numbering starts at 0 in a fresh dataset.
    ''' </summary>
    Private Shared Sub AssertSameRows(ByVal ds As InventoryDataSet1)
        Dim p As InventoryDataSet1.ProductInfoRow = ds.ProductInfo.FindByPCode("P1")
        Assert.Equal("Acme Tools", p.Manufacturer)
        Assert.Equal(New Byte() {1, 2, 3}, p.Picture)
        Assert.Equal(8999, ds.Stock.FindByStockId(0).Price)
        Assert.Equal("secret", ds.User.FindByUsername("admin").Password)
    End Sub

    <Fact>
    Public Sub ProductCatalogue_FindsNullsConstraintsAndRemoval()
        Dim ds As InventoryDataSet1 = Filled()
        Dim p As InventoryDataSet1.ProductInfoRow = ds.ProductInfo.FindByPCode("P1")
        Assert.Equal({"Drill", "Acme", "D-18", "Acme Tools"}, {p.Description, p.Brand, p.Model, p.Manufacturer})
        Assert.Equal(New Byte() {1, 2, 3}, p.Picture)
        Assert.Null(ds.ProductInfo.FindByPCode("P9"))

        ' Brand stands in for the nullable columns here; setting it null makes the typed getter
        ' throw.
        Assert.False(p.IsBrandNull())
        p.SetBrandNull()
        Assert.True(p.IsBrandNull())
        Assert.Throws(Of StrongTypingException)(Function() p.Brand)

        ' PCode is still the key in this schema, so nulls and duplicates are rejected just as
        ' before.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.ProductInfo.AddProductInfoRow(Nothing, "x", "x", "x", "x", Nothing))
        Assert.Throws(Of ConstraintException)(Sub() ds.ProductInfo.AddProductInfoRow("P1", "x", "x", "x", "x", Nothing))

        ' Removal empties the one-row table.
        ds.ProductInfo.RemoveProductInfoRow(p)
        Assert.Equal(0, ds.ProductInfo.Count)
    End Sub
End Class
