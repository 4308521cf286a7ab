' The checks that concern all five datasets, each run over all five (each is its own code).
Public Class DataSetTests
    ''' <summary>
    ''' Fill writes this text into the first row. It differs from every AddSample value, so finding
    ''' it after a copy shows the value came through.
    ''' </summary>
    Private Const Sample As String = "Sample"

    ' Adds a full row, with the case's text column set to Sample, and a second row whose text column is empty.
    Private Shared Function Fill(c As DataSetCase) As DataSet
        Dim ds = c.Create()
        c.SetText(c.AddSample(ds), Sample)
        ' Row 1 holds DBNull in the text column, so each round trip must also carry a null across.
        c.SetTextNull(c.AddSample(ds))
        Return ds
    End Function

    ''' <summary>
    ''' Checks what every copy or round trip must keep: the same dataset class, the typed property
    ''' pointing at the table found by name, both rows, every value of row 0, and the null in row 1.
    ''' </summary>
    Private Shared Sub AssertHoldsFill(c As DataSetCase, original As DataSet, loaded As DataSet)
        Assert.IsType(original.GetType(), loaded)
        Dim table = c.Table(loaded)
        ' Fails if the typed property still points at some table other than the one now in Tables.
        Assert.Same(loaded.Tables(c.TableName), table)
        Assert.Equal(2, table.Rows.Count)
        Assert.Equal(c.Table(original).Rows(0).ItemArray, table.Rows(0).ItemArray)
        Assert.Equal(Sample, c.GetText(table.Rows(0)))
        Assert.True(c.IsTextNull(table.Rows(1)))
    End Sub

    <Theory, MemberData(NameOf(DataSetCase.Names), MemberType:=GetType(DataSetCase))>
    Public Sub EmptyFieldIsNullAndItsPropertyThrowsNamingColumnAndTable(name As String)
        Dim c = DataSetCase.All(name)
        Dim row = c.AddSample(c.Create())
        Assert.False(c.IsTextNull(row))

        c.SetTextNull(row)

        Assert.True(c.IsTextNull(row))
        ' The message must quote both names, for example 'ItemName' and 'tblStock Query' for the
        ' qrysto case.
        Dim ex = Assert.Throws(Of StrongTypingException)(Sub() c.GetText(row))
        Assert.Contains("'" & c.TextColumn & "'", ex.Message)
        Assert.Contains("'" & c.TableName & "'", ex.Message)
    End Sub

    <Theory, MemberData(NameOf(DataSetCase.Names), MemberType:=GetType(DataSetCase))>
    Public Sub TextLongerThan255IsRefused(name As String)
        Dim c = DataSetCase.All(name)
        Dim row = c.AddSample(c.Create())
        ' Exactly 255 characters is accepted. At 256 the setter throws ArgumentException and the
        ' field keeps its 255-character value.
        c.SetText(row, New String("x"c, 255))

        Assert.Throws(Of ArgumentException)(Sub() c.SetText(row, New String("x"c, 256)))
        Assert.Equal(255, c.GetText(row).Length)
    End Sub

    <Theory, MemberData(NameOf(DataSetCase.Names), MemberType:=GetType(DataSetCase))>
    Public Sub XmlWithSchemaReadsBackIntoANewInstance(name As String)
        Dim c = DataSetCase.All(name)
        Dim ds = Fill(c)
        Dim buffer As New MemoryStream()
        ds.WriteXml(buffer, XmlWriteMode.WriteSchema)
        ' Rewinds the stream; without this, ReadXml would start reading at its end.
        buffer.Position = 0

        Dim loaded = c.Create()
        loaded.ReadXml(buffer)

        AssertHoldsFill(c, ds, loaded)
    End Sub

    <Theory, MemberData(NameOf(DataSetCase.Names), MemberType:=GetType(DataSetCase))>
    Public Sub XmlSerializerRoundTripSetsTheTypedTable(name As String)
        Dim c = DataSetCase.All(name)
        Dim ds = Fill(c)
        Dim serializer As New XmlSerializer(ds.GetType())
        Dim text As New StringWriter()
        ' The serializer is built for the concrete class, so Deserialize returns that class.
        ' AssertHoldsFill then checks it through the DataSet cast.
        serializer.Serialize(text, ds)

        Dim loaded = CType(serializer.Deserialize(New StringReader(text.ToString())), DataSet)

        AssertHoldsFill(c, ds, loaded)
    End Sub

    <Theory, MemberData(NameOf(DataSetCase.Names), MemberType:=GetType(DataSetCase))>
    Public Sub BinaryFormatterCopyIsTheSameTypedDataSet(name As String)
        Dim c = DataSetCase.All(name)
        Dim ds = Fill(c)
        Dim formatter As New BinaryFormatter()
        Dim buffer As New MemoryStream()
        formatter.Serialize(buffer, ds)
        ' Rewinds so Deserialize reads from the start of what Serialize wrote.
        buffer.Position = 0

        AssertHoldsFill(c, ds, CType(formatter.Deserialize(buffer), DataSet))
    End Sub

    <Theory, MemberData(NameOf(DataSetCase.Names), MemberType:=GetType(DataSetCase))>
    Public Sub CloneKeepsTheTypedTableAndCopyKeepsTheRows(name As String)
        Dim c = DataSetCase.All(name)
        Dim ds = Fill(c)

        ' Clone copies structure only, so the clone's typed table exists but is empty. Copy,
        ' below, also keeps the rows.
        Dim clone = ds.Clone()
        Assert.IsType(ds.GetType(), clone)
        Assert.Same(clone.Tables(c.TableName), c.Table(clone))
        Assert.Equal(0, c.Table(clone).Rows.Count)

        AssertHoldsFill(c, ds, ds.Copy())

        ' Cloning the typed table must give the same typed class, whose NewRow returns the typed
        ' row that the SetText cast needs.
        Dim tableClone = c.Table(ds).Clone()
        Assert.IsType(c.Table(ds).GetType(), tableClone)
        Dim row = tableClone.NewRow()
        c.SetText(row, Sample)
        Assert.Equal(Sample, c.GetText(row))
    End Sub

    <Theory, MemberData(NameOf(DataSetCase.Names), MemberType:=GetType(DataSetCase))>
    Public Sub ChangingAndDeletingRaiseTheTypedEvents(name As String)
        Dim c = DataSetCase.All(name)
        Dim ds = c.Create()
        ' The row is added before the handlers are hooked, so adding it puts nothing in the log.
        Dim row = c.AddSample(ds)
        Dim log As New List(Of Tuple(Of String, DataRow, DataRowAction))
        c.HookEvents(c.Table(ds), log)

        c.SetText(row, "changed")
        row.Delete()

        ' SetText on an attached row logs Changing then Changed with action Change. Delete logs
        ' Deleting then Deleted with action Delete, and all four entries carry the same row.
        Assert.Equal({"Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"},
                     log.Select(Function(e) e.Item1 & " " & e.Item3.ToString()))
        Assert.All(log, Sub(e) Assert.Same(row, e.Item2))
    End Sub

    <Theory, MemberData(NameOf(DataSetCase.Names), MemberType:=GetType(DataSetCase))>
    Public Sub TypedSchemasAddTheDataSetSchemaOnce(name As String)
        Dim c = DataSetCase.All(name)
        ' The expected namespace is built from the dictionary key.
        Dim ns = "http://tempuri.org/" & name & ".xsd"
        Dim xs As New XmlSchemaSet()

        Dim type = c.DataSetSchema(xs)

        Assert.True(xs.Contains(ns))
        Assert.Equal(1, xs.Count)
        Dim any = CType(CType(type.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny)
        Assert.Equal(ns, any.Namespace)

        ' The second call and the table-schema call both find the schema already in the set, so
        ' the count stays at 1.
        c.DataSetSchema(xs)
        Dim tableType = c.TableSchema(xs)
        Assert.Equal(1, xs.Count)
        Dim typeName = tableType.Attributes.Cast(Of XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName")
        ' The table type's fixed tableTypeName must equal the typed table class name.
        Assert.Equal(c.Table(c.Create()).GetType().Name, typeName.FixedValue)
    End Sub

    <Theory, MemberData(NameOf(DataSetCase.Names), MemberType:=GetType(DataSetCase))>
    Public Sub RemovingTheTableClearsTheTypedProperty(name As String)
        Dim c = DataSetCase.All(name)
        Dim ds = c.Create()

        ' After removal through Tables, the typed property must be Nothing rather than still
        ' pointing at the detached table.
        ds.Tables.Remove(c.Table(ds))

        Assert.Null(c.Table(ds))
    End Sub
End Class
