' Example: fills an invoice and its order lines, saves both as XML, loads them back into new
' instances and prints what it loaded.
Module Program
    ''' <summary>
    ''' Writes both datasets to a folder under the temp path and reads them back. CreateDirectory
    ''' does nothing if the folder already exists, and WriteXml replaces the files on each run.
    ''' </summary>
    Sub Main()
        Dim folder = Path.Combine(Path.GetTempPath(), "billing-example")
        Directory.CreateDirectory(folder)
        Dim invoiceFile = Path.Combine(folder, "invoice.xml")
        Dim orderFile = Path.Combine(folder, "order.xml")

        Dim invoice As New qryinv()
        ' InvoiceID is not an argument here, because the table assigns it itself. The figures
        ' agree with the order lines below: total 87.00 is 51 + 36, and change 13.00 is 100.00 −
        ' 87.00.
        invoice.tblInvoicess_Query.AddtblInvoicess_QueryRow("INV-1", "maria", "OR-1", "2026-12-15", "87.00", "100.00", "13.00")
        Dim order As New add()
        ' Only Amount (51D) is passed as a Decimal, and it matches 2 × 25.50. Qty, Price and the
        ' totals are passed as strings.
        order.tblAddOrder_Query.AddtblAddOrder_QueryRow("maria", "OR-1", "2026-12-15", "Drinks", "Cola", "2", "25.50", 51D, "87.00", "100.00", "13.00")
        order.tblAddOrder_Query.AddtblAddOrder_QueryRow("maria", "OR-1", "2026-12-15", "Snacks", "Chips", "3", "12.00", 36D, "87.00", "100.00", "13.00")
        ' WriteSchema puts the schema into each file next to the rows, so the ReadXml calls below
        ' can take columns and types from the file itself.
        invoice.WriteXml(invoiceFile, XmlWriteMode.WriteSchema)
        order.WriteXml(orderFile, XmlWriteMode.WriteSchema)

        Dim loadedInvoice As New qryinv()
        loadedInvoice.ReadXml(invoiceFile)
        Dim loadedOrder As New add()
        loadedOrder.ReadXml(orderFile)

        ' Each typed property throws StrongTypingException when its field is empty. Every field is
        ' filled here, so the loops print without throwing.
        For Each row In loadedInvoice.tblInvoicess_Query
            Console.WriteLine("Invoice {0} (ID {1}), OR {2} of {3} by {4}: total {5}, cash {6}, change {7}",
                              row.InvoiceNo, row.InvoiceID, row.OrNo, row.OrDate, row.Encoder, row.Total, row.Cash, row.Change)
        Next
        For Each line In loadedOrder.tblAddOrder_Query
            Console.WriteLine("  {0} x {1} ({2}) at {3} = {4}", line.Qty, line.ItemName, line.Category, line.Price, line.Amount)
        Next
    End Sub
End Module
