' Example: fills an InventoryDataSet (or loads the XML file named by the first argument),
' lists its rows on standard error and writes the dataset as XML to standard output.
Module Program
    ''' <summary>
    ''' With an argument, the rows come only from that XML file and none of the sample rows below
    ''' are added.
    ''' </summary>
    Sub Main(ByVal args() As String)
        Dim ds As New InventoryDataSet()
        If args.Length > 0 Then
            ds.ReadXml(args(0))
        Else
            ' The first row fills every product field, including a four-byte picture; the second
            ' passes Nothing for the optional fields, which the listing below guards.
            ds.ProductInfo.AddProductInfoRow("P001", "Cordless drill", "Acme", "CD-18", "Acme Tools", New Byte() {137, 80, 78, 71}, "Reorder at 5")
            ds.ProductInfo.AddProductInfoRow("P002", "Claw hammer", Nothing, Nothing, Nothing, Nothing, Nothing)
            ' No StockId is passed: the table numbers stock rows itself, one higher per row, as
            ' the shared tests check.
            ds.Stock.AddStockRow("P001", 12, 8999)
            ds.Stock.AddStockRow("P002", 40, 1250)
            ds.User.AddUserRow("admin", "secret", "Administrator", "Manager")
        End If
        For Each p As InventoryDataSet.ProductInfoRow In ds.ProductInfo
            ' Every optional column is tested with its Is...Null method first, because the typed
            ' getters throw StrongTypingException on a null value; a missing picture prints as 0
            ' bytes.
            Console.Error.WriteLine("Product {0}: {1} | {2} | {3} | {4} | picture {5} bytes | {6}", p.PCode,
                If(p.IsDescriptionNull(), "-", p.Description), If(p.IsBrandNull(), "-", p.Brand),
                If(p.IsModelNull(), "-", p.Model), If(p.IsManufacturerNull(), "-", p.Manufacturer),
                If(p.IsPictureNull(), 0, p.Picture.Length), If(p.IsCommandNull(), "-", p.Command))
        Next
        For Each s As InventoryDataSet.StockRow In ds.Stock
            ' CStr gives the If a string on both branches, matching the "-" placeholder.
            Console.Error.WriteLine("Stock {0}: {1} x{2} at {3}", s.StockId, If(s.IsProductIDNull(), "-", s.ProductID),
                If(s.IsQtyNull(), "-", CStr(s.Qty)), If(s.IsPriceNull(), "-", CStr(s.Price)))
        Next
        For Each u As InventoryDataSet.UserRow In ds.User
            Console.Error.WriteLine("User {0}: {1}, level {2}", u.Username, If(u.IsNameNull(), "-", u.Name), If(u.IsLevelNull(), "-", u.Level))
        Next
        ' The schema is written inline, so standard output holds a self-describing document while
        ' the listing above stays on standard error.
        ds.WriteXml(Console.Out, XmlWriteMode.WriteSchema)
        Console.Out.WriteLine()
    End Sub
End Module
