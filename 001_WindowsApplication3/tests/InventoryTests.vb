' The tests that both parts share: each test project aliases Inventory to its own typed DataSet.
Partial Public Class InventoryTests

    <Fact>
    Public Sub Stock_NumbersItsRows()
        Dim ds As New Inventory()
        Dim first As Inventory.StockRow = ds.Stock.AddStockRow("P1", 12, 8999)
        Dim second As Inventory.StockRow = ds.Stock.AddStockRow("P2", 40, 1250)
        ' Only the step of one is asserted, so the test holds whatever number the first row
        ' receives.
        Assert.Equal(first.StockId + 1, second.StockId)
        Dim found As Inventory.StockRow = ds.Stock.FindByStockId(second.StockId)
        Assert.Equal("P2", found.ProductID)
        Assert.Equal(40, found.Qty)
        Assert.Equal(1250, found.Price)
    End Sub

    <Fact>
    Public Sub Users_FoundByNameAndUnique()
        ' Filled comes from the project-specific part of this partial class.
        Dim ds As Inventory = Filled()
        Dim u As Inventory.UserRow = ds.User.FindByUsername("admin")
        Assert.Equal({"secret", "Administrator", "Manager"}, {u.Password, u.Name, u.Level})
        Assert.Null(ds.User.FindByUsername("nobody"))
        ' Username is the table key, so a second "admin" row breaks the uniqueness constraint.
        Assert.Throws(Of ConstraintException)(Sub() ds.User.AddUserRow("admin", "x", "x", "x"))
    End Sub

    <Fact>
    Public Sub TypedRowEvents_CarryRowAndAction()
        Dim ds As New Inventory()
        Dim seen As New List(Of String)
        ' The typed event arguments expose the row as a StockRow, so ProductID is read without a
        ' cast.
        AddHandler ds.Stock.StockRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.ProductID)
        AddHandler ds.Stock.StockRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.ProductID)
        AddHandler ds.Stock.StockRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString())
        AddHandler ds.Stock.StockRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString())
        ' Adding and then deleting one row gives exactly four events in this order; the delete
        ' handlers record only the action and never read the row.
        ds.Stock.AddStockRow("P1", 1, 2).Delete()
        Assert.Equal({"Changing Add P1", "Changed Add P1", "Deleting Delete", "Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub XmlFile_RoundTripsAllTables()
        ' GetTempFileName creates an empty file, and the Finally block removes it even if an
        ' assertion fails.
        Dim path As String = System.IO.Path.GetTempFileName()
        Try
            Filled().WriteXml(path, XmlWriteMode.WriteSchema)
            Dim back As New Inventory()
            back.ReadXml(path)
            AssertSameRows(back)
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub XmlSerializer_RoundTripsDataSetAndTable()
        Dim buffer As New StringWriter()
        ' DataSet and DataTable implement IXmlSerializable, so XmlSerializer hands the work to the
        ' typed classes, which must then rebuild as the same typed classes.
        Dim serializer As New XmlSerializer(GetType(Inventory))
        serializer.Serialize(buffer, Filled())
        AssertSameRows(CType(serializer.Deserialize(New StringReader(buffer.ToString())), Inventory))

        ' A standalone table, outside any dataset, has to round-trip on its own as well.
        Dim table As New Inventory.UserDataTable()
        table.AddUserRow("clerk", "pw", "Clerk", "Staff")
        Dim tableBuffer As New StringWriter()
        Dim tableSerializer As New XmlSerializer(GetType(Inventory.UserDataTable))
        tableSerializer.Serialize(tableBuffer, table)
        Dim tableBack = CType(tableSerializer.Deserialize(New StringReader(tableBuffer.ToString())), Inventory.UserDataTable)
        Assert.Equal("Clerk", tableBack.FindByUsername("clerk").Name)

        Dim schemas As New XmlSchemaSet()
        ' The second call must not add the schema again, so the set still holds one schema.
        Inventory.GetTypedDataSetSchema(schemas)
        Inventory.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatter_RoundTripsInBothSchemaModes(ByVal mode As SchemaSerializationMode)
        Dim ds As Inventory = Filled()
        ' IncludeSchema and ExcludeSchema write different binary payloads, and the typed dataset
        ' must restore its rows from either.
        ds.SchemaSerializationMode = mode
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' The stream is rewound so that deserializing starts at the first written byte.
        stream.Position = 0
        AssertSameRows(CType(formatter.Deserialize(stream), Inventory))
    End Sub

    <Fact>
    Public Sub CloneAndCopy_KeepTypedClasses()
        Dim ds As Inventory = Filled()
        ' Clone copies structure but no rows, and the typed table properties must point at the
        ' clone's own tables.
        Dim clone As Inventory = CType(ds.Clone(), Inventory)
        Assert.Equal(0, clone.ProductInfo.Count + clone.Stock.Count + clone.User.Count)
        Assert.Same(clone.Tables("Stock"), clone.Stock)
        AssertSameRows(CType(ds.Copy(), Inventory))
        ' Cloning a single table also keeps its typed class.
        Assert.IsType(Of Inventory.ProductInfoDataTable)(ds.ProductInfo.Clone())
    End Sub
End Class
