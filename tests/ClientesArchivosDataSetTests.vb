''' <summary>
''' xUnit tests for the typed dataset and its table, covering adding rows, key lookup and removal,
''' required columns, null handling for optional columns, typed change events, cloning and copying,
''' and round trips through XML, XmlSerializer, schema export and BinaryFormatter. Most tests start
''' from TwoFiles, one row fully filled and one with only Id, ClienteId and Archivo, and
''' AssertTwoFiles checks that same shape after a copy or round trip. The shared fixed ids and
''' timestamp let values be compared across separate dataset instances.
''' </summary>
Public Class ClientesArchivosDataSetTests

    Private Shared ReadOnly IdA As New Guid("11111111-1111-1111-1111-111111111111")
    Private Shared ReadOnly IdB As New Guid("22222222-2222-2222-2222-222222222222")
    Private Shared ReadOnly Cliente As New Guid("33333333-3333-3333-3333-333333333333")
    Private Shared ReadOnly Operador As New Guid("44444444-4444-4444-4444-444444444444")
    ''' <summary>
    ''' The timestamp has a time of day, so round trips prove the full time survives, not only the
    ''' day.
    ''' </summary>
    Private Shared ReadOnly Fecha As New Date(2026, 12, 15, 10, 30, 0)

    ''' <summary>
    ''' Row A goes through the all-arguments add; row B leaves Descripcion, Path, OperadorId and
    ''' Fecha null, so later checks cover both filled and null columns.
    ''' </summary>
    Private Shared Function TwoFiles() As ClientesArchivosDataSet
        Dim ds As New ClientesArchivosDataSet()
        ds.ClientesArchivos.AddClientesArchivosRow(IdA, Cliente, "Contrato", "/docs", "contrato.pdf", Operador, Fecha)
        Dim row = ds.ClientesArchivos.NewClientesArchivosRow()
        row.Id = IdB
        row.ClienteId = Cliente
        row.Archivo = "dni.jpg"
        ds.ClientesArchivos.AddClientesArchivosRow(row)
        Return ds
    End Function

    ''' <summary>
    ''' Rows are found by key rather than position, so the check does not rely on row order
    ''' surviving a round trip; B's description must come back null, not as an empty string.
    ''' </summary>
    Private Shared Sub AssertTwoFiles(ds As ClientesArchivosDataSet)
        Dim table = ds.ClientesArchivos
        Assert.Equal(2, table.Count)
        Dim a = table.FindById(IdA)
        Assert.Equal({Cliente, Operador}, {a.ClienteId, a.OperadorId})
        Assert.Equal({"Contrato", "/docs", "contrato.pdf"}, {a.Descripcion, a.Path, a.Archivo})
        Assert.Equal(Fecha, a.Fecha)
        Dim b = table.FindById(IdB)
        Assert.Equal("dni.jpg", b.Archivo)
        Assert.True(b.IsDescripcionNull())
    End Sub

    <Fact>
    Public Sub RecordsAClientsFiles()
        Dim ds = TwoFiles()
        Dim table = ds.ClientesArchivos
        Assert.Equal(2, table.Count)
        ' Indexer positions follow insertion order, so index 0 is the row added first.
        Assert.Equal(IdA, table(0).Id)
        Assert.Equal(Cliente, table(0).ClienteId)
        Assert.Equal("Contrato", table(0).Descripcion)
        Assert.Equal("/docs", table(0).Path)
        Assert.Equal("contrato.pdf", table(0).Archivo)
        Assert.Equal(Operador, table(0).OperadorId)
        Assert.Equal(Fecha, table(0).Fecha)
        Assert.Equal(IdB, table(1).Id)
        Dim archivos As New List(Of String)
        For Each row As ClientesArchivosDataSet.ClientesArchivosRow In table
            archivos.Add(row.Archivo)
        Next
        Assert.Equal({"contrato.pdf", "dni.jpg"}, archivos)
    End Sub

    <Fact>
    Public Sub FindsAndRemovesById()
        Dim ds = TwoFiles()
        Dim table = ds.ClientesArchivos
        Dim a = table.FindById(IdA)
        Assert.Equal("contrato.pdf", a.Archivo)
        table.RemoveClientesArchivosRow(a)
        ' After removal, FindById returns Nothing instead of throwing.
        Assert.Null(table.FindById(IdA))
        Assert.Equal(1, table.Count)
        Assert.Equal(IdB, table.FindById(IdB).Id)
    End Sub

    <Fact>
    Public Sub KeyAndClienteAreRequired()
        Dim table = TwoFiles().ClientesArchivos
        ' Reusing IdA breaks the unique Id key and raises ConstraintException.
        Assert.Throws(Of ConstraintException)(
            Sub() table.AddClientesArchivosRow(IdA, Cliente, "Otro", "/docs", "otro.pdf", Operador, Fecha))
        ' A row with an Id but no ClienteId is rejected with NoNullAllowedException, which shows
        ' ClienteId is required.
        Dim row = table.NewClientesArchivosRow()
        row.Id = Guid.NewGuid()
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddClientesArchivosRow(row))
        ' Neither failed add left a row behind, so the count is still 2.
        Assert.Equal(2, table.Count)
    End Sub

    <Fact>
    Public Sub OptionalFieldsCanBeEmpty()
        Dim row = TwoFiles().ClientesArchivos.FindById(IdA)
        ' Each entry pairs a column name with its null test, null setter and getter, so one loop
        ' covers all five optional columns.
        Dim fields As New List(Of (Name As String, IsNull As Func(Of Boolean), SetNull As Action, Read As Func(Of Object))) From {
            ("Descripcion", AddressOf row.IsDescripcionNull, AddressOf row.SetDescripcionNull, Function() row.Descripcion),
            ("Path", AddressOf row.IsPathNull, AddressOf row.SetPathNull, Function() row.Path),
            ("Archivo", AddressOf row.IsArchivoNull, AddressOf row.SetArchivoNull, Function() row.Archivo),
            ("OperadorId", AddressOf row.IsOperadorIdNull, AddressOf row.SetOperadorIdNull, Function() row.OperadorId),
            ("Fecha", AddressOf row.IsFechaNull, AddressOf row.SetFechaNull, Function() row.Fecha)}
        For Each field In fields
            Assert.False(field.IsNull(), field.Name)
            field.SetNull()
            Assert.True(field.IsNull(), field.Name)
            ' Reading a null column through its typed property raises StrongTypingException, and
            ' the message quotes the column name.
            Dim e = Assert.Throws(Of StrongTypingException)(Sub() field.Read())
            Assert.Contains("'" & field.Name & "'", e.Message)
        Next
    End Sub

    <Fact>
    Public Sub RaisesTypedChangeEvents()
        Dim table = New ClientesArchivosDataSet().ClientesArchivos
        Dim seen As New List(Of (String, DataRowAction, ClientesArchivosDataSet.ClientesArchivosRow))
        ' Each handler tags the event with its name, so the list records both which events fired
        ' and in what order.
        Dim record = Function(name As String) _
            New ClientesArchivosDataSet.ClientesArchivosRowChangeEventHandler(Sub(sender, e) seen.Add((name, e.Action, e.Row)))
        AddHandler table.ClientesArchivosRowChanging, record("Changing")
        AddHandler table.ClientesArchivosRowChanged, record("Changed")
        AddHandler table.ClientesArchivosRowDeleting, record("Deleting")
        AddHandler table.ClientesArchivosRowDeleted, record("Deleted")
        Dim row = table.AddClientesArchivosRow(IdA, Cliente, "Contrato", "/docs", "contrato.pdf", Operador, Fecha)
        Assert.Equal({("Changing", DataRowAction.Add, row), ("Changed", DataRowAction.Add, row)}, seen)
        ' AcceptChanges makes the new row Unchanged, so Delete marks it deleted and raises
        ' Deleting and then Deleted.
        table.AcceptChanges()
        seen.Clear()
        row.Delete()
        Assert.Equal({("Deleting", DataRowAction.Delete, row), ("Deleted", DataRowAction.Delete, row)}, seen)
        ' RejectChanges restores the deleted row so it can be edited again, and the edit raises
        ' Change events.
        table.RejectChanges()
        seen.Clear()
        row.Archivo = "nuevo.pdf"
        Assert.Equal({("Changing", DataRowAction.Change, row), ("Changed", DataRowAction.Change, row)}, seen)
    End Sub

    <Fact>
    Public Sub CopiesStayTyped()
        Dim ds = TwoFiles()
        ' ExcludeSchema is set beforehand to show that Clone carries the mode over to the copy.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone gives the same typed class with the structure but no rows, while Copy below also
        ' brings both rows.
        Dim clone = Assert.IsType(Of ClientesArchivosDataSet)(ds.Clone())
        Assert.Equal(0, clone.ClientesArchivos.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        AssertTwoFiles(Assert.IsType(Of ClientesArchivosDataSet)(ds.Copy()))

        ' Table-level Clone and Copy also return the typed table, so FindById and the typed add
        ' keep working on them.
        Dim tableClone = Assert.IsType(Of ClientesArchivosDataSet.ClientesArchivosDataTable)(ds.ClientesArchivos.Clone())
        tableClone.AddClientesArchivosRow(IdA, Cliente, "Contrato", "/docs", "contrato.pdf", Operador, Fecha)
        Assert.Equal("contrato.pdf", tableClone.FindById(IdA).Archivo)
        Dim tableCopy = Assert.IsType(Of ClientesArchivosDataSet.ClientesArchivosDataTable)(ds.ClientesArchivos.Copy())
        Assert.Equal("dni.jpg", tableCopy.FindById(IdB).Archivo)

        ' Once the table is taken out of Tables, the dataset's typed property returns Nothing.
        ds.Tables.Remove(ds.ClientesArchivos)
        Assert.Null(ds.ClientesArchivos)
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXml()
        Dim file As New MemoryStream()
        TwoFiles().WriteXml(file, XmlWriteMode.WriteSchema)
        ' The stream is rewound so ReadXml starts at the written data instead of its end.
        file.Position = 0
        Dim loaded As New ClientesArchivosDataSet()
        loaded.ReadXml(file)
        AssertTwoFiles(loaded)
    End Sub

    ''' <summary>
    ''' Runs once with the schema included and once excluded, and both must rebuild the two rows.
    ''' </summary>
    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughXmlSerializer(mode As SchemaSerializationMode)
        Dim ds = TwoFiles()
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(ClientesArchivosDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        AssertTwoFiles(CType(serializer.Deserialize(New StringReader(text.ToString())), ClientesArchivosDataSet))
    End Sub

    <Fact>
    Public Sub ExportsTheSchemaOnce()
        Const ns = "http://tempuri.org/ClientesArchivosDataSet.xsd"
        Dim xs As New XmlSchemaSet()
        ' GetTypedDataSetSchema adds the dataset's schema to the set and returns a type whose
        ' particle is a sequence.
        Assert.IsType(Of XmlSchemaSequence)(ClientesArchivosDataSet.GetTypedDataSetSchema(xs).Particle)
        Assert.True(xs.Contains(ns))
        ' Asking again, and then asking for the table schema, must not add a second schema for the
        ' same namespace; Assert.Single checks that.
        ClientesArchivosDataSet.GetTypedDataSetSchema(xs)
        ClientesArchivosDataSet.ClientesArchivosDataTable.GetTypedTableSchema(xs)
        Assert.Single(xs.Schemas(ns))

        Dim tableSet As New XmlSchemaSet()
        ' The table schema request on a new set also registers the schema only once, and its
        ' returned type must declare exactly 2 attributes.
        Dim tableType = ClientesArchivosDataSet.ClientesArchivosDataTable.GetTypedTableSchema(tableSet)
        ClientesArchivosDataSet.ClientesArchivosDataTable.GetTypedTableSchema(tableSet)
        Assert.Single(tableSet.Schemas(ns))
        Assert.Equal(2, tableType.Attributes.Count)
    End Sub

    ''' <summary>
    ''' Serializes the value to memory and deserializes it, giving a separate instance of the same
    ''' type.
    ''' </summary>
    Private Shared Function FormatterCopy(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, value)
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), T)
    End Function

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughTheFormatter(mode As SchemaSerializationMode)
        Dim ds = TwoFiles()
        ds.SchemaSerializationMode = mode
        Dim back = FormatterCopy(ds)
        Assert.Equal("ClientesArchivosDataSet", back.DataSetName)
        AssertTwoFiles(back)
        ' The table is also serialized on its own, outside the dataset, and must still find rows
        ' by key and keep Fecha's time.
        Dim table = FormatterCopy(ds.ClientesArchivos)
        Assert.Equal("dni.jpg", table.FindById(IdB).Archivo)
        Assert.Equal(Fecha, table.FindById(IdA).Fecha)
    End Sub
End Class
