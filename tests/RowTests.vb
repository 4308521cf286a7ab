' One test for each dataset: rows go in through the typed Add...Row overloads and come back
' through the typed properties, Count and Item.
Public Class RowTests
    <Fact>
    Public Sub QrystoHoldsStockQueryRows()
        ' The Add overload takes ItemID, Category, ItemName, ItemDescription, TotalQty, Qty,
        ' QtyonHand, Price, Amount, DateAdded and ActiveStatus in that order. Quantities and the
        ' date are strings, Price and Amount are Decimal, and ActiveStatus is Boolean.
        Dim t = New qrysto().tblStock_Query
        t.AddtblStock_QueryRow("I-1", "Drinks", "Cola", "330 ml can", "50", "2", "48", 25.5D, 51D, "2026-12-01", True)
        t.AddtblStock_QueryRow("I-2", "Snacks", "Chips", "60 g bag", "30", "3", "27", 12D, 36D, "2026-12-02", False)
        ' NewtblStock_QueryRow returns a row not yet in the table. Only three columns are set, and
        ' the row joins the table through the overload that takes the row itself.
        Dim row = t.NewtblStock_QueryRow()
        row.ItemID = "I-3"
        row.ItemName = "Bread"
        row.Price = 40D
        t.AddtblStock_QueryRow(row)

        Assert.Equal(3, t.Count)
        ' t(0) and t.Item(1) use the same default Item indexer, by position in the table.
        Dim first = t(0)
        Assert.Equal({"I-1", "Drinks", "Cola", "330 ml can", "50", "2", "48", "2026-12-01"},
                     {first.ItemID, first.Category, first.ItemName, first.ItemDescription, first.TotalQty, first.Qty, first.QtyonHand, first.DateAdded})
        Assert.Equal({25.5D, 51D}, {first.Price, first.Amount})
        Assert.True(first.ActiveStatus)
        Assert.False(t.Item(1).ActiveStatus)
        ' The row-taking overload adds that very instance, and its unset Category stays null.
        Assert.Same(row, t(2))
        Assert.Equal(40D, t(2).Price)
        Assert.True(t(2).IsCategoryNull())

        ' Removing row 0 moves the others up, so the Chips row is now at index 0.
        t.RemovetblStock_QueryRow(first)
        Assert.Equal(2, t.Count)
        Assert.Equal("Chips", t(0).ItemName)
    End Sub

    <Fact>
    Public Sub StockHoldsStockQueryRows()
        ' Same steps as the qrysto test, run against Stock's own generated classes.
        Dim t = New Stock().tblStock_Query
        t.AddtblStock_QueryRow("I-1", "Drinks", "Cola", "330 ml can", "50", "2", "48", 25.5D, 51D, "2026-12-01", True)
        t.AddtblStock_QueryRow("I-2", "Snacks", "Chips", "60 g bag", "30", "3", "27", 12D, 36D, "2026-12-02", False)
        Dim row = t.NewtblStock_QueryRow()
        row.ItemID = "I-3"
        row.ItemName = "Bread"
        row.Price = 40D
        t.AddtblStock_QueryRow(row)

        Assert.Equal(3, t.Count)
        Dim first = t(0)
        Assert.Equal({"I-1", "Drinks", "Cola", "330 ml can", "50", "2", "48", "2026-12-01"},
                     {first.ItemID, first.Category, first.ItemName, first.ItemDescription, first.TotalQty, first.Qty, first.QtyonHand, first.DateAdded})
        Assert.Equal({25.5D, 51D}, {first.Price, first.Amount})
        Assert.True(first.ActiveStatus)
        Assert.False(t.Item(1).ActiveStatus)
        Assert.Same(row, t(2))
        Assert.Equal(40D, t(2).Price)
        Assert.True(t(2).IsCategoryNull())

        t.RemovetblStock_QueryRow(first)
        Assert.Equal(2, t.Count)
        Assert.Equal("Chips", t(0).ItemName)
    End Sub

    <Fact>
    Public Sub StocktHoldsStockQuery1Rows()
        ' The stockt overload takes ItemID, Barcode, Category, ItemName, ItemDescription,
        ' QtyonHand, Price, Amount, DateAdded and ActiveStatus, with no TotalQty or Qty.
        Dim t = New stockt().tblStock_Query1
        t.AddtblStock_Query1Row("I-1", "4800016644290", "Drinks", "Cola", "330 ml can", "48", 25.5D, 51D, "2026-12-01", True)
        t.AddtblStock_Query1Row("I-2", "4800194107501", "Snacks", "Chips", "60 g bag", "27", 12D, 36D, "2026-12-02", False)
        Dim row = t.NewtblStock_Query1Row()
        row.ItemID = "I-3"
        row.Barcode = "4806502160028"
        row.Amount = 80D
        t.AddtblStock_Query1Row(row)

        Assert.Equal(3, t.Count)
        Dim first = t(0)
        Assert.Equal({"I-1", "4800016644290", "Drinks", "Cola", "330 ml can", "48", "2026-12-01"},
                     {first.ItemID, first.Barcode, first.Category, first.ItemName, first.ItemDescription, first.QtyonHand, first.DateAdded})
        Assert.Equal({25.5D, 51D}, {first.Price, first.Amount})
        Assert.True(first.ActiveStatus)
        Assert.False(t.Item(1).ActiveStatus)
        Assert.Same(row, t(2))
        Assert.Equal(80D, t(2).Amount)
        ' Only ItemID, Barcode and Amount were set on the third row, so ItemName is null.
        Assert.True(t(2).IsItemNameNull())

        t.RemovetblStock_Query1Row(first)
        Assert.Equal(2, t.Count)
        Assert.Equal("Chips", t(0).ItemName)
    End Sub

    <Fact>
    Public Sub QryinvHoldsInvoicesNumberedDownFromMinusOne()
        ' InvoiceID is never passed, and the test expects -1, -2 and -3 for the two added rows and
        ' the NewRow row. Every other column, Total and Cash included, is a string.
        Dim t = New qryinv().tblInvoicess_Query
        t.AddtblInvoicess_QueryRow("INV-1", "maria", "OR-1", "2026-12-01", "51.00", "100.00", "49.00")
        t.AddtblInvoicess_QueryRow("INV-2", "jose", "OR-2", "2026-12-02", "36.00", "50.00", "14.00")
        Dim row = t.NewtblInvoicess_QueryRow()
        row.InvoiceNo = "INV-3"
        row.Total = "40.00"
        t.AddtblInvoicess_QueryRow(row)

        Assert.Equal(3, t.Count)
        Dim first = t(0)
        Assert.Equal({"INV-1", "maria", "OR-1", "2026-12-01", "51.00", "100.00", "49.00"},
                     {first.InvoiceNo, first.Encoder, first.OrNo, first.OrDate, first.Total, first.Cash, first.Change})
        Assert.Equal({-1, -2, -3}, {first.InvoiceID, t.Item(1).InvoiceID, t(2).InvoiceID})
        Assert.Same(row, t(2))
        Assert.Equal("40.00", t(2).Total)
        ' Cash was not set on the third row, so it reads as null.
        Assert.True(t(2).IsCashNull())

        t.RemovetblInvoicess_QueryRow(first)
        Assert.Equal(2, t.Count)
        Assert.Equal("INV-2", t(0).InvoiceNo)
    End Sub

    <Fact>
    Public Sub AddHoldsOrderLines()
        Dim t = New add().tblAddOrder_Query
        ' Amount 51 is passed in and matches Qty 2 × Price 25.50. It is the only Decimal column;
        ' the others are strings.
        t.AddtblAddOrder_QueryRow("maria", "OR-1", "2026-12-01", "Drinks", "Cola", "2", "25.50", 51D, "51.00", "100.00", "49.00")
        ' Each line repeats the order totals. Here Total 87.00 is 51 + 36 over both lines, and
        ' Change 13.00 is 100.00 − 87.00.
        t.AddtblAddOrder_QueryRow("maria", "OR-1", "2026-12-01", "Snacks", "Chips", "3", "12.00", 36D, "87.00", "100.00", "13.00")
        Dim row = t.NewtblAddOrder_QueryRow()
        row.OrNo = "OR-2"
        row.Amount = 40D
        t.AddtblAddOrder_QueryRow(row)

        Assert.Equal(3, t.Count)
        Dim first = t(0)
        Assert.Equal({"maria", "OR-1", "2026-12-01", "Drinks", "Cola", "2", "25.50", "51.00", "100.00", "49.00"},
                     {first.Encoder, first.OrNo, first.OrDate, first.Category, first.ItemName, first.Qty, first.Price, first.Total, first.Cash, first.Change})
        Assert.Equal(51D, first.Amount)
        Assert.Equal("Chips", t.Item(1).ItemName)
        Assert.Same(row, t(2))
        Assert.Equal(40D, t(2).Amount)
        ' The third row sets only OrNo and Amount, so ItemName is null.
        Assert.True(t(2).IsItemNameNull())

        t.RemovetblAddOrder_QueryRow(first)
        Assert.Equal(2, t.Count)
        ' After row 0 is removed, the Chips line moves from index 1 to index 0.
        Assert.Equal("Chips", t(0).ItemName)
    End Sub
End Class
