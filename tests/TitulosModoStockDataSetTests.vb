''' <summary>
''' Tests the typed dataset and its single typed table. They cover column names, types, the primary
''' key and both ways of adding rows. They also cover lookup and removal by Id, typed null handling,
''' constraints and typed row events. Most tests start from a fresh TwoRows dataset. The round-trip
''' tests compare every field through AssertSameRows after a file, XmlSerializer or BinaryFormatter
''' pass. Further tests check Copy, Clone and schema export into an XmlSchemaSet.
''' </summary>
Public Class TitulosModoStockDataSetTests

    ''' <summary>
    ''' Fixed operator and timestamp values, so every row built from them compares equal across
    ''' round trips.
    ''' </summary>
    Private Shared ReadOnly Operador As Guid = New Guid("0f1e2d3c-4b5a-6978-8796-a5b4c3d2e1f0")
    Private Shared ReadOnly Alta As New Date(2024, 3, 1, 9, 30, 0)

    ''' <summary>
    ''' Each call returns a new dataset with Ids 1 and 2, so tests that edit or remove rows cannot
    ''' affect one another.
    ''' </summary>
    Private Shared Function TwoRows() As TitulosModoStockDataSet
        Dim ds As New TitulosModoStockDataSet()
        ds.TitulosModoStock.AddTitulosModoStockRow(1, "Unidades", "UN", "Por unidad", 10, Alta, 3, Operador, Alta.AddDays(1), 4, Guid.Empty)
        ds.TitulosModoStock.AddTitulosModoStockRow(2, "Kilos", "KG", "Por peso", 20, Alta, 3, Operador, Alta.AddDays(2), 5, Operador)
        Return ds
    End Function

    ''' <summary>
    ''' Matches rows by primary key rather than position. Comparing ItemArray checks all eleven
    ''' columns, DBNull included.
    ''' </summary>
    Private Shared Sub AssertSameRows(expected As TitulosModoStockDataSet, actual As TitulosModoStockDataSet)
        Assert.Equal(expected.TitulosModoStock.Count, actual.TitulosModoStock.Count)
        For Each row As TitulosModoStockDataSet.TitulosModoStockRow In expected.TitulosModoStock
            Assert.Equal(row.ItemArray, actual.TitulosModoStock.FindById(row.Id).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub NewDataSetHoldsTypedTable()
        Dim table = New TitulosModoStockDataSet().TitulosModoStock
        Dim expected As New Dictionary(Of String, Type) From {
            {"Id", GetType(Integer)}, {"Nombre", GetType(String)}, {"Abreviatura", GetType(String)},
            {"Descripcion", GetType(String)}, {"Prioridad", GetType(Integer)}, {"FechaAlta", GetType(Date)},
            {"SucursalAltaId", GetType(Integer)}, {"OperadorAltaId", GetType(Guid)},
            {"FechaModificacion", GetType(Date)}, {"SucursalModificacionId", GetType(Integer)},
            {"OperadorModificacionId", GetType(Guid)}}
        ' Names are compared in sequence, so this also fixes the column order that the positional
        ' AddTitulosModoStockRow arguments rely on.
        Assert.Equal(expected.Keys, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        For Each column As DataColumn In table.Columns
            Assert.Equal(expected(column.ColumnName), column.DataType)
        Next
        ' Assert.Single both requires a one-column key and returns it, and Same checks it is the
        ' IdColumn instance.
        Assert.Same(table.IdColumn, Assert.Single(table.PrimaryKey))
        Assert.False(table.NombreColumn.AllowDBNull)
    End Sub

    <Fact>
    Public Sub AddsRowsBothWays()
        Dim table = New TitulosModoStockDataSet().TitulosModoStock
        ' The positional overload creates, attaches and returns the row in one call.
        Dim first = table.AddTitulosModoStockRow(1, "Unidades", "UN", "Por unidad", 10, Alta, 3, Operador, Alta, 3, Operador)
        Dim second = table.NewTitulosModoStockRow()
        second.Id = 2
        second.Nombre = "Kilos"
        table.AddTitulosModoStockRow(second)
        Assert.Equal(2, table.Count)
        ' Rows keep insertion order, and the typed indexer returns the same instances that were
        ' added.
        Assert.Same(first, table(0))
        Assert.Same(second, table(1))
        Assert.Equal({"Unidades", "Kilos"}, table.Cast(Of TitulosModoStockDataSet.TitulosModoStockRow).Select(Function(r) r.Nombre))
    End Sub

    <Fact>
    Public Sub FindsAndRemovesById()
        Dim table = TwoRows().TitulosModoStock
        Dim row = table.FindById(2)
        Assert.Equal("Kilos", row.Nombre)
        ' A missing key yields Nothing rather than an exception.
        Assert.Null(table.FindById(99))
        ' Removal takes the row out of the table entirely, so both the lookup and Count drop.
        table.RemoveTitulosModoStockRow(row)
        Assert.Null(table.FindById(2))
        Assert.Equal(1, table.Count)
    End Sub

    <Fact>
    Public Sub TypedFieldsAndTheirNulls()
        Dim table = TwoRows().TitulosModoStock
        Dim row = table.FindById(1)
        row.Abreviatura = "U"
        row.OperadorModificacionId = Operador
        row.FechaModificacion = Alta.AddDays(5)
        ' Prioridad was not touched and still holds the 10 set by TwoRows.
        Assert.Equal(("U", Operador, Alta.AddDays(5), 10), (row.Abreviatura, row.OperadorModificacionId, row.FechaModificacion, row.Prioridad))
        Assert.False(row.IsPrioridadNull())
        row.SetPrioridadNull()
        row.SetOperadorAltaIdNull()
        Assert.True(row.IsPrioridadNull())
        Assert.True(row.IsOperadorAltaIdNull())
        ' Once a column holds DBNull, its typed getter throws, and the message names the column in
        ' quotes.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() row.Prioridad)
        Assert.Contains("'Prioridad'", ex.Message)
        Assert.Throws(Of StrongTypingException)(Function() row.OperadorAltaId)
    End Sub

    <Fact>
    Public Sub ConstraintsRejectDuplicateIdAndMissingNombre()
        Dim table = TwoRows().TitulosModoStock
        ' Id 1 already exists, so the primary key rejects the row.
        Assert.Throws(Of ConstraintException)(Function() table.AddTitulosModoStockRow(1, "Otro", "OT", "", 1, Alta, 1, Operador, Alta, 1, Operador))
        Dim nameless = table.NewTitulosModoStockRow()
        nameless.Id = 3
        ' Nombre was never set and disallows DBNull, so the add fails. Count staying at 2 shows
        ' neither rejected row was kept.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddTitulosModoStockRow(nameless))
        Assert.Equal(2, table.Count)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim table = TwoRows().TitulosModoStock
        Dim edited = table.FindById(1), deleted = table.FindById(2)
        Dim seen As New List(Of (String, TitulosModoStockDataSet.TitulosModoStockRow, DataRowAction))
        ' Records the event name, row and action in the order they are raised.
        Dim log = Sub(name As String, e As TitulosModoStockDataSet.TitulosModoStockRowChangeEvent) seen.Add((name, e.Row, e.Action))
        AddHandler table.TitulosModoStockRowChanging, Sub(s, e) log("Changing", e)
        AddHandler table.TitulosModoStockRowChanged, Sub(s, e) log("Changed", e)
        AddHandler table.TitulosModoStockRowDeleting, Sub(s, e) log("Deleting", e)
        AddHandler table.TitulosModoStockRowDeleted, Sub(s, e) log("Deleted", e)
        edited.Nombre = "Piezas"
        deleted.Delete()
        ' A plain field assignment raises Changing then Changed with Change. Delete raises
        ' Deleting then Deleted with Delete.
        Assert.Equal({("Changing", edited, DataRowAction.Change), ("Changed", edited, DataRowAction.Change),
                      ("Deleting", deleted, DataRowAction.Delete), ("Deleted", deleted, DataRowAction.Delete)}, seen)
    End Sub

    <Fact>
    Public Sub CopiesComeBackTyped()
        Dim ds = TwoRows()
        ' Copy returns the typed class with rows. Clone returns it with schema only, yet the
        ' primary key survives, so FindById works on rows added later.
        Dim copy = Assert.IsType(Of TitulosModoStockDataSet)(ds.Copy())
        Assert.Equal("Kilos", copy.TitulosModoStock.FindById(2).Nombre)
        Dim clone = Assert.IsType(Of TitulosModoStockDataSet)(ds.Clone())
        Assert.Equal(0, clone.TitulosModoStock.Count)
        clone.TitulosModoStock.AddTitulosModoStockRow(7, "Cajas", "CJ", "", 1, Alta, 1, Operador, Alta, 1, Operador)
        Assert.Equal("Cajas", clone.TitulosModoStock.FindById(7).Nombre)
        Dim tableCopy = Assert.IsType(Of TitulosModoStockDataSet.TitulosModoStockDataTable)(ds.TitulosModoStock.Copy())
        Assert.Equal("UN", tableCopy.FindById(1).Abreviatura)
    End Sub

    <Fact>
    Public Sub RemovingTheTableClearsTheTypedProperty()
        Dim ds = TwoRows()
        ds.Tables.Remove("TitulosModoStock")
        ' Removing the table by name also clears the typed property instead of leaving a stale
        ' reference.
        Assert.Null(ds.TitulosModoStock)
    End Sub

    <Fact>
    Public Sub XmlFileWithSchemaKeepsEveryField()
        Dim ds = TwoRows()
        ' Row 1 gets a null Descripcion so the file round trip is shown to preserve DBNull.
        ds.TitulosModoStock.FindById(1).SetDescripcionNull()
        ' GetTempFileName creates the file, and Finally deletes it even when an assertion fails.
        Dim path = IO.Path.GetTempFileName()
        Try
            ds.WriteXml(path, XmlWriteMode.WriteSchema)
            Dim read As New TitulosModoStockDataSet()
            read.ReadXml(path)
            AssertSameRows(ds, read)
            Assert.True(read.TitulosModoStock.FindById(1).IsDescripcionNull())
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripsDataSet(mode As SchemaSerializationMode)
        Dim ds = TwoRows()
        ' Runs once with the schema embedded in the output and once without, where the typed class
        ' must supply the schema on read.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(TitulosModoStockDataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Dim read = CType(serializer.Deserialize(New StringReader(writer.ToString())), TitulosModoStockDataSet)
        AssertSameRows(ds, read)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripsStandaloneTable()
        ' A table with no parent dataset must serialize and deserialize on its own.
        Dim table As New TitulosModoStockDataSet.TitulosModoStockDataTable()
        table.AddTitulosModoStockRow(5, "Litros", "LT", "Por volumen", 2, Alta, 8, Operador, Alta, 9, Operador)
        Dim serializer As New XmlSerializer(GetType(TitulosModoStockDataSet.TitulosModoStockDataTable))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, table)
        Dim read = CType(serializer.Deserialize(New StringReader(writer.ToString())), TitulosModoStockDataSet.TitulosModoStockDataTable)
        Assert.Equal(table(0).ItemArray, read.FindById(5).ItemArray)
    End Sub

    <Fact>
    Public Sub SchemaExportAddsTheSchemaOnce()
        Dim xs As New XmlSchemaSet()
        TitulosModoStockDataSet.GetTypedDataSetSchema(xs)
        ' The first export adds exactly one schema to the set.
        Assert.Equal(1, xs.Count)
        Dim type = TitulosModoStockDataSet.TitulosModoStockDataTable.GetTypedTableSchema(xs)
        ' The table export and a repeated dataset export find the matching schema already present,
        ' so the count stays at 1.
        TitulosModoStockDataSet.GetTypedDataSetSchema(xs)
        Assert.Equal(1, xs.Count)
        ' The last attribute of the returned complex type has a fixed value naming the table type.
        Assert.Equal("TitulosModoStockDataTable", type.Attributes.Cast(Of XmlSchemaAttribute).Last().FixedValue)
    End Sub

    <Fact>
    Public Sub SchemaExportAddsADifferingSchemaOfTheSameNamespace()
        Dim xs As New XmlSchemaSet()
        ' A different schema with the same target namespace is added first. The table export must
        ' still add its own, giving two.
        xs.Add(XmlSchema.Read(New StringReader(
            "<xs:schema xmlns:xs='http://www.w3.org/2001/XMLSchema' targetNamespace='http://tempuri.org/TitulosModoStockDataSet.xsd'/>"), Nothing))
        TitulosModoStockDataSet.TitulosModoStockDataTable.GetTypedTableSchema(xs)
        Assert.Equal(2, xs.Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTripsDataSet(mode As SchemaSerializationMode)
        Dim ds = TwoRows()
        ds.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' The stream is rewound because Serialize leaves it positioned at the end.
        stream.Position = 0
        Dim read = Assert.IsType(Of TitulosModoStockDataSet)(formatter.Deserialize(stream))
        AssertSameRows(ds, read)
        ' After deserialization, the typed property must point at the table in the Tables
        ' collection, not at a separate instance.
        Assert.Same(read.Tables("TitulosModoStock"), read.TitulosModoStock)
    End Sub
End Class
