''' <summary>
''' Exercises the generated typed dataset: its table schema and key, required columns and key
''' constraints, typed getters and setters with null checks, lookup, removal, row events, cloning
''' and copying, and XML and runtime serialization. Each test builds its own fixture with
''' ConDosMovimientos, so nothing but the fixed date is shared between tests. TieneLosDos is the
''' common check after every copy or round trip. It confirms the count, the generated Ids, typed
''' values and a null BancoId all survived.
''' </summary>
Public Class TarjetasMovimientosDataSetTests

    ''' <summary>
    ''' A fixed date keeps the Fecha values identical across runs.
    ''' </summary>
    Private Shared ReadOnly Dia As New Date(2026, 12, 1)

    ' Two movements: the first with every value, the second with the required ones only.
    Private Shared Function ConDosMovimientos() As TarjetasMovimientosDataSet
        Dim ds As New TarjetasMovimientosDataSet()
        ' Passes every column except Id, which the table generates; this row becomes Id -1, with
        ' TarjetaId 7 and BancoId 3 as later assertions show.
        ds.TarjetasMovimientos.AddTarjetasMovimientosRow(Guid.NewGuid(), 7, 3, Guid.NewGuid(), "L1-C1", Dia, 150.5F, 1, 10, Dia, Guid.NewGuid(), 2, Dia, Guid.NewGuid(), 4)
        ' Sets exactly the six non-nullable columns, leaving BancoId, Estado and the rest null;
        ' this row becomes Id -2.
        Dim row = ds.TarjetasMovimientos.NewTarjetasMovimientosRow()
        row.CajaMovimientoId = Guid.NewGuid()
        row.TarjetaId = 8
        row.LoteCupon = "L2-C9"
        row.Fecha = Dia.AddDays(1)
        row.Importe = 99.25F
        ds.TarjetasMovimientos.AddTarjetasMovimientosRow(row)
        Return ds
    End Function

    ''' <summary>
    ''' Checks a float value (99.25) and a null BancoId, so a round trip that drops precision or
    ''' turns null into a value fails here.
    ''' </summary>
    Private Shared Sub TieneLosDos(ds As TarjetasMovimientosDataSet)
        Assert.Equal(2, ds.TarjetasMovimientos.Count)
        Assert.Equal("L1-C1", ds.TarjetasMovimientos.FindById(-1).LoteCupon)
        Assert.Equal(3, ds.TarjetasMovimientos.FindById(-1).BancoId)
        Assert.Equal(99.25F, ds.TarjetasMovimientos.FindById(-2).Importe)
        Assert.True(ds.TarjetasMovimientos.FindById(-2).IsBancoIdNull())
    End Sub

    <Fact>
    Public Sub CreatesTheTypedTable()
        Dim ds As New TarjetasMovimientosDataSet()
        Dim table = ds.TarjetasMovimientos
        Assert.Same(table, ds.Tables("TarjetasMovimientos"))
        Assert.Equal(16, table.Columns.Count)
        ' Id alone is the primary key, which is the column FindById searches.
        Assert.Equal({table.IdColumn}, table.PrimaryKey)
        Assert.Same(table.Columns("SucursalModificacionId"), table.SucursalModificacionIdColumn)
        Dim required = From c As DataColumn In table.Columns Where Not c.AllowDBNull Select c.ColumnName
        ' Exactly these six columns reject null, in schema order; every other column may stay
        ' empty.
        Assert.Equal({"Id", "CajaMovimientoId", "TarjetaId", "LoteCupon", "Fecha", "Importe"}, required)
        ' Generated Ids start at -1 and step by -1.
        Assert.Equal({-1, -2}, From r In ConDosMovimientos().TarjetasMovimientos Select CType(r, TarjetasMovimientosDataSet.TarjetasMovimientosRow).Id)
    End Sub

    <Fact>
    Public Sub RecordsMovementsAndRefusesMissingOrRepeated()
        Dim ds = ConDosMovimientos()
        TieneLosDos(ds)
        Dim table = ds.TarjetasMovimientos
        Dim sinLote = table.NewTarjetasMovimientosRow()
        sinLote.CajaMovimientoId = Guid.NewGuid()
        sinLote.TarjetaId = 1
        sinLote.Fecha = Dia
        sinLote.Importe = 1
        ' LoteCupon is required, so adding the row fails with NoNullAllowedException.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddTarjetasMovimientosRow(sinLote))
        Dim repetido = table.NewTarjetasMovimientosRow()
        ' ItemArray copies the Id as well, so this row repeats key -2 and is refused with
        ' ConstraintException.
        repetido.ItemArray = table.FindById(-2).ItemArray
        Assert.Throws(Of ConstraintException)(Sub() table.AddTarjetasMovimientosRow(repetido))
        ' Neither refused row was added.
        Assert.Equal(2, table.Count)
    End Sub

    <Fact>
    Public Sub ReadsAndChangesTypedValues()
        Dim table = ConDosMovimientos().TarjetasMovimientos
        Dim completo = table.FindById(-1)
        completo.Importe = 200
        completo.SetBancoIdNull()
        Assert.Equal(200.0F, completo.Importe)
        Assert.True(completo.IsBancoIdNull())
        Dim parcial = table.FindById(-2)
        Assert.True(parcial.IsEstadoNull())
        ' Reading a null cell through its typed property throws StrongTypingException naming the
        ' column, so IsXxxNull must be checked first.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() parcial.SucursalModificacionId)
        Assert.Contains("'SucursalModificacionId'", e.Message)
        parcial.Estado = 2
        Assert.False(parcial.IsEstadoNull())
        Assert.Equal(CByte(2), parcial.Estado)
    End Sub

    <Fact>
    Public Sub FindsAndListsMovements()
        Dim table = ConDosMovimientos().TarjetasMovimientos
        ' The indexer by position and FindById return the same row object.
        Assert.Same(table(1), table.FindById(-2))
        ' An unknown key gives Nothing rather than an exception.
        Assert.Null(table.FindById(5))
        Dim lotes As New List(Of String)
        For Each row As TarjetasMovimientosDataSet.TarjetasMovimientosRow In table
            lotes.Add(row.LoteCupon)
        Next
        Assert.Equal({"L1-C1", "L2-C9"}, lotes)
    End Sub

    <Fact>
    Public Sub RemovesAMovement()
        Dim table = ConDosMovimientos().TarjetasMovimientos
        ' After removal the remaining row moves to position 0.
        table.RemoveTarjetasMovimientosRow(table.FindById(-1))
        Assert.Equal(1, table.Count)
        Assert.Null(table.FindById(-1))
        Assert.Equal("L2-C9", table(0).LoteCupon)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim table = ConDosMovimientos().TarjetasMovimientos
        Dim seen As New List(Of String)
        Dim rows As New List(Of TarjetasMovimientosDataSet.TarjetasMovimientosRow)
        Dim anota = Sub(nombre As String, e As TarjetasMovimientosDataSet.TarjetasMovimientosRowChangeEvent)
                        seen.Add(nombre & " " & e.Action.ToString())
                        rows.Add(e.Row)
                    End Sub
        AddHandler table.TarjetasMovimientosRowChanging, Sub(s, e) anota("Changing", e)
        AddHandler table.TarjetasMovimientosRowChanged, Sub(s, e) anota("Changed", e)
        AddHandler table.TarjetasMovimientosRowDeleting, Sub(s, e) anota("Deleting", e)
        AddHandler table.TarjetasMovimientosRowDeleted, Sub(s, e) anota("Deleted", e)
        Dim primero = table.FindById(-1)
        Dim segundo = table.FindById(-2)
        primero.Importe = 1
        segundo.Delete()
        ' An edit raises Changing then Changed with Action Change; Delete raises Deleting then
        ' Deleted, each carrying the typed row.
        Assert.Equal({"Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.Equal({primero, primero, segundo, segundo}, rows)
    End Sub

    <Fact>
    Public Sub ClonesAndCopiesTyped()
        Dim ds = ConDosMovimientos()
        ' Clone copies the schema without rows, yet still yields the typed dataset.
        Dim cln = CType(ds.Clone(), TarjetasMovimientosDataSet)
        Assert.Equal(0, cln.TarjetasMovimientos.Count)
        Dim nuevo = cln.TarjetasMovimientos.AddTarjetasMovimientosRow(Guid.NewGuid(), 1, 1, Guid.NewGuid(), "C", Dia, 1, 1, 1, Dia, Guid.NewGuid(), 1, Dia, Guid.NewGuid(), 1)
        Assert.Same(nuevo, cln.TarjetasMovimientos.FindById(nuevo.Id))
        ' Cloning a single table also returns the typed table class.
        Dim tabla = CType(ds.TarjetasMovimientos.Clone(), TarjetasMovimientosDataSet.TarjetasMovimientosDataTable)
        Dim row = tabla.NewTarjetasMovimientosRow()
        ' The copied values include Id -1 and TarjetaId 7 from the first movement.
        row.ItemArray = ds.TarjetasMovimientos(0).ItemArray
        tabla.AddTarjetasMovimientosRow(row)
        Assert.Equal(7, tabla.FindById(row.Id).TarjetaId)
        ' Copy brings both schema and data, so the full check applies.
        TieneLosDos(CType(ds.Copy(), TarjetasMovimientosDataSet))
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXml()
        Dim ds = ConDosMovimientos()
        Dim xml As New StringWriter()
        ' Only data is written; the reading dataset already has the typed columns to receive it.
        ds.WriteXml(xml)
        Dim leido As New TarjetasMovimientosDataSet()
        leido.ReadXml(New StringReader(xml.ToString()))
        TieneLosDos(leido)

        ' XmlSerializer goes through the dataset's own IXmlSerializable implementation.
        Dim porDataSet As New XmlSerializer(GetType(TarjetasMovimientosDataSet))
        Dim texto As New StringWriter()
        porDataSet.Serialize(texto, ds)
        TieneLosDos(CType(porDataSet.Deserialize(New StringReader(texto.ToString())), TarjetasMovimientosDataSet))

        Dim sola As New TarjetasMovimientosDataSet.TarjetasMovimientosDataTable()
        ' A standalone typed table filled by Merge checks that the table type serializes on its
        ' own.
        sola.Merge(ds.TarjetasMovimientos)
        Dim porTabla As New XmlSerializer(GetType(TarjetasMovimientosDataSet.TarjetasMovimientosDataTable))
        texto = New StringWriter()
        porTabla.Serialize(texto, sola)
        Dim tabla = CType(porTabla.Deserialize(New StringReader(texto.ToString())), TarjetasMovimientosDataSet.TarjetasMovimientosDataTable)
        Assert.Equal(2, tabla.Count)
        Assert.Equal("L2-C9", tabla.FindById(-2).LoteCupon)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughRuntimeSerialization(mode As SchemaSerializationMode)
        Dim ds = ConDosMovimientos()
        ' With ExcludeSchema the typed class must supply the schema itself when the object is
        ' rebuilt.
        ds.SchemaSerializationMode = mode
        Dim info As New SerializationInfo(GetType(TarjetasMovimientosDataSet), New FormatterConverter())
        Dim context As New StreamingContext(StreamingContextStates.All)
        ds.GetObjectData(info, context)
        ' The deserialization constructor is not public, so it is invoked by reflection with the
        ' captured info and context.
        Dim leido = CType(Activator.CreateInstance(GetType(TarjetasMovimientosDataSet), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Object() {info, context}, Nothing), TarjetasMovimientosDataSet)
        TieneLosDos(leido)
    End Sub

End Class
