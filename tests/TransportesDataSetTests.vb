''' <summary>
''' xUnit tests for the typed TransportesDataSet. They check its Transportes schema and Id key,
''' adding, finding and removing rows, the per-column properties and null helpers, row events, XML
''' and binary round trips, Clone and Copy, and schema registration. The shared helpers build rows
''' from one positional value array (Valores into AddTransporte), assemble a two-row sample, and
''' compare tables row by row through both ItemArray and the typed properties. Each test builds its
''' own dataset, so the only shared state is the read-only Modes array.
''' </summary>
Public Class TransportesDataSetTests

    ''' <summary>
    ''' Each serialization test runs once per schema mode, so a round trip must keep the rows
    ''' whether or not the schema travels with the data.
    ''' </summary>
    Private Shared ReadOnly Modes As SchemaSerializationMode() = {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}

    ' One value a column, in column order, each distinct from the others of its type.
    Private Shared Function Valores(nombre As String) As Object()
        ' Positions follow the column order asserted in SchemaHoldsTheTypedColumnsAndIdKey. 1D and
        ' 2D are Decimal literals for ProvinciaId and LocalidadId, so this array compares equal to
        ' a row's ItemArray without any conversion.
        Return {Guid.NewGuid(), nombre, "ES", 1D, 2D, "San Martin 100", "4444", "15-5555", "4445", Guid.NewGuid(), 3, Today, Today.AddDays(1), Guid.NewGuid(), 4, 5}
    End Function

    Private Shared Function AddTransporte(table As TransportesDataSet.TransportesDataTable, v As Object()) As TransportesDataSet.TransportesRow
        ' Passes the sixteen values positionally, so a change in column order or count means this
        ' call and Valores must change together.
        Return table.AddTransportesRow(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10), v(11), v(12), v(13), v(14), v(15))
    End Function

    ''' <summary>
    ''' Two rows with different Ids and names, so the tests can tell row order and lookup apart.
    ''' </summary>
    Private Shared Function Sample() As TransportesDataSet
        Dim ds As New TransportesDataSet
        AddTransporte(ds.Transportes, Valores("Expreso Sur"))
        AddTransporte(ds.Transportes, Valores("Transporte Norte"))
        Return ds
    End Function

    ' The same rows in order, found by Id, each typed property reading its own column.
    Private Shared Sub AssertSameRows(expected As TransportesDataSet.TransportesDataTable, actual As TransportesDataSet.TransportesDataTable)
        Assert.Equal(expected.Count, actual.Count)
        For i = 0 To expected.Count - 1
            Dim row = actual(i)
            ' Lookup by key must return the same instance found by position, which shows the Id
            ' key still works on a table rebuilt by deserialization.
            Assert.Same(row, actual.FindById(expected(i).Id))
            Assert.Equal(expected(i).ItemArray, row.ItemArray)
            For Each column As DataColumn In actual.Columns
                ' CallByName reads the typed property named after the column, so a property wired
                ' to the wrong column fails here. Sample rows hold no nulls, so no getter throws.
                Assert.Equal(row(column), CallByName(row, column.ColumnName, CallType.Get))
            Next
        Next
    End Sub

    Private Shared Function XmlRoundTrip(Of T)(value As T) As T
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(T))
        Dim text As New IO.StringWriter
        serializer.Serialize(text, value)
        ' The serialized text is read back through a new reader, so the result is a fresh object
        ' and not the original.
        Return CType(serializer.Deserialize(New IO.StringReader(text.ToString())), T)
    End Function

    <Fact>
    Public Sub SchemaHoldsTheTypedColumnsAndIdKey()
        Dim ds As New TransportesDataSet
        Dim t = ds.Transportes
        Dim names = {"Id", "Nombre", "Abreviatura", "ProvinciaId", "LocalidadId", "Direccion", "TelPart", "TelCel", "Fax", "OperadorAltaId", "SucursalAltaId", "FechaAlta", "FechaModificacion", "OperadorModificacionId", "SucursalModificacionId", "codant"}
        Dim types = {GetType(Guid), GetType(String), GetType(String), GetType(Decimal), GetType(Decimal), GetType(String), GetType(String), GetType(String), GetType(String), GetType(Guid), GetType(Integer), GetType(Date), GetType(Date), GetType(Guid), GetType(Integer), GetType(Integer)}
        Assert.Same(t, ds.Tables("Transportes"))
        Assert.Equal(names, t.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal(types, t.Columns.Cast(Of DataColumn).Select(Function(c) c.DataType))
        For Each name In names
            ' Each column also needs a typed accessor named after it plus "Column" that returns
            ' that same column object.
            Assert.Same(t.Columns(name), CallByName(t, name & "Column", CallType.Get))
        Next
        ' The key is Id alone, which is what FindById and the duplicate check rely on.
        Assert.Equal({t.IdColumn}, t.PrimaryKey)
        ds.Tables.Remove(t)
        ' The typed property follows the Tables collection, so it gives Nothing once the table is
        ' removed.
        Assert.Null(ds.Transportes)
    End Sub

    <Fact>
    Public Sub AddTransportesRowTakesValuesOrRowAndRefusesDuplicateOrMissingId()
        Dim t = New TransportesDataSet().Transportes
        Dim values = Valores("Expreso Sur")
        Dim first = AddTransporte(t, values)
        Assert.Equal(values, first.ItemArray)
        Dim row = t.NewTransportesRow()
        row.Id = Guid.NewGuid()
        row.Nombre = "Transporte Norte"
        t.AddTransportesRow(row)
        Assert.Equal(DataRowState.Added, row.RowState)
        Dim duplicate = t.NewTransportesRow()
        duplicate.Id = first.Id
        ' Reusing an existing Id breaks the primary key.
        Assert.Throws(Of ConstraintException)(Sub() t.AddTransportesRow(duplicate))
        ' A new row has no Id, and a key column refuses null.
        Assert.Throws(Of NoNullAllowedException)(Sub() t.AddTransportesRow(t.NewTransportesRow()))
        ' Neither failed add left a row behind.
        Assert.Equal(2, t.Count)
    End Sub

    <Fact>
    Public Sub FindByIdItemAndForEachGiveTheRows()
        Dim t = Sample().Transportes
        Assert.Same(t(1), t.FindById(t(1).Id))
        ' An unknown Id gives Nothing rather than an exception.
        Assert.Null(t.FindById(Guid.NewGuid()))
        Dim nombres As New List(Of String)
        For Each row As TransportesDataSet.TransportesRow In t
            nombres.Add(row.Nombre)
        Next
        Assert.Equal({"Expreso Sur", "Transporte Norte"}, nombres)
        Assert.Equal(2, t.Count)
    End Sub

    <Fact>
    Public Sub EachPropertyWritesReadsAndNullsItsOwnColumn()
        Dim t = New TransportesDataSet().Transportes
        Dim row = t.NewTransportesRow()
        Dim values = Valores("Expreso Sur")
        For i = 0 To values.Length - 1
            ' Sets each property through its name in column order, so the ItemArray check below
            ' shows each setter writes its own column.
            CallByName(row, t.Columns(i).ColumnName, CallType.Let, values(i))
        Next
        Assert.Equal(values, row.ItemArray)
        For Each column As DataColumn In t.Columns
            Dim name = column.ColumnName
            Assert.Equal(row(column), CallByName(row, name, CallType.Get))
            ' Id is the key and cannot hold null (see the add test), so it has no null round trip
            ' to check.
            If column Is t.IdColumn Then Continue For
            Assert.False(CBool(CallByName(row, "Is" & name & "Null", CallType.Method)))
            CallByName(row, "Set" & name & "Null", CallType.Method)
            Assert.True(row.IsNull(column))
            Assert.True(CBool(CallByName(row, "Is" & name & "Null", CallType.Method)))
            ' A typed getter on a null column throws, and the message names the column in quotes.
            Dim e = Assert.Throws(Of StrongTypingException)(Function() CallByName(row, name, CallType.Get))
            Assert.Contains("'" & name & "'", e.Message)
        Next
    End Sub

    <Fact>
    Public Sub RemoveTransportesRowTakesTheRowOut()
        Dim t = Sample().Transportes
        Dim id = t(0).Id
        ' Removing row 0 shifts "Transporte Norte" to index 0.
        t.RemoveTransportesRow(t(0))
        Assert.Null(t.FindById(id))
        Assert.Equal("Transporte Norte", t(0).Nombre)
        Assert.Equal(1, t.Count)
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndAction()
        Dim t = New TransportesDataSet().Transportes
        Dim row = t.NewTransportesRow()
        row.Id = Guid.NewGuid()
        Dim seen As New List(Of String)
        AddHandler t.TransportesRowChanging, Sub(s, e) seen.Add($"Changing {e.Action} {e.Row Is row}")
        AddHandler t.TransportesRowChanged, Sub(s, e) seen.Add($"Changed {e.Action} {e.Row Is row}")
        AddHandler t.TransportesRowDeleting, Sub(s, e) seen.Add($"Deleting {e.Action} {e.Row Is row}")
        AddHandler t.TransportesRowDeleted, Sub(s, e) seen.Add($"Deleted {e.Action} {e.Row Is row}")
        t.AddTransportesRow(row)
        row.Delete()
        ' Each pair fires in order, first Changing then Changed, then Deleting and Deleted, and
        ' each handler gets the very row added with the matching action.
        Assert.Equal({"Changing Add True", "Changed Add True", "Deleting Delete True", "Deleted Delete True"}, seen)
    End Sub

    <Fact>
    Public Sub XmlRoundTripsKeepTheRows()
        Dim ds = Sample()
        Dim xml As New IO.StringWriter
        ds.WriteXml(xml)
        Dim read As New TransportesDataSet
        ' The fresh typed dataset already has the schema, so the data-only XML loads into typed
        ' columns.
        read.ReadXml(New IO.StringReader(xml.ToString()))
        AssertSameRows(ds.Transportes, read.Transportes)
        For Each mode In Modes
            ds.SchemaSerializationMode = mode
            AssertSameRows(ds.Transportes, XmlRoundTrip(ds).Transportes)
        Next
        ' A lone typed table must also round-trip through XmlSerializer.
        Dim table As New TransportesDataSet.TransportesDataTable
        AddTransporte(table, Valores("Expreso Sur"))
        AssertSameRows(table, XmlRoundTrip(table))
    End Sub

    <Fact>
    Public Sub BinaryFormatterRoundTripGivesTheTypedDataSet()
        Dim ds = Sample()
        For Each mode In Modes
            ds.SchemaSerializationMode = mode
            Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
            Dim stream As New IO.MemoryStream
            formatter.Serialize(stream, ds)
            ' The stream is rewound, otherwise Deserialize would start reading at the end.
            stream.Position = 0
            AssertSameRows(ds.Transportes, CType(formatter.Deserialize(stream), TransportesDataSet).Transportes)
        Next
    End Sub

    <Fact>
    Public Sub CloneAndCopyStayTyped()
        Dim ds = Sample()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone keeps the schema and serialization mode but no rows, and the cloned table still
        ' accepts rows.
        Dim clone = CType(ds.Clone(), TransportesDataSet)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        Assert.Equal(0, clone.Transportes.Count)
        Assert.Equal("Expreso Sur", AddTransporte(clone.Transportes, Valores("Expreso Sur")).Nombre)
        AssertSameRows(ds.Transportes, CType(ds.Copy(), TransportesDataSet).Transportes)
        ' The CType casts fail unless Copy returns the typed classes, for both the dataset and the
        ' table.
        AssertSameRows(ds.Transportes, CType(ds.Transportes.Copy(), TransportesDataSet.TransportesDataTable))
    End Sub

    <Fact>
    Public Sub TypedSchemasAreAddedToTheSetOnce()
        Dim xs As New Xml.Schema.XmlSchemaSet
        TransportesDataSet.GetTypedDataSetSchema(xs)
        TransportesDataSet.GetTypedDataSetSchema(xs)
        TransportesDataSet.TransportesDataTable.GetTypedTableSchema(xs)
        ' Repeated dataset calls and the table call together leave one schema in the set, keyed by
        ' the dataset namespace.
        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains(New TransportesDataSet().Namespace))
    End Sub
End Class
