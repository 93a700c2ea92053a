''' <summary>
''' Checks the typed ChequesTercerosDataSet against the rules it must keep: the positional add
''' order, Id uniqueness and lookup, required versus nullable columns, removal, typed row events,
''' cloning and copying, and serialization through XML, XmlSerializer and BinaryFormatter. Most
''' tests fill rows with AddCheque, which sets every column, or with NewRequiredOnly, which sets
''' only the four required ones and leaves the row detached. FilledDataSet puts one row of each kind
''' into a set. AssertSameCheques then matches rows by Id rather than position, so the serialization
''' tests do not depend on the order in which rows are read back.
''' </summary>
Public Class ChequesTercerosDataSetTests

    ''' <summary>
    ''' Sets all 21 columns positionally, so every nullable getter can be read. FechaCobro is fecha
    ''' plus 30 days, and the receipt string is built from the cheque number, so "10000001" gives
    ''' "R-0002-10000001".
    ''' </summary>
    Private Shared Function AddCheque(table As ChequesTercerosDataSet.ChequesTercerosDataTable, nroCheque As String, bancoId As Integer, importe As Single, fecha As Date) As ChequesTercerosDataSet.ChequesTercerosRow
        Return table.AddChequesTercerosRow(Guid.NewGuid(), Guid.NewGuid(), bancoId, nroCheque, fecha, fecha.AddDays(30), importe,
            1, 2, Guid.NewGuid(), fecha, "R-0002-" & nroCheque, 3, 1, Guid.NewGuid(), fecha, Guid.NewGuid(), 4, fecha.AddDays(1), Guid.NewGuid(), 5)
    End Function

    ''' <summary>
    ''' Returns a detached row that the caller must add. Passing Nothing leaves NroCheque unset so a
    ''' test can trigger NoNullAllowedException.
    ''' </summary>
    Private Shared Function NewRequiredOnly(table As ChequesTercerosDataSet.ChequesTercerosDataTable, nroCheque As String) As ChequesTercerosDataSet.ChequesTercerosRow
        Dim row = table.NewChequesTercerosRow()
        row.Id = Guid.NewGuid()
        row.CajaMovimientoId = Guid.NewGuid()
        row.BancoId = 285
        If nroCheque IsNot Nothing Then row.NroCheque = nroCheque
        Return row
    End Function

    <Fact>
    Public Sub RecordsChequesUnderTheTableRules()
        Dim ds As New ChequesTercerosDataSet()
        Dim t = ds.ChequesTerceros
        Dim v As Object() = {Guid.NewGuid(), Guid.NewGuid(), 7, "00012345", #3/1/2026#, #3/31/2026#, 15250.5F, 1, 2, Guid.NewGuid(), #3/2/2026#, "R-0001-00000045",
            3, 1, Guid.NewGuid(), #3/1/2026 10:30:00 AM#, Guid.NewGuid(), 4, #3/5/2026#, Guid.NewGuid(), 5}
        Dim full = t.AddChequesTercerosRow(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10), v(11), v(12), v(13), v(14), v(15), v(16), v(17), v(18), v(19), v(20))
        Assert.Equal(v, New Object() {full.Id, full.CajaMovimientoId, full.BancoId, full.NroCheque, full.Fecha, full.FechaCobro, full.Importe, full.sTipo, full.sSuc,
            full.sId, full.sFecha, full.sComprob, full.snSec, full.EstadoChequeId, full.OrdenPagoDetalleId, full.FechaAlta, full.OperadorAltaId, full.SucursalAltaId,
            full.FechaModificacion, full.OperadorModificacionId, full.SucursalModificacionId})

        Dim minimal = NewRequiredOnly(t, "00067890")
        t.AddChequesTercerosRow(minimal)
        Assert.Equal(2, t.Count)
        Assert.Same(minimal, t.FindById(minimal.Id))

        Dim duplicate = NewRequiredOnly(t, "00011111")
        duplicate.Id = full.Id
        ' The row reuses the Id of an existing row, the key that FindById searches, so the add is
        ' rejected.
        Assert.Throws(Of ConstraintException)(Sub() t.AddChequesTercerosRow(duplicate))
        Assert.Throws(Of NoNullAllowedException)(Sub() t.AddChequesTercerosRow(NewRequiredOnly(t, Nothing)))
        ' Neither failed add left a row behind; the table still holds only full and minimal.
        Assert.Equal(2, t.Count)
    End Sub

    <Fact>
    Public Sub FindsAndListsCheques()
        Dim t = New ChequesTercerosDataSet().ChequesTerceros
        AddCheque(t, "10000001", 11, 1200.0F, #1/10/2026#)
        Dim second = AddCheque(t, "10000002", 72, 3400.75F, #1/12/2026#)
        AddCheque(t, "10000003", 17, 98000.0F, #2/1/2026#)

        Assert.Equal(72, t.FindById(second.Id).BancoId)
        ' An unknown Id returns Nothing rather than throwing.
        Assert.Null(t.FindById(Guid.NewGuid()))
        Assert.Equal(3, t.Count)
        ' The indexer and enumeration follow insertion order, so the second cheque added is at
        ' index 1.
        Assert.Same(second, t(1))
        Dim numbers As New List(Of String)
        For Each row As ChequesTercerosDataSet.ChequesTercerosRow In t
            numbers.Add(row.NroCheque)
        Next
        Assert.Equal({"10000001", "10000002", "10000003"}, numbers)
    End Sub

    <Fact>
    Public Sub OptionalFieldsCanBeEmptiedAndThenRefuseToBeRead()
        Dim t = New ChequesTercerosDataSet().ChequesTerceros
        Dim row = AddCheque(t, "20000001", 7, 500.0F, #4/20/2026#)
        Dim optionalNames = t.Columns.Cast(Of DataColumn)().Where(Function(c) c.AllowDBNull).Select(Function(c) c.ColumnName).ToList()
        ' Of the 21 columns, 17 allow DBNull; the other four are the ones NewRequiredOnly sets.
        Assert.Equal(17, optionalNames.Count)
        For Each name In optionalNames
            ' The member names are built from each column name, so every nullable column needs
            ' matching IsXNull, SetXNull and property members; renaming any one of them breaks
            ' this loop at run time, not at compile time.
            Assert.False(CallByName(row, "Is" & name & "Null", CallType.Method), name)
            CallByName(row, "Set" & name & "Null", CallType.Method)
            Assert.True(CallByName(row, "Is" & name & "Null", CallType.Method), name)
            ' After SetXNull, the getter throws instead of returning a default, and the message
            ' quotes the column name.
            Dim e = Assert.Throws(Of StrongTypingException)(Function() CallByName(row, name, CallType.Get))
            Assert.Contains("'" & name & "'", e.Message)
        Next
    End Sub

    <Fact>
    Public Sub RemovesCheques()
        Dim t = New ChequesTercerosDataSet().ChequesTerceros
        Dim removed = AddCheque(t, "30000001", 11, 100.0F, #5/1/2026#)
        Dim deleted = AddCheque(t, "30000002", 11, 200.0F, #5/2/2026#)
        Dim kept = AddCheque(t, "30000003", 11, 300.0F, #5/3/2026#)
        ' Accepting the changes makes the rows Unchanged, so Delete below marks a row Deleted
        ' instead of detaching it at once, as it would for an Added row.
        t.AcceptChanges()

        ' Id is read before removal because a removed row no longer holds data that can be read.
        Dim removedId = removed.Id
        t.RemoveChequesTercerosRow(removed)
        Assert.Null(t.FindById(removedId))
        deleted.Delete()
        Assert.Equal(DataRowState.Deleted, deleted.RowState)
        t.AcceptChanges()
        ' The deleted row stays in the table until AcceptChanges, which drops it and leaves only
        ' kept.
        Assert.Same(kept, Assert.Single(t))
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim t = New ChequesTercerosDataSet().ChequesTerceros
        Dim seen As New List(Of String)
        Dim rows As New List(Of ChequesTercerosDataSet.ChequesTercerosRow)
        Dim record = Sub(name As String, e As ChequesTercerosDataSet.ChequesTercerosRowChangeEvent)
                         seen.Add(name & " " & e.Action.ToString())
                         rows.Add(e.Row)
                     End Sub
        AddHandler t.ChequesTercerosRowChanging, Sub(s, e) record("Changing", e)
        AddHandler t.ChequesTercerosRowChanged, Sub(s, e) record("Changed", e)
        AddHandler t.ChequesTercerosRowDeleting, Sub(s, e) record("Deleting", e)
        AddHandler t.ChequesTercerosRowDeleted, Sub(s, e) record("Deleted", e)

        Dim row = AddCheque(t, "40000001", 150, 7800.0F, #6/15/2026#)
        row.Importe = 7900.0F
        row.Delete()

        ' Each add, field change and delete raises a Changing and then a Changed event, and each
        ' event's Action matches the operation.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub ClonesAndCopiesAsTypedObjects()
        Dim ds As New ChequesTercerosDataSet()
        ' A non-default mode is set so the next assertions can show that Clone carries it over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim original = AddCheque(ds.ChequesTerceros, "50000001", 34, 4100.0F, #7/7/2026#)

        Dim clone = Assert.IsType(Of ChequesTercerosDataSet)(ds.Clone())
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        ' Clone copies the schema but no rows, and the typed property points at the same table as
        ' the Tables collection.
        Assert.Equal(0, clone.ChequesTerceros.Count)
        Assert.Same(clone.Tables("ChequesTerceros"), clone.ChequesTerceros)

        Dim copy = Assert.IsType(Of ChequesTercerosDataSet)(ds.Copy())
        Assert.Equal("50000001", copy.ChequesTerceros.FindById(original.Id).NroCheque)

        Dim tableClone = Assert.IsType(Of ChequesTercerosDataSet.ChequesTercerosDataTable)(ds.ChequesTerceros.Clone())
        ' A cloned table is still typed, and its column properties point at its own columns, so
        ' typed adds work on it.
        Assert.Same(tableClone.Columns("Importe"), tableClone.ImporteColumn)
        Assert.Equal(9100.0F, AddCheque(tableClone, "50000002", 34, 9100.0F, #7/8/2026#).Importe)
    End Sub

    Private Shared Function FilledDataSet(mode As SchemaSerializationMode) As ChequesTercerosDataSet
        Dim ds As New ChequesTercerosDataSet()
        ds.SchemaSerializationMode = mode
        AddCheque(ds.ChequesTerceros, "60000001", 7, 2500.5F, #8/3/2026#)
        ds.ChequesTerceros.AddChequesTercerosRow(NewRequiredOnly(ds.ChequesTerceros, "60000002"))
        Return ds
    End Function

    ''' <summary>
    ''' Compares whole ItemArrays, so DBNull values in the required-only row must survive the round
    ''' trip as well.
    ''' </summary>
    Private Shared Sub AssertSameCheques(expected As ChequesTercerosDataSet, actual As ChequesTercerosDataSet)
        Assert.Equal(expected.ChequesTerceros.Count, actual.ChequesTerceros.Count)
        For Each row As ChequesTercerosDataSet.ChequesTercerosRow In expected.ChequesTerceros
            Assert.Equal(row.ItemArray, actual.ChequesTerceros.FindById(row.Id).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXml()
        Dim ds = FilledDataSet(SchemaSerializationMode.IncludeSchema)
        Dim writer As New StringWriter()
        ds.WriteXml(writer, XmlWriteMode.WriteSchema)
        Dim read As New ChequesTercerosDataSet()
        read.ReadXml(New StringReader(writer.ToString()))
        AssertSameCheques(ds, read)

        Dim serializer As New XmlSerializer(GetType(ChequesTercerosDataSet))
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim source = FilledDataSet(mode)
            writer = New StringWriter()
            serializer.Serialize(writer, source)
            ' Both schema modes are covered, because ExcludeSchema makes the serialized form omit
            ' the schema, which the typed set must then supply.
            AssertSameCheques(source, serializer.Deserialize(New StringReader(writer.ToString())))
        Next

        Dim table As New ChequesTercerosDataSet.ChequesTercerosDataTable()
        Dim cheque = AddCheque(table, "60000003", 191, 830.25F, #8/4/2026#)
        Dim tableSerializer As New XmlSerializer(GetType(ChequesTercerosDataSet.ChequesTercerosDataTable))
        writer = New StringWriter()
        tableSerializer.Serialize(writer, table)
        ' A standalone table serializes on its own, without an enclosing dataset.
        Dim readTable As ChequesTercerosDataSet.ChequesTercerosDataTable = tableSerializer.Deserialize(New StringReader(writer.ToString()))
        Assert.Equal(cheque.ItemArray, readTable.FindById(cheque.Id).ItemArray)

        Dim schemas As New Xml.Schema.XmlSchemaSet()
        ChequesTercerosDataSet.GetTypedDataSetSchema(schemas)
        ChequesTercerosDataSet.GetTypedDataSetSchema(schemas)
        ' The second call does not add the schema a second time, so the set still holds exactly
        ' one schema.
        Assert.Equal(1, schemas.Count)
    End Sub

    <Fact>
    Public Sub RoundTripsThroughBinaryFormatter()
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim source = FilledDataSet(mode)
            Dim stream As New MemoryStream()
            Dim formatter As New BinaryFormatter()
            formatter.Serialize(stream, source)
            ' The stream is rewound so that Deserialize reads from the start, not from the end
            ' where Serialize left it.
            stream.Position = 0
            AssertSameCheques(source, formatter.Deserialize(stream))
        Next
    End Sub
End Class
