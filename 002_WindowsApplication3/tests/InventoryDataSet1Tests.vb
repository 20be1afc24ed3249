Public Class InventoryDataSet1Tests

    Private Shared Function Filled() As InventoryDataSet1
        Dim ds As New InventoryDataSet1()
        ds.ProductInfo.AddProductInfoRow("P1", "Drill", "Acme", "D-18", "Acme Tools", New Byte() {1, 2, 3})
        ds.Stock.AddStockRow("P1", 12, 8999)
        ds.User.AddUserRow("admin", "secret", "Administrator", "Manager")
        Return ds
    End Function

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

        Assert.False(p.IsBrandNull())
        p.SetBrandNull()
        Assert.True(p.IsBrandNull())
        Assert.Throws(Of StrongTypingException)(Function() p.Brand)

        Assert.Throws(Of NoNullAllowedException)(Sub() ds.ProductInfo.AddProductInfoRow(Nothing, "x", "x", "x", "x", Nothing))
        Assert.Throws(Of ConstraintException)(Sub() ds.ProductInfo.AddProductInfoRow("P1", "x", "x", "x", "x", Nothing))

        ds.ProductInfo.RemoveProductInfoRow(p)
        Assert.Equal(0, ds.ProductInfo.Count)
    End Sub

    <Fact>
    Public Sub Stock_NumbersItsRows()
        Dim ds As New InventoryDataSet1()
        Dim first As InventoryDataSet1.StockRow = ds.Stock.AddStockRow("P1", 12, 8999)
        Dim second As InventoryDataSet1.StockRow = ds.Stock.AddStockRow("P2", 40, 1250)
        Assert.Equal(first.StockId + 1, second.StockId)
        Dim found As InventoryDataSet1.StockRow = ds.Stock.FindByStockId(second.StockId)
        Assert.Equal("P2", found.ProductID)
        Assert.Equal(40, found.Qty)
        Assert.Equal(1250, found.Price)
    End Sub

    <Fact>
    Public Sub Users_FoundByNameAndUnique()
        Dim ds As InventoryDataSet1 = Filled()
        Dim u As InventoryDataSet1.UserRow = ds.User.FindByUsername("admin")
        Assert.Equal({"secret", "Administrator", "Manager"}, {u.Password, u.Name, u.Level})
        Assert.Null(ds.User.FindByUsername("nobody"))
        Assert.Throws(Of ConstraintException)(Sub() ds.User.AddUserRow("admin", "x", "x", "x"))
    End Sub

    <Fact>
    Public Sub TypedRowEvents_CarryRowAndAction()
        Dim ds As New InventoryDataSet1()
        Dim seen As New List(Of String)
        AddHandler ds.Stock.StockRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.ProductID)
        AddHandler ds.Stock.StockRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.ProductID)
        AddHandler ds.Stock.StockRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString())
        AddHandler ds.Stock.StockRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString())
        ds.Stock.AddStockRow("P1", 1, 2).Delete()
        Assert.Equal({"Changing Add P1", "Changed Add P1", "Deleting Delete", "Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub XmlFile_RoundTripsAllTables()
        Dim path As String = System.IO.Path.GetTempFileName()
        Try
            Filled().WriteXml(path, XmlWriteMode.WriteSchema)
            Dim back As New InventoryDataSet1()
            back.ReadXml(path)
            AssertSameRows(back)
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub XmlSerializer_RoundTripsDataSetAndTable()
        Dim buffer As New StringWriter()
        Dim serializer As New XmlSerializer(GetType(InventoryDataSet1))
        serializer.Serialize(buffer, Filled())
        AssertSameRows(CType(serializer.Deserialize(New StringReader(buffer.ToString())), InventoryDataSet1))

        Dim table As New InventoryDataSet1.UserDataTable()
        table.AddUserRow("clerk", "pw", "Clerk", "Staff")
        Dim tableBuffer As New StringWriter()
        Dim tableSerializer As New XmlSerializer(GetType(InventoryDataSet1.UserDataTable))
        tableSerializer.Serialize(tableBuffer, table)
        Dim tableBack = CType(tableSerializer.Deserialize(New StringReader(tableBuffer.ToString())), InventoryDataSet1.UserDataTable)
        Assert.Equal("Clerk", tableBack.FindByUsername("clerk").Name)

        Dim schemas As New XmlSchemaSet()
        InventoryDataSet1.GetTypedDataSetSchema(schemas)
        InventoryDataSet1.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatter_RoundTripsInBothSchemaModes(ByVal mode As SchemaSerializationMode)
        Dim ds As InventoryDataSet1 = Filled()
        ds.SchemaSerializationMode = mode
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        stream.Position = 0
        AssertSameRows(CType(formatter.Deserialize(stream), InventoryDataSet1))
    End Sub

    <Fact>
    Public Sub CloneAndCopy_KeepTypedClasses()
        Dim ds As InventoryDataSet1 = Filled()
        Dim clone As InventoryDataSet1 = CType(ds.Clone(), InventoryDataSet1)
        Assert.Equal(0, clone.ProductInfo.Count + clone.Stock.Count + clone.User.Count)
        Assert.Same(clone.Tables("Stock"), clone.Stock)
        AssertSameRows(CType(ds.Copy(), InventoryDataSet1))
        Assert.IsType(Of InventoryDataSet1.ProductInfoDataTable)(ds.ProductInfo.Clone())
    End Sub
End Class
