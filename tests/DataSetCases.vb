' Test helper: one entry for each of the five typed datasets, reaching each through its own
' typed members, so that a theory can run the same check over all five.
Public Class DataSetCase
    ''' <summary>
    ''' This is the DataTable's name inside the DataSet, with a space where the typed property has
    ''' an underscore. Tests look the table up by it in Tables and expect it, quoted, in
    ''' StrongTypingException messages.
    ''' </summary>
    Public TableName As String
    ''' <summary>
    ''' Builds a new, empty instance of the dataset class under test.
    ''' </summary>
    Public Create As Func(Of DataSet)
    ''' <summary>
    ''' Returns the table through the dataset's typed property.
    ''' RemovingTheTableClearsTheTypedProperty expects Nothing here once the table has left Tables.
    ''' </summary>
    Public Table As Func(Of DataSet, DataTable)
    ''' <summary>
    ''' Adds one row with every column filled, through the typed Add...Row overload, and returns it.
    ''' Tests therefore start from a row that has no nulls.
    ''' </summary>
    Public AddSample As Func(Of DataSet, DataRow)
    ''' <summary>
    ''' The string column that GetText, SetText, IsTextNull and SetTextNull act on.
    ''' TextLongerThan255IsRefused expects it to refuse more than 255 characters.
    ''' </summary>
    Public TextColumn As String
    ''' <summary>
    ''' Reads the column through the typed property, which throws StrongTypingException when the
    ''' field is null.
    ''' </summary>
    Public GetText As Func(Of DataRow, String)
    Public SetText As Action(Of DataRow, String)
    ''' <summary>
    ''' These use the typed Is...Null and Set...Null members, so a test can empty the field and
    ''' check it without touching the throwing property.
    ''' </summary>
    Public IsTextNull As Func(Of DataRow, Boolean)
    Public SetTextNull As Action(Of DataRow)
    ''' <summary>
    ''' Subscribes to the table's four typed row events and appends (event name, row, action) to the
    ''' given list, so a test can check their order and arguments.
    ''' </summary>
    Public HookEvents As Action(Of DataTable, List(Of Tuple(Of String, DataRow, DataRowAction)))
    ''' <summary>
    ''' Both call the dataset's shared typed-schema methods, which add the dataset's schema to the
    ''' given XmlSchemaSet and return a complex type.
    ''' </summary>
    Public DataSetSchema As Func(Of XmlSchemaSet, XmlSchemaComplexType)
    Public TableSchema As Func(Of XmlSchemaSet, XmlSchemaComplexType)

    ''' <summary>
    ''' Keyed by the dataset class name. TypedSchemasAddTheDataSetSchemaOnce builds the expected
    ''' schema namespace from the key, so each key must match its class. The AddSample arguments
    ''' follow each overload's own parameter order and types.
    ''' </summary>
    Public Shared ReadOnly All As New Dictionary(Of String, DataSetCase) From {
        {"qrysto", New DataSetCase With {
            .TableName = "tblStock Query", .TextColumn = "ItemName",
            .Create = Function() New qrysto(),
            .Table = Function(ds) CType(ds, qrysto).tblStock_Query,
            .AddSample = Function(ds) CType(ds, qrysto).tblStock_Query.AddtblStock_QueryRow("I-1", "Drinks", "Cola", "330 ml can", "50", "2", "48", 25.5D, 51D, "2026-12-01", True),
            .GetText = Function(r) CType(r, qrysto.tblStock_QueryRow).ItemName,
            .SetText = Sub(r, v) CType(r, qrysto.tblStock_QueryRow).ItemName = v,
            .IsTextNull = Function(r) CType(r, qrysto.tblStock_QueryRow).IsItemNameNull(),
            .SetTextNull = Sub(r) CType(r, qrysto.tblStock_QueryRow).SetItemNameNull(),
            .HookEvents = Sub(t, log)
                              ' The untyped table is cast back to its generated class, because the
                              ' typed row events are declared there and not on DataTable.
                              Dim typed = CType(t, qrysto.tblStock_QueryDataTable)
                              ' e.Row is the typed row. Casting it to DataRow makes Tuple.Create
                              ' produce the Tuple(Of String, DataRow, DataRowAction) that the list
                              ' holds.
                              AddHandler typed.tblStock_QueryRowChanging, Sub(s, e) log.Add(Tuple.Create("Changing", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblStock_QueryRowChanged, Sub(s, e) log.Add(Tuple.Create("Changed", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblStock_QueryRowDeleting, Sub(s, e) log.Add(Tuple.Create("Deleting", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblStock_QueryRowDeleted, Sub(s, e) log.Add(Tuple.Create("Deleted", CType(e.Row, DataRow), e.Action))
                          End Sub,
            .DataSetSchema = Function(xs) qrysto.GetTypedDataSetSchema(xs),
            .TableSchema = Function(xs) qrysto.tblStock_QueryDataTable.GetTypedTableSchema(xs)}},
        {"Stock", New DataSetCase With {
            .TableName = "tblStock Query", .TextColumn = "ItemName",
            .Create = Function() New Stock(),
            .Table = Function(ds) CType(ds, Stock).tblStock_Query,
            .AddSample = Function(ds) CType(ds, Stock).tblStock_Query.AddtblStock_QueryRow("I-1", "Drinks", "Cola", "330 ml can", "50", "2", "48", 25.5D, 51D, "2026-12-01", True),
            .GetText = Function(r) CType(r, Stock.tblStock_QueryRow).ItemName,
            .SetText = Sub(r, v) CType(r, Stock.tblStock_QueryRow).ItemName = v,
            .IsTextNull = Function(r) CType(r, Stock.tblStock_QueryRow).IsItemNameNull(),
            .SetTextNull = Sub(r) CType(r, Stock.tblStock_QueryRow).SetItemNameNull(),
            .HookEvents = Sub(t, log)
                              ' Same as the qrysto entry, using Stock's own nested types. Both
                              ' entries give the table name tblStock Query and the same sample
                              ' arguments, and each class is tested separately.
                              Dim typed = CType(t, Stock.tblStock_QueryDataTable)
                              AddHandler typed.tblStock_QueryRowChanging, Sub(s, e) log.Add(Tuple.Create("Changing", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblStock_QueryRowChanged, Sub(s, e) log.Add(Tuple.Create("Changed", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblStock_QueryRowDeleting, Sub(s, e) log.Add(Tuple.Create("Deleting", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblStock_QueryRowDeleted, Sub(s, e) log.Add(Tuple.Create("Deleted", CType(e.Row, DataRow), e.Action))
                          End Sub,
            .DataSetSchema = Function(xs) Stock.GetTypedDataSetSchema(xs),
            .TableSchema = Function(xs) Stock.tblStock_QueryDataTable.GetTypedTableSchema(xs)}},
        {"stockt", New DataSetCase With {
            .TableName = "tblStock Query1", .TextColumn = "Barcode",
            .Create = Function() New stockt(),
            .Table = Function(ds) CType(ds, stockt).tblStock_Query1,
            .AddSample = Function(ds) CType(ds, stockt).tblStock_Query1.AddtblStock_Query1Row("I-1", "4800016644290", "Drinks", "Cola", "330 ml can", "48", 25.5D, 51D, "2026-12-01", True),
            .GetText = Function(r) CType(r, stockt.tblStock_Query1Row).Barcode,
            .SetText = Sub(r, v) CType(r, stockt.tblStock_Query1Row).Barcode = v,
            .IsTextNull = Function(r) CType(r, stockt.tblStock_Query1Row).IsBarcodeNull(),
            .SetTextNull = Sub(r) CType(r, stockt.tblStock_Query1Row).SetBarcodeNull(),
            .HookEvents = Sub(t, log)
                              ' In stockt the typed table is tblStock_Query1 and the text column
                              ' is Barcode. Its Add overload takes a barcode but no TotalQty or
                              ' Qty.
                              Dim typed = CType(t, stockt.tblStock_Query1DataTable)
                              AddHandler typed.tblStock_Query1RowChanging, Sub(s, e) log.Add(Tuple.Create("Changing", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblStock_Query1RowChanged, Sub(s, e) log.Add(Tuple.Create("Changed", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblStock_Query1RowDeleting, Sub(s, e) log.Add(Tuple.Create("Deleting", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblStock_Query1RowDeleted, Sub(s, e) log.Add(Tuple.Create("Deleted", CType(e.Row, DataRow), e.Action))
                          End Sub,
            .DataSetSchema = Function(xs) stockt.GetTypedDataSetSchema(xs),
            .TableSchema = Function(xs) stockt.tblStock_Query1DataTable.GetTypedTableSchema(xs)}},
        {"qryinv", New DataSetCase With {
            .TableName = "tblInvoicess Query", .TextColumn = "Encoder",
            .Create = Function() New qryinv(),
            .Table = Function(ds) CType(ds, qryinv).tblInvoicess_Query,
            .AddSample = Function(ds) CType(ds, qryinv).tblInvoicess_Query.AddtblInvoicess_QueryRow("INV-1", "maria", "OR-1", "2026-12-01", "51.00", "100.00", "49.00"),
            .GetText = Function(r) CType(r, qryinv.tblInvoicess_QueryRow).Encoder,
            .SetText = Sub(r, v) CType(r, qryinv.tblInvoicess_QueryRow).Encoder = v,
            .IsTextNull = Function(r) CType(r, qryinv.tblInvoicess_QueryRow).IsEncoderNull(),
            .SetTextNull = Sub(r) CType(r, qryinv.tblInvoicess_QueryRow).SetEncoderNull(),
            .HookEvents = Sub(t, log)
                              ' The qryinv sample row passes no InvoiceID, which the table assigns
                              ' itself. Encoder is the text column checked here.
                              Dim typed = CType(t, qryinv.tblInvoicess_QueryDataTable)
                              AddHandler typed.tblInvoicess_QueryRowChanging, Sub(s, e) log.Add(Tuple.Create("Changing", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblInvoicess_QueryRowChanged, Sub(s, e) log.Add(Tuple.Create("Changed", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblInvoicess_QueryRowDeleting, Sub(s, e) log.Add(Tuple.Create("Deleting", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblInvoicess_QueryRowDeleted, Sub(s, e) log.Add(Tuple.Create("Deleted", CType(e.Row, DataRow), e.Action))
                          End Sub,
            .DataSetSchema = Function(xs) qryinv.GetTypedDataSetSchema(xs),
            .TableSchema = Function(xs) qryinv.tblInvoicess_QueryDataTable.GetTypedTableSchema(xs)}},
        {"add", New DataSetCase With {
            .TableName = "tblAddOrder Query", .TextColumn = "ItemName",
            .Create = Function() New add(),
            .Table = Function(ds) CType(ds, add).tblAddOrder_Query,
            .AddSample = Function(ds) CType(ds, add).tblAddOrder_Query.AddtblAddOrder_QueryRow("maria", "OR-1", "2026-12-01", "Drinks", "Cola", "2", "25.50", 51D, "51.00", "100.00", "49.00"),
            .GetText = Function(r) CType(r, add.tblAddOrder_QueryRow).ItemName,
            .SetText = Sub(r, v) CType(r, add.tblAddOrder_QueryRow).ItemName = v,
            .IsTextNull = Function(r) CType(r, add.tblAddOrder_QueryRow).IsItemNameNull(),
            .SetTextNull = Sub(r) CType(r, add.tblAddOrder_QueryRow).SetItemNameNull(),
            .HookEvents = Sub(t, log)
                              ' In the add table only Amount is Decimal, while Price, Qty and the
                              ' invoice totals are strings. The sample therefore passes 51D for
                              ' Amount alone.
                              Dim typed = CType(t, add.tblAddOrder_QueryDataTable)
                              AddHandler typed.tblAddOrder_QueryRowChanging, Sub(s, e) log.Add(Tuple.Create("Changing", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblAddOrder_QueryRowChanged, Sub(s, e) log.Add(Tuple.Create("Changed", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblAddOrder_QueryRowDeleting, Sub(s, e) log.Add(Tuple.Create("Deleting", CType(e.Row, DataRow), e.Action))
                              AddHandler typed.tblAddOrder_QueryRowDeleted, Sub(s, e) log.Add(Tuple.Create("Deleted", CType(e.Row, DataRow), e.Action))
                          End Sub,
            .DataSetSchema = Function(xs) add.GetTypedDataSetSchema(xs),
            .TableSchema = Function(xs) add.tblAddOrder_QueryDataTable.GetTypedTableSchema(xs)}}
    }

    ''' <summary>
    ''' xUnit's MemberData needs one Object array per test case. Wrapping each key gives one run of
    ''' every theory per dataset, and each run looks its case up again in All by that key.
    ''' </summary>
    Public Shared ReadOnly Property Names As IEnumerable(Of Object())
        Get
            Return All.Keys.Select(Function(n) New Object() {n})
        End Get
    End Property
End Class
