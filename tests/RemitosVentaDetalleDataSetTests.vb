''' <summary>
''' Exercises the typed detail dataset with xUnit: its schema and column rules, both ways of adding
''' lines, typed field access and nulls, key lookup, removal, typed row events, cloning and copying,
''' and round trips through WriteXml/ReadXml, XmlSerializer and BinaryFormatter. Three shared
''' helpers feed the tests. AddLine inserts a fully populated line with fresh Guids for every key
''' but the Id. Filled builds a dataset holding one such line per given Id, in order.
''' AssertSameLines compares two datasets line by line through the key and checks that the typed
''' accessors are wired to the real collections.
''' </summary>
Public Class RemitosVentaDetalleDataSetTests

    ''' <summary>
    ''' Only the Id comes from the caller; the other three Guid arguments are new on each call.
    ''' Later asserts rely on 15.25 reaching PrecioVenta and 14 reaching PrecioBase.
    ''' </summary>
    Private Shared Function AddLine(table As RemitosVentaDetalleDataSet.RemitosVentaDetalleDataTable, id As Guid) As RemitosVentaDetalleDataSet.RemitosVentaDetalleRow
        Return table.AddRemitosVentaDetalleRow(id, Guid.NewGuid(), Guid.NewGuid(), 3, 1, 10.5D, 15.25D, New Date(2026, 1, 2), 4, Guid.NewGuid(), New Date(2026, 1, 3), 5, Guid.NewGuid(), 10, 14D)
    End Function

    ''' <summary>
    ''' Lines are added in argument order, so table(0) holds ids(0); a repeated Id would throw from
    ''' the key constraint.
    ''' </summary>
    Private Shared Function Filled(ParamArray ids() As Guid) As RemitosVentaDetalleDataSet
        Dim ds As New RemitosVentaDetalleDataSet()
        For Each id In ids
            AddLine(ds.RemitosVentaDetalle, id)
        Next
        Return ds
    End Function

    ''' <summary>
    ''' The Assert.Same checks fail if a copied or deserialized set rebuilt its tables without
    ''' rewiring the typed table and column fields. Matching through FindById makes the comparison
    ''' independent of row order. ItemArray equality covers every column, including nulls held as
    ''' DBNull.
    ''' </summary>
    Private Shared Sub AssertSameLines(expected As RemitosVentaDetalleDataSet, actual As RemitosVentaDetalleDataSet)
        Assert.Same(actual.Tables(0), actual.RemitosVentaDetalle)
        Assert.Same(actual.RemitosVentaDetalle.Columns("Id"), actual.RemitosVentaDetalle.IdColumn)
        Assert.Equal(expected.RemitosVentaDetalle.Count, actual.RemitosVentaDetalle.Count)
        For Each row As RemitosVentaDetalleDataSet.RemitosVentaDetalleRow In expected.RemitosVentaDetalle
            Dim other = actual.RemitosVentaDetalle.FindById(row.Id)
            Assert.NotNull(other)
            Assert.Equal(row.ItemArray, other.ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub CreateHoldsTheTypedTableAndItsRules()
        Dim ds As New RemitosVentaDetalleDataSet()
        Dim table = ds.RemitosVentaDetalle
        Assert.Same(table, ds.Tables("RemitosVentaDetalle"))
        Assert.Equal(15, table.Columns.Count)
        ' The single-column key on Id is what FindById searches and what refuses duplicate lines.
        Assert.Equal(New DataColumn() {table.IdColumn}, table.PrimaryKey)
        Assert.False(table.RemitoVentaIdColumn.AllowDBNull)
        Assert.False(table.TituloIdColumn.AllowDBNull)
        Assert.True(table.PrecioBaseColumn.AllowDBNull)
        Assert.Equal("Remito Venta Id", table.RemitoVentaIdColumn.Caption)
        Assert.Equal("http://tempuri.org/RemitosVentaDetalleDataSet.xsd", ds.Namespace)
    End Sub

    <Fact>
    Public Sub AddLinesByValuesAndByRow()
        Dim table = New RemitosVentaDetalleDataSet().RemitosVentaDetalle
        Dim first = AddLine(table, Guid.NewGuid())
        Assert.Equal(15.25D, first.PrecioVenta)
        ' A row from NewRemitosVentaDetalleRow stays detached until added; Id and the two non-null
        ' Guid columns are filled so that the add passes.
        Dim row = table.NewRemitosVentaDetalleRow()
        row.Id = Guid.NewGuid()
        row.RemitoVentaId = first.RemitoVentaId
        row.TituloId = Guid.NewGuid()
        table.AddRemitosVentaDetalleRow(row)
        Assert.Equal(2, table.Count)
        Assert.Same(row, table(1))
    End Sub

    <Fact>
    Public Sub AddRefusesRepeatedIdAndMissingRemitoVentaId()
        Dim table = New RemitosVentaDetalleDataSet().RemitosVentaDetalle
        Dim first = AddLine(table, Guid.NewGuid())
        ' A duplicate key throws ConstraintException, and a missing RemitoVentaId throws
        ' NoNullAllowedException; neither failed add leaves a row behind, so the count stays 1.
        Assert.Throws(Of ConstraintException)(Sub() AddLine(table, first.Id))
        Dim row = table.NewRemitosVentaDetalleRow()
        row.Id = Guid.NewGuid()
        row.TituloId = Guid.NewGuid()
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddRemitosVentaDetalleRow(row))
        Assert.Equal(1, table.Count)
    End Sub

    <Fact>
    Public Sub TypedFieldsReadWriteAndNull()
        Dim row = AddLine(New RemitosVentaDetalleDataSet().RemitosVentaDetalle, Guid.NewGuid())
        row.Descuento = 25
        Assert.Equal(25, row.Descuento)
        ' The typed property and the string indexer read the same stored value.
        Assert.Equal(25, row("Descuento"))
        Assert.False(row.IsFechaModificacionNull())
        row.SetFechaModificacionNull()
        Assert.True(row.IsFechaModificacionNull())
        ' Reading a null typed field throws StrongTypingException naming the column, so callers
        ' must check IsXxxNull first.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() row.FechaModificacion)
        Assert.Contains("'FechaModificacion'", e.Message)
    End Sub

    <Fact>
    Public Sub LookUpByIdIndexAndEnumeration()
        Dim ids = {Guid.NewGuid(), Guid.NewGuid()}
        Dim table = Filled(ids).RemitosVentaDetalle
        Assert.Equal(ids(1), table.FindById(ids(1)).Id)
        ' An unknown key makes FindById return Nothing rather than throw.
        Assert.Null(table.FindById(Guid.NewGuid()))
        Assert.Equal(ids(0), table(0).Id)
        Dim seen As New List(Of Guid)
        For Each row As RemitosVentaDetalleDataSet.RemitosVentaDetalleRow In table
            seen.Add(row.Id)
        Next
        Assert.Equal(ids, seen.ToArray())
    End Sub

    <Fact>
    Public Sub RemoveLine()
        Dim id = Guid.NewGuid()
        Dim table = Filled(id, Guid.NewGuid()).RemitosVentaDetalle
        ' Removal takes the row out of the collection at once, so both Count and the key lookup
        ' reflect it.
        table.RemoveRemitosVentaDetalleRow(table.FindById(id))
        Assert.Equal(1, table.Count)
        Assert.Null(table.FindById(id))
    End Sub

    <Fact>
    Public Sub TypedEventsCarryRowAndAction()
        Dim table = New RemitosVentaDetalleDataSet().RemitosVentaDetalle
        Dim seen As New List(Of String)
        Dim rows As New List(Of RemitosVentaDetalleDataSet.RemitosVentaDetalleRow)
        Dim record = Sub(name As String, e As RemitosVentaDetalleDataSet.RemitosVentaDetalleRowChangeEvent)
                         seen.Add(name & " " & e.Action.ToString())
                         rows.Add(e.Row)
                     End Sub
        ' Each typed event wraps the table's row change; the expected order is Changing before
        ' Changed and Deleting before Deleted, and every event carries the same typed row.
        AddHandler table.RemitosVentaDetalleRowChanging, Sub(s, e) record("Changing", e)
        AddHandler table.RemitosVentaDetalleRowChanged, Sub(s, e) record("Changed", e)
        AddHandler table.RemitosVentaDetalleRowDeleting, Sub(s, e) record("Deleting", e)
        AddHandler table.RemitosVentaDetalleRowDeleted, Sub(s, e) record("Deleted", e)
        Dim row = AddLine(table, Guid.NewGuid())
        row.Delete()
        Assert.Equal({"Changing Add", "Changed Add", "Deleting Delete", "Deleted Delete"}, seen.ToArray())
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub CloneAndCopyStayTyped()
        Dim ds = Filled(Guid.NewGuid())
        ' Clone copies structure only, so the result is empty, yet it must still be the typed
        ' class with its column fields wired.
        Dim clone = Assert.IsType(Of RemitosVentaDetalleDataSet)(ds.Clone())
        Assert.Equal(0, clone.RemitosVentaDetalle.Count)
        Assert.Same(clone.RemitosVentaDetalle.Columns("Id"), clone.RemitosVentaDetalle.IdColumn)
        AssertSameLines(ds, Assert.IsType(Of RemitosVentaDetalleDataSet)(ds.Copy()))
        ' A single table's Copy also stays typed and keeps the data, so PrecioBase still reads 14
        ' as set by AddLine.
        Dim tableCopy = Assert.IsType(Of RemitosVentaDetalleDataSet.RemitosVentaDetalleDataTable)(ds.RemitosVentaDetalle.Copy())
        Assert.Same(tableCopy.Columns("PrecioBase"), tableCopy.PrecioBaseColumn)
        Assert.Equal(14D, tableCopy(0).PrecioBase)
    End Sub

    <Fact>
    Public Sub WriteXmlWithSchemaAndReadItBack()
        Dim ds = Filled(Guid.NewGuid(), Guid.NewGuid())
        ' Nulling the second line's Descuento checks that an absent value comes back as null, not
        ' as a default, after the XML round trip.
        ds.RemitosVentaDetalle(1).SetDescuentoNull()
        Dim text As New StringWriter()
        ds.WriteXml(text, XmlWriteMode.WriteSchema)
        Dim back As New RemitosVentaDetalleDataSet()
        back.ReadXml(New StringReader(text.ToString()))
        AssertSameLines(ds, back)
        Assert.True(back.RemitosVentaDetalle(1).IsDescuentoNull())
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripsTheDataSet(mode As SchemaSerializationMode)
        Dim ds = Filled(Guid.NewGuid(), Guid.NewGuid())
        ' Both modes must restore identical lines; with ExcludeSchema the output holds no inline
        ' schema, so the typed class's own table definition has to receive the data.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(RemitosVentaDetalleDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), RemitosVentaDetalleDataSet)
        AssertSameLines(ds, back)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripsATableOnItsOwn()
        Dim table As New RemitosVentaDetalleDataSet.RemitosVentaDetalleDataTable()
        AddLine(table, Guid.NewGuid())
        ' The table is serialized on its own, outside any dataset, and must come back typed with
        ' its column fields wired.
        Dim serializer As New XmlSerializer(GetType(RemitosVentaDetalleDataSet.RemitosVentaDetalleDataTable))
        Dim text As New StringWriter()
        serializer.Serialize(text, table)
        Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), RemitosVentaDetalleDataSet.RemitosVentaDetalleDataTable)
        Assert.Equal(table(0).ItemArray, back(0).ItemArray)
        Assert.Same(back.Columns("Id"), back.IdColumn)
    End Sub

    <Fact>
    Public Sub TypedSchemasAreAddedToTheSetOnce()
        Dim xs As New XmlSchemaSet()
        Assert.NotNull(RemitosVentaDetalleDataSet.GetTypedDataSetSchema(xs))
        Assert.NotNull(RemitosVentaDetalleDataSet.RemitosVentaDetalleDataTable.GetTypedTableSchema(xs))
        ' Neither the table's schema call nor the repeated dataset call adds a second schema, so
        ' the set ends with one entry.
        RemitosVentaDetalleDataSet.GetTypedDataSetSchema(xs)
        Assert.Equal(1, xs.Count)
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTripsTheDataSet(format As SerializationFormat, mode As SchemaSerializationMode)
        Dim ds = Filled(Guid.NewGuid(), Guid.NewGuid())
        ' RemotingFormat chooses whether the dataset writes its content as XML or in binary form
        ' inside the formatter's stream.
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' The stream is rewound because Serialize leaves its position at the end.
        stream.Position = 0
        Dim back = Assert.IsType(Of RemitosVentaDetalleDataSet)(formatter.Deserialize(stream))
        AssertSameLines(ds, back)
    End Sub

End Class
