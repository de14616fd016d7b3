Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports telmevik.Data

Public Class SucursalesDataSetTests

    ''' <summary>
    ''' Fixed Guid and date values let the tests compare exact values after every round trip.
    ''' </summary>
    Private Shared ReadOnly Operador As Guid = New Guid("0f8fad5b-d9cb-469f-a165-70867728950e")
    Private Shared ReadOnly Alta As Date = New Date(2024, 3, 1, 9, 30, 0)

    ' Two branches: the first with every field, the second with only its Id and name.
    Private Shared Function DosSucursales() As SucursalesDataSet
        Dim ds As New SucursalesDataSet()
        ' FechaModificacion is set one day after FechaAlta, so an assert cannot pass if the two
        ' date columns were swapped.
        ds.Sucursales.AddSucursalesRow(1, "Casa Central", "Central", 2, 20, "Av. Mitre 100", "011-4000", "15-5000", "011-4001", "Gómez",
                                       Operador, Alta, 1, Operador, Alta.AddDays(1), 1)
        Dim segunda = ds.Sucursales.NewSucursalesRow()
        segunda.Id = 2
        segunda.Nombre = "Sucursal Norte"
        ds.Sucursales.AddSucursalesRow(segunda)
        Return ds
    End Function

    ''' <summary>
    ''' Shared check for every copy and round trip. It checks the row count, then one value of each
    ''' column type (string, Integer, Guid, Date) on the full row, then that the sparse row's
    ''' Direccion is still null, so lost nulls are caught too.
    ''' </summary>
    Private Shared Sub AssertDosSucursales(ds As SucursalesDataSet)
        Assert.Equal(2, ds.Sucursales.Count)
        Dim primera = ds.Sucursales.FindById(1)
        Assert.Equal("Casa Central", primera.Nombre)
        Assert.Equal(20, primera.LocalidadId)
        Assert.Equal(Operador, primera.OperadorAltaId)
        Assert.Equal(Alta.AddDays(1), primera.FechaModificacion)
        Dim segunda = ds.Sucursales.FindById(2)
        Assert.Equal("Sucursal Norte", segunda.Nombre)
        Assert.True(segunda.IsDireccionNull())
    End Sub

    <Fact>
    Public Sub Create_HoldsTypedTableWithIdAsKey()
        Dim ds As New SucursalesDataSet()
        Dim t = ds.Sucursales
        Assert.Same(t, ds.Tables("Sucursales"))
        ' Sixteen columns, matching the sixteen parameters of AddSucursalesRow.
        Assert.Equal(16, t.Columns.Count)
        Assert.Equal(GetType(Guid), t.OperadorAltaIdColumn.DataType)
        Assert.Equal("Sucursal Modificacion Id", t.SucursalModificacionIdColumn.Caption)
        ' Id alone forms the primary key, and FindById searches that key.
        Assert.Equal(New DataColumn() {t.IdColumn}, t.PrimaryKey)
        Assert.False(t.IdColumn.AllowDBNull)
        Assert.True(t.IdColumn.Unique)
    End Sub

    <Fact>
    Public Sub Record_BothWaysOfAddingReadBackTyped()
        Dim ds = DosSucursales()
        Dim t = ds.Sucursales
        Assert.Equal(2, t.Count)
        Dim primera = t(0)
        Assert.Equal("Central", primera.NombreCorto)
        Assert.Equal(2, primera.ProvinciaId)
        Assert.Equal("Gómez", primera.Responsable)
        Assert.Equal(Operador, primera.OperadorModificacionId)
        Assert.Equal(Alta, primera.FechaAlta)
        Assert.Equal("Sucursal Norte", t(1).Nombre)
        ' Enumerating the table yields typed rows in insertion order, so the expected order is {1,
        ' 2}.
        Dim ids As New List(Of Integer)
        For Each fila As SucursalesDataSet.SucursalesRow In t
            ids.Add(fila.Id)
        Next
        Assert.Equal({1, 2}, ids)
    End Sub

    <Fact>
    Public Sub FindById_FindsKnownGivesNothingForUnknownAndRefusesBadIds()
        Dim ds = DosSucursales()
        Assert.Equal("Sucursal Norte", ds.Sucursales.FindById(2).Nombre)
        ' An unknown key gives Nothing rather than an exception.
        Assert.Null(ds.Sucursales.FindById(99))

        Dim repetida = ds.Sucursales.NewSucursalesRow()
        repetida.Id = 1
        ' A duplicate Id breaks the unique key and is refused with ConstraintException.
        Assert.Throws(Of ConstraintException)(Sub() ds.Sucursales.AddSucursalesRow(repetida))

        Dim sinId = ds.Sucursales.NewSucursalesRow()
        sinId.Nombre = "Sin Id"
        ' Id does not allow null, so a row without an Id is refused with NoNullAllowedException.
        ' The count check below confirms that neither failed add left a row behind.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Sucursales.AddSucursalesRow(sinId))
        Assert.Equal(2, ds.Sucursales.Count)
    End Sub

    <Fact>
    Public Sub OptionalFields_NullChecksAndStrongTypingErrorsNameTheColumn()
        Dim ds = DosSucursales()
        Dim primera = ds.Sucursales.FindById(1)
        Assert.False(primera.IsTelCelNull())
        primera.SetTelCelNull()
        Assert.True(primera.IsTelCelNull())

        Dim segunda = ds.Sucursales.FindById(2)
        ' Reading a null column through its typed property throws StrongTypingException. The
        ' message must quote the column name, and this is checked once each for a string, an
        ' Integer, a Guid and a Date column.
        Dim texto = Assert.Throws(Of StrongTypingException)(Function() segunda.Direccion)
        Assert.Contains("'Direccion'", texto.Message)
        Dim numero = Assert.Throws(Of StrongTypingException)(Function() segunda.ProvinciaId)
        Assert.Contains("'ProvinciaId'", numero.Message)
        Dim guid = Assert.Throws(Of StrongTypingException)(Function() segunda.OperadorAltaId)
        Assert.Contains("'OperadorAltaId'", guid.Message)
        Dim fecha = Assert.Throws(Of StrongTypingException)(Function() segunda.FechaModificacion)
        Assert.Contains("'FechaModificacion'", fecha.Message)
    End Sub

    <Fact>
    Public Sub ChangeAndRemove_RaiseTypedEvents()
        Dim ds = DosSucursales()
        ' AcceptChanges first marks both rows Unchanged, so the edit below reports Modified.
        ds.AcceptChanges()
        Dim t = ds.Sucursales
        Dim vistos As New List(Of String)
        AddHandler t.SucursalesRowChanging, Sub(s, e) vistos.Add("Changing " & e.Action.ToString())
        AddHandler t.SucursalesRowChanged, Sub(s, e) vistos.Add("Changed " & e.Action.ToString() & " " & e.Row.RowState.ToString())
        AddHandler t.SucursalesRowDeleting, Sub(s, e) vistos.Add("Deleting " & e.Action.ToString() & " " & e.Row.Id)
        AddHandler t.SucursalesRowDeleted, Sub(s, e) vistos.Add("Deleted " & e.Action.ToString())

        t.FindById(2).Nombre = "Norte"
        t.RemoveSucursalesRow(t.FindById(1))

        ' The edit raises Changing/Changed with Action Change and state Modified.
        ' RemoveSucursalesRow raises Deleting, while row Id 1 is still readable, and then Deleted.
        ' It then raises a Commit pair that leaves the row Detached, which is why FindById(1)
        ' later returns Nothing.
        Assert.Equal({"Changing Change", "Changed Change Modified", "Deleting Delete 1", "Deleted Delete",
                      "Changing Commit", "Changed Commit Detached"}, vistos)
        Assert.Equal("Norte", t.FindById(2).Nombre)
        Assert.Equal(1, t.Count)
        Assert.Null(t.FindById(1))
    End Sub

    <Fact>
    Public Sub Xml_WriteThenReadGivesSameTypedRows()
        Dim stream As New MemoryStream()
        DosSucursales().WriteXml(stream, XmlWriteMode.WriteSchema)
        ' The stream must be rewound after writing; otherwise ReadXml would start reading at the
        ' end.
        stream.Position = 0
        Dim leido As New SucursalesDataSet()
        leido.ReadXml(stream)
        AssertDosSucursales(leido)
    End Sub

    <Fact>
    Public Sub XmlSerializer_RoundTripWithAndWithoutSchema()
        ' The same serialize/deserialize round trip runs once with the schema included and once
        ' without it, and both must restore the same rows.
        For Each modo In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim original = DosSucursales()
            original.SchemaSerializationMode = modo
            Dim serializer As New XmlSerializer(GetType(SucursalesDataSet))
            Dim writer As New StringWriter()
            serializer.Serialize(writer, original)
            Dim leido = CType(serializer.Deserialize(New StringReader(writer.ToString())), SucursalesDataSet)
            AssertDosSucursales(leido)
        Next
    End Sub

    <Fact>
    Public Sub TypedSchemas_AddTheDataSetSchemaOnce()
        Dim paraDataSet As New XmlSchemaSet()
        Dim tipo = SucursalesDataSet.GetTypedDataSetSchema(paraDataSet)
        ' The second call uses the same schema set. The count below checks that it does not add
        ' the dataset schema a second time.
        SucursalesDataSet.GetTypedDataSetSchema(paraDataSet)
        Assert.Equal(1, paraDataSet.Schemas("http://tempuri.org/SucursalesDataSet.xsd").Count)
        Assert.IsType(Of XmlSchemaSequence)(tipo.Particle)

        Dim paraTabla As New XmlSchemaSet()
        Dim tabla = SucursalesDataSet.SucursalesDataTable.GetTypedTableSchema(paraTabla)
        SucursalesDataSet.SucursalesDataTable.GetTypedTableSchema(paraTabla)
        Assert.Equal(1, paraTabla.Schemas("http://tempuri.org/SucursalesDataSet.xsd").Count)
        ' The table's schema type carries an attribute whose fixed value is the typed table class
        ' name.
        Assert.Contains(tabla.Attributes.Cast(Of XmlSchemaAttribute)(), Function(a) a.FixedValue = "SucursalesDataTable")
    End Sub

    <Fact>
    Public Sub BinaryFormatter_RoundTripKeepsTypedDataSet()
        ' Every combination of remoting format and schema mode is round tripped in memory through
        ' BinaryFormatter, and each must give back a SucursalesDataSet with the same rows.
        Dim casos = {
            (SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema),
            (SerializationFormat.Binary, SchemaSerializationMode.IncludeSchema),
            (SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema),
            (SerializationFormat.Binary, SchemaSerializationMode.ExcludeSchema)}
        For Each caso In casos
            Dim original = DosSucursales()
            original.RemotingFormat = caso.Item1
            original.SchemaSerializationMode = caso.Item2
            Dim formatter As New BinaryFormatter()
            Dim stream As New MemoryStream()
            formatter.Serialize(stream, original)
            stream.Position = 0
            Dim leido = CType(formatter.Deserialize(stream), SucursalesDataSet)
            AssertDosSucursales(leido)
        Next
    End Sub

    <Fact>
    Public Sub CopyCloneAndMerge_KeepTypedClasses()
        Dim original = DosSucursales()

        ' Copy keeps both the data and the typed class. Clone keeps the structure only, so it
        ' starts with zero rows but the typed API still works.
        Dim copia = CType(original.Copy(), SucursalesDataSet)
        AssertDosSucursales(copia)
        Dim clon = CType(original.Clone(), SucursalesDataSet)
        Assert.Equal(0, clon.Sucursales.Count)
        ' Nothing is passed for the optional string columns, and the add is expected to succeed.
        clon.Sucursales.AddSucursalesRow(5, "Oeste", Nothing, 1, 1, Nothing, Nothing, Nothing, Nothing, Nothing, Operador, Alta, 1, Operador, Alta, 1)
        Assert.Equal("Oeste", clon.Sucursales.FindById(5).Nombre)
        Dim tablaCopia = CType(original.Sucursales.Copy(), SucursalesDataSet.SucursalesDataTable)
        Assert.Equal("Sucursal Norte", tablaCopia.FindById(2).Nombre)
        Dim tablaClon = CType(original.Sucursales.Clone(), SucursalesDataSet.SucursalesDataTable)
        ' The cloned table's typed column property must refer to the clone's own Id column.
        Assert.Same(tablaClon.Columns("Id"), tablaClon.IdColumn)

        Dim destino As New SucursalesDataSet()
        Dim propia = destino.Sucursales.NewSucursalesRow()
        propia.Id = 3
        destino.Sucursales.AddSucursalesRow(propia)
        ' Merge brings in rows 1 and 2 next to the existing row 3. No Ids collide, so the result
        ' is three rows.
        destino.Merge(original)
        Assert.Equal(3, destino.Sucursales.Count)
        Assert.Equal("Casa Central", destino.Sucursales.FindById(1).Nombre)
    End Sub
End Class
