''' <summary>
''' xUnit tests for the typed export-records data set. Filled builds the same two-row fixture on
''' every call: one row with all eight values and one with only its key. Each round-trip test
''' serializes a fixture, reads it back and hands the result to AssertSameRecords, which checks it
''' against a fresh fixture. Other tests cover typed access, key lookup, null handling, row events,
''' schema registration and the typed results of Clone, Copy and GetChanges.
''' </summary>
Public Class RegistrosExportacionesDataSetTests

    ''' <summary>
    ''' Fixed keys let a fresh fixture and a deserialized one be matched row for row.
    ''' </summary>
    Private Shared ReadOnly IdLleno As New Guid("11111111-1111-1111-1111-111111111111")
    Private Shared ReadOnly IdVacio As New Guid("22222222-2222-2222-2222-222222222222")
    Private Shared ReadOnly Operador As New Guid("33333333-3333-3333-3333-333333333333")
    Private Shared ReadOnly Desde As New Date(2026, 11, 1)

    ' One record with all eight values, and one with only its Id, added through each Add form.
    Private Shared Function Filled() As RegistrosExportacionesDataSet
        Dim ds As New RegistrosExportacionesDataSet()
        ' With Desde on 1 Nov 2026, FechaHasta is 30 Nov and FechaGeneracion is 1 Dec.
        ds.RegistrosExportaciones.AddRegistrosExportacionesRow(IdLleno, 3, Desde, Desde.AddDays(29), Desde.AddDays(30), 7, Operador, "PC-01")
        Dim row = ds.RegistrosExportaciones.NewRegistrosExportacionesRow()
        row.Id = IdVacio
        ' Every column but Id is left DBNull, which the null tests rely on.
        ds.RegistrosExportaciones.AddRegistrosExportacionesRow(row)
        Return ds
    End Function

    ''' <summary>
    ''' Rows are matched by key rather than position, so row order after a round trip doesn't
    ''' matter. ItemArray also compares the DBNull values of the empty row. An unknown key makes
    ''' FindById return Nothing, and the test then fails on ItemArray.
    ''' </summary>
    Private Shared Sub AssertSameRecords(table As RegistrosExportacionesDataSet.RegistrosExportacionesDataTable)
        Dim expected = Filled().RegistrosExportaciones
        Assert.Equal(expected.Count, table.Count)
        For Each row As RegistrosExportacionesDataSet.RegistrosExportacionesRow In table
            Assert.Equal(expected.FindById(row.Id).ItemArray, row.ItemArray)
        Next
    End Sub

    Private Shared Function BinaryRoundTrip(graph As Object) As Object
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, graph)
            ' Serialize leaves the stream at its end, so it must be rewound before Deserialize
            ' reads it.
            stream.Position = 0
            Return formatter.Deserialize(stream)
        End Using
    End Function

    <Fact>
    Public Sub Fill_ReadsRecordsBackThroughTypedMembers()
        Dim table = Filled().RegistrosExportaciones
        Assert.Equal(2, table.Count)
        ' The indexer follows insertion order, so row 0 is the full record.
        Dim row = table(0)
        Assert.Equal(IdLleno, row.Id)
        Assert.Equal(3, row.SucursalExportacion_Id)
        Assert.Equal(Desde, row.FechaDesde)
        Assert.Equal(Desde.AddDays(29), row.FechaHasta)
        Assert.Equal(Desde.AddDays(30), row.FechaGeneracion)
        Assert.Equal(7, row.Sucursal_Id)
        Assert.Equal(Operador, row.Operador_id)
        Assert.Equal("PC-01", row.PC)
        Dim ids As New List(Of Guid)
        For Each listed As RegistrosExportacionesDataSet.RegistrosExportacionesRow In table
            ids.Add(listed.Id)
        Next
        Assert.Equal({IdLleno, IdVacio}, ids)
    End Sub

    <Fact>
    Public Sub FindById_FindsByKeyAndDuplicateIdIsRefused()
        Dim table = Filled().RegistrosExportaciones
        Assert.Equal("PC-01", table.FindById(IdLleno).PC)
        ' An unknown key yields Nothing rather than an exception.
        Assert.Null(table.FindById(Guid.NewGuid()))
        ' Id is the primary key, so a second row with IdLleno is refused and the count stays at 2.
        Assert.Throws(Of ConstraintException)(
            Sub() table.AddRegistrosExportacionesRow(IdLleno, 4, Desde, Desde, Desde, 8, Operador, "PC-02"))
        Assert.Equal(2, table.Count)
    End Sub

    <Fact>
    Public Sub EmptyFields_AreReportedAndThrowWhenRead()
        Dim table = Filled().RegistrosExportaciones
        Dim empty = table.FindById(IdVacio)
        Assert.True(empty.IsFechaDesdeNull())
        ' Reading a DBNull column through its typed property throws StrongTypingException.
        ' Console.WriteLine just gives the getter a statement to run in.
        Assert.Throws(Of StrongTypingException)(Sub() Console.WriteLine(empty.FechaDesde))
        Dim full = table.FindById(IdLleno)
        Assert.False(full.IsPCNull())
        full.SetPCNull()
        Assert.True(full.IsPCNull())
        Assert.Throws(Of StrongTypingException)(Sub() Console.WriteLine(full.PC))
    End Sub

    <Fact>
    Public Sub RemoveRow_TypedEventsCarryRowAndAction()
        Dim table = Filled().RegistrosExportaciones
        ' Accepting first makes the rows Unchanged, so the events below come only from the edit
        ' and the removal.
        table.AcceptChanges()
        Dim row = table.FindById(IdLleno)
        Dim seen As New List(Of String)
        Dim record = Sub(name As String, e As RegistrosExportacionesDataSet.RegistrosExportacionesRowChangeEvent)
                         ' Every event must carry the very row object being changed.
                         Assert.Same(row, e.Row)
                         seen.Add(name & " " & e.Action.ToString())
                     End Sub
        AddHandler table.RegistrosExportacionesRowChanging, Sub(s, e) record("Changing", e)
        AddHandler table.RegistrosExportacionesRowChanged, Sub(s, e) record("Changed", e)
        AddHandler table.RegistrosExportacionesRowDeleting, Sub(s, e) record("Deleting", e)
        AddHandler table.RegistrosExportacionesRowDeleted, Sub(s, e) record("Deleted", e)
        row.PC = "PC-02"
        table.RemoveRegistrosExportacionesRow(row)
        ' The expected list shows the removal as a delete followed by a commit, after the ordinary
        ' change events for PC.
        Assert.Equal({"Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete", "Changing Commit", "Changed Commit"}, seen)
        Assert.Equal(1, table.Count)
        Assert.Null(table.FindById(IdLleno))
    End Sub

    <Fact>
    Public Sub XmlFile_WriteWithSchemaAndReadBack()
        Dim path = IO.Path.GetTempFileName()
        Try
            Filled().WriteXml(path, XmlWriteMode.WriteSchema)
            Dim read As New RegistrosExportacionesDataSet()
            ' ReadXml picks up the inline schema written above. The temp file is deleted in
            ' Finally even when an assertion fails.
            read.ReadXml(path)
            AssertSameRecords(read.RegistrosExportaciones)
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializer_RoundTripInEitherSchemaMode(mode As SchemaSerializationMode)
        Dim ds = Filled()
        ' Both modes must give back the same records through XmlSerializer.
        ds.SchemaSerializationMode = mode
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(RegistrosExportacionesDataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Dim read = CType(serializer.Deserialize(New StringReader(writer.ToString())), RegistrosExportacionesDataSet)
        AssertSameRecords(read.RegistrosExportaciones)
    End Sub

    <Fact>
    Public Sub TypedSchemas_AddTheDataSetSchemaOnce()
        Dim xs As New Xml.Schema.XmlSchemaSet()
        RegistrosExportacionesDataSet.GetTypedDataSetSchema(xs)
        ' A second call must not add the data set's schema again, so the set holds one.
        RegistrosExportacionesDataSet.GetTypedDataSetSchema(xs)
        Dim tableType = RegistrosExportacionesDataSet.RegistrosExportacionesDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains("http://tempuri.org/RegistrosExportacionesDataSet.xsd"))
        ' The table schema carries an attribute fixed to the typed table's name.
        Assert.Contains(tableType.Attributes.Cast(Of Xml.Schema.XmlSchemaAttribute)(), Function(a) a.FixedValue = "RegistrosExportacionesDataTable")
    End Sub

    <Fact>
    Public Sub BinaryFormatter_RoundTripsDataSetAndTableAlone()
        Dim ds = Filled()
        AssertSameRecords(CType(BinaryRoundTrip(ds), RegistrosExportacionesDataSet).RegistrosExportaciones)
        ' The table alone must also survive the binary round trip.
        AssertSameRecords(CType(BinaryRoundTrip(ds.RegistrosExportaciones), RegistrosExportacionesDataSet.RegistrosExportacionesDataTable))
    End Sub

    <Fact>
    Public Sub CloneCopyGetChanges_GiveTypedDataSets()
        Dim ds = Filled()
        ' Clone copies structure only, while Copy below also copies the rows.
        Assert.Equal(0, Assert.IsType(Of RegistrosExportacionesDataSet)(ds.Clone()).RegistrosExportaciones.Count)
        AssertSameRecords(Assert.IsType(Of RegistrosExportacionesDataSet)(ds.Copy()).RegistrosExportaciones)
        ds.AcceptChanges()
        ds.RegistrosExportaciones.FindById(IdVacio).PC = "PC-09"
        ' After AcceptChanges, only the edited IdVacio row is pending, so GetChanges returns one
        ' row with PC-09.
        Dim changes = Assert.IsType(Of RegistrosExportacionesDataSet)(ds.GetChanges())
        Assert.Equal(1, changes.RegistrosExportaciones.Count)
        Assert.Equal("PC-09", changes.RegistrosExportaciones(0).PC)
    End Sub

End Class
