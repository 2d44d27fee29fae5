''' <summary>
''' These xUnit tests check a typed DataSet with one price table: adding rows, nullable columns, row
''' events, Clone and Copy, and round trips through XML and BinaryFormatter. Filled builds a fresh
''' two-row dataset for each test, so no test sees another test's changes. AssertSameRows compares
''' tables column by column, and the two generic helpers serialize a value and read it back as the
''' same type.
''' </summary>
Public Class PRECIOSACTDataSetTests

    ''' <summary>
    ''' A fixed date keeps the expected FeGr values identical on every run.
    ''' </summary>
    Private Shared ReadOnly Fecha As New Date(2026, 12, 15)

    ''' <summary>
    ''' The rows are "A1" dated Fecha and "B2" dated one day later, with every column filled.
    ''' </summary>
    Private Shared Function Filled() As PRECIOSACTDataSet
        Dim ds As New PRECIOSACTDataSet()
        ds.PRECIOSACT.AddPRECIOSACTRow(Guid.NewGuid(), 10.5D, 12.25D, 13.5F, 9.75F, Fecha, "A1")
        ds.PRECIOSACT.AddPRECIOSACTRow(Guid.NewGuid(), 20D, 25.5D, 26.5F, 19.5F, Fecha.AddDays(1), "B2")
        Return ds
    End Function

    ''' <summary>
    ''' Rows are matched by index, so this passes only if a round trip keeps row order. Every column
    ''' is read through its typed property, so it suits only rows with no null columns; a null would
    ''' throw instead of comparing.
    ''' </summary>
    Private Shared Sub AssertSameRows(expected As PRECIOSACTDataSet.PRECIOSACTDataTable, actual As PRECIOSACTDataSet.PRECIOSACTDataTable)
        Assert.Equal(expected.Count, actual.Count)
        For i = 0 To expected.Count - 1
            Dim e = expected(i), a = actual(i)
            Assert.Equal(e.Id, a.Id)
            Assert.Equal(e.PrecioCompraTitulo, a.PrecioCompraTitulo)
            Assert.Equal(e.PrecioVentaTitulo, a.PrecioVentaTitulo)
            Assert.Equal(e.PrcVta1, a.PrcVta1)
            Assert.Equal(e.PrcComp, a.PrcComp)
            Assert.Equal(e.FeGr, a.FeGr)
            Assert.Equal(e.Cod, a.Cod)
        Next
    End Sub

    ''' <summary>
    ''' The stream is rewound between the two calls because Deserialize reads from the current
    ''' position, which Serialize leaves at the end.
    ''' </summary>
    Private Shared Function BinaryRoundTrip(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, value)
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), T)
        End Using
    End Function

    ' Job 1: fill and read prices.
    <Fact>
    Public Sub FillAndReadPrices()
        Dim tabla = New PRECIOSACTDataSet().PRECIOSACT
        Dim id = Guid.NewGuid()
        ' The assertions below show the argument order: Id, PrecioCompraTitulo, PrecioVentaTitulo,
        ' PrcVta1, PrcComp, FeGr, Cod.
        Dim added = tabla.AddPRECIOSACTRow(id, 10.5D, 12.25D, 13.5F, 9.75F, Fecha, "A1")
        ' NewPRECIOSACTRow gives a row with the table's schema that is not yet in the table. Only
        ' Id and Cod are set here; the other columns stay null and the add still succeeds.
        Dim row = tabla.NewPRECIOSACTRow()
        row.Id = Guid.NewGuid()
        row.Cod = "B2"
        tabla.AddPRECIOSACTRow(row)

        Assert.Equal(2, tabla.Count)
        Assert.Same(added, tabla(0))
        Assert.Same(row, tabla(1))
        Assert.Equal(id, tabla(0).Id)
        Assert.Equal(10.5D, tabla(0).PrecioCompraTitulo)
        Assert.Equal(12.25D, tabla(0).PrecioVentaTitulo)
        Assert.Equal(13.5F, tabla(0).PrcVta1)
        Assert.Equal(9.75F, tabla(0).PrcComp)
        Assert.Equal(Fecha, tabla(0).FeGr)
        Dim cods As New List(Of String)
        For Each r As PRECIOSACTDataSet.PRECIOSACTRow In tabla
            cods.Add(r.Cod)
        Next
        Assert.Equal({"A1", "B2"}, cods)

        ' A row with no Id is refused, and the count stays at 2. So Id is the column that cannot
        ' be null, and a failed add leaves the table unchanged.
        Dim sinId = tabla.NewPRECIOSACTRow()
        sinId.Cod = "C3"
        Assert.Throws(Of NoNullAllowedException)(Sub() tabla.AddPRECIOSACTRow(sinId))
        Assert.Equal(2, tabla.Count)
    End Sub

    ' Job 2: each optional field can be set null, and refuses a typed read while null.
    <Fact>
    Public Sub OptionalFieldsAreNullable()
        Dim row = Filled().PRECIOSACT(0)
        ' Each optional column becomes a tuple of delegates that close over the same row. One loop
        ' then checks every column in the same way.
        Dim fields = New(Name As String, IsNull As Func(Of Boolean), SetNull As Action, Read As Func(Of Object))() {
            ("PrecioCompraTitulo", AddressOf row.IsPrecioCompraTituloNull, AddressOf row.SetPrecioCompraTituloNull, Function() row.PrecioCompraTitulo),
            ("PrecioVentaTitulo", AddressOf row.IsPrecioVentaTituloNull, AddressOf row.SetPrecioVentaTituloNull, Function() row.PrecioVentaTitulo),
            ("PrcVta1", AddressOf row.IsPrcVta1Null, AddressOf row.SetPrcVta1Null, Function() row.PrcVta1),
            ("PrcComp", AddressOf row.IsPrcCompNull, AddressOf row.SetPrcCompNull, Function() row.PrcComp),
            ("FeGr", AddressOf row.IsFeGrNull, AddressOf row.SetFeGrNull, Function() row.FeGr),
            ("Cod", AddressOf row.IsCodNull, AddressOf row.SetCodNull, Function() row.Cod)}
        For Each field In fields
            Assert.False(field.IsNull())
            ' The value is boxed, so a filled column always reads as non-null before SetNull runs.
            Assert.NotNull(field.Read())
            field.SetNull()
            Assert.True(field.IsNull(), field.Name)
            Dim ex = Assert.Throws(Of StrongTypingException)(Function() field.Read())
            ' The exception message has to quote the column name in single quotes.
            Assert.Contains("'" & field.Name & "'", ex.Message)
        Next
    End Sub

    ' Job 3: typed row events on a change and on removal.
    <Fact>
    Public Sub RowEventsAndRemoval()
        Dim tabla = Filled().PRECIOSACT
        ' AcceptChanges first makes the rows Unchanged, so the edit below is reported as a plain
        ' Change.
        tabla.AcceptChanges()
        Dim row = tabla(0)
        Dim seen As New List(Of String)
        ' The factory builds one handler per event name. Each handler checks that the sender is
        ' the table and the row is the tracked one, then records "name Action".
        Dim handler = Function(name As String) _
            New PRECIOSACTDataSet.PRECIOSACTRowChangeEventHandler(
                Sub(sender, e)
                    Assert.Same(tabla, sender)
                    Assert.Same(row, e.Row)
                    seen.Add(name & " " & e.Action.ToString())
                End Sub)
        AddHandler tabla.PRECIOSACTRowChanging, handler("Changing")
        AddHandler tabla.PRECIOSACTRowChanged, handler("Changed")
        AddHandler tabla.PRECIOSACTRowDeleting, handler("Deleting")
        AddHandler tabla.PRECIOSACTRowDeleted, handler("Deleted")

        row.Cod = "Z9"
        Assert.Equal({"Changing Change", "Changed Change"}, seen)
        seen.Clear()
        tabla.RemovePRECIOSACTRow(row)
        ' Only the first two entries are checked, so any later notifications from the removal do
        ' not affect the test.
        Assert.Equal({"Deleting Delete", "Deleted Delete"}, seen.Take(2))
        Assert.Equal(1, tabla.Count)
        Assert.Equal("B2", tabla(0).Cod)
        ' The row is removed outright rather than marked Deleted. It ends Detached and the table
        ' drops to one row, "B2".
        Assert.Equal(DataRowState.Detached, row.RowState)
    End Sub

    ' Job 4: Clone keeps the typed table, empty; Copy keeps the rows.
    <Fact>
    Public Sub CloneAndCopyStayTyped()
        Dim ds = Filled()
        ' Clone has to return the typed class, with its PRECIOSACT property wired to the same
        ' table found in Tables, and with no rows.
        Dim clon = Assert.IsType(Of PRECIOSACTDataSet)(ds.Clone())
        Assert.NotNull(clon.PRECIOSACT)
        Assert.NotSame(ds.PRECIOSACT, clon.PRECIOSACT)
        Assert.Same(clon.Tables("PRECIOSACT"), clon.PRECIOSACT)
        Assert.Equal(0, clon.PRECIOSACT.Count)
        ' Adding to the clone leaves the original at two rows, which shows the two tables are
        ' independent.
        clon.PRECIOSACT.AddPRECIOSACTRow(Guid.NewGuid(), 1D, 2D, 3.0F, 4.0F, Fecha, "N")
        Assert.Equal("N", clon.PRECIOSACT(0).Cod)
        Assert.Equal(2, ds.PRECIOSACT.Count)

        ' Copy must keep both the type and the rows, at dataset level and at table level.
        AssertSameRows(ds.PRECIOSACT, Assert.IsType(Of PRECIOSACTDataSet)(ds.Copy()).PRECIOSACT)
        AssertSameRows(ds.PRECIOSACT, Assert.IsType(Of PRECIOSACTDataSet.PRECIOSACTDataTable)(ds.PRECIOSACT.Copy()))
    End Sub

    ' Job 5: XML with schema, XmlSerializer and the schema providers.
    <Fact>
    Public Sub XmlRoundTrips()
        Dim ds = Filled()
        Dim xml As New StringWriter()
        ' WriteSchema puts the schema inline, so a plain ReadXml into a new instance rebuilds the
        ' same rows.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim leido As New PRECIOSACTDataSet()
        leido.ReadXml(New StringReader(xml.ToString()))
        AssertSameRows(ds.PRECIOSACT, leido.PRECIOSACT)

        ' XmlSerializer must give back the same rows whether the schema is included or excluded.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            AssertSameRows(ds.PRECIOSACT, XmlRoundTrip(ds).PRECIOSACT)
        Next
        Dim sola As New PRECIOSACTDataSet.PRECIOSACTDataTable()
        sola.AddPRECIOSACTRow(Guid.NewGuid(), 7D, 8D, 9.5F, 6.5F, Fecha, "S1")
        AssertSameRows(sola, XmlRoundTrip(sola))

        Dim xs As New XmlSchemaSet()
        PRECIOSACTDataSet.GetTypedDataSetSchema(xs)
        ' Calling this twice checks that the schema is not added twice; the namespace must end up
        ' holding exactly one schema.
        PRECIOSACTDataSet.GetTypedDataSetSchema(xs)
        Dim tipo = PRECIOSACTDataSet.PRECIOSACTDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Schemas(ds.Namespace).Count)
        ' The typed table's schema type must carry an attribute whose fixed value is the table
        ' class name.
        Assert.Contains(tipo.Attributes.Cast(Of XmlSchemaAttribute)(), Function(a) a.FixedValue = "PRECIOSACTDataTable")
    End Sub

    Private Shared Function XmlRoundTrip(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, value)
        Return CType(serializer.Deserialize(New StringReader(xml.ToString())), T)
    End Function

    ' Job 6: formatter serialization, with and without the schema, and of the table.
    <Fact>
    Public Sub BinaryFormatterRoundTrips()
        Dim ds = Filled()
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            Dim back = BinaryRoundTrip(ds)
            ' In both modes, the typed property of the deserialized dataset must point at the
            ' table held in Tables.
            Assert.Same(back.Tables("PRECIOSACT"), back.PRECIOSACT)
            AssertSameRows(ds.PRECIOSACT, back.PRECIOSACT)
        Next
        AssertSameRows(ds.PRECIOSACT, BinaryRoundTrip(ds.PRECIOSACT))
    End Sub
End Class
