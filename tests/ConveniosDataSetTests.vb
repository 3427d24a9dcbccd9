' One test for each job of the typed dataset, used as a caller of the library would use it.
Public Class ConveniosDataSetTests

    ''' <summary>
    ''' Fixed Guid used as both operator ids in every sample row, so the assertions can compare
    ''' against a known value instead of a fresh random one.
    ''' </summary>
    Private Shared ReadOnly Operador As System.Guid = New System.Guid("11111111-2222-3333-4444-555555555555")

    Private Shared Sub AddTwoConvenios(table As ConveniosDataSet.ConveniosDataTable)
        ' The fifth argument fills FechaAlta, which the edit test expects to read back as
        ' #1/2/2026#; the last four arguments are modification data.
        table.AddConveniosRow(1, "Norte", #1/1/2026#, #12/31/2026#, #1/2/2026#, Operador, 7, #1/3/2026#, Operador, 8)
        table.AddConveniosRow(2, "Sur", #2/1/2026#, #11/30/2026#, #2/2/2026#, Operador, 9, #2/3/2026#, Operador, 9)
    End Sub

    ''' <summary>
    ''' Builds a fresh dataset for each test, so one test's edits never reach another.
    ''' </summary>
    Private Shared Function TwoConvenios() As ConveniosDataSet
        Dim ds As New ConveniosDataSet()
        AddTwoConvenios(ds.Convenios)
        Return ds
    End Function

    ''' <summary>
    ''' Round-trip tests share this check, which covers the row count plus string, date and Guid
    ''' values. A copy that lost a column type or a row would fail here.
    ''' </summary>
    Private Shared Sub AssertTwoConvenios(table As ConveniosDataSet.ConveniosDataTable)
        Assert.Equal(2, table.Count)
        Assert.Equal("Norte", table.FindByConvenioId(1).ConvenioNombre)
        Assert.Equal(#12/31/2026#, table.FindByConvenioId(1).ConvenioFechaFin)
        Assert.Equal(Operador, table.FindByConvenioId(2).OperadorAltaId)
        Assert.Equal("Sur", table.FindByConvenioId(2).ConvenioNombre)
    End Sub

    <Fact>
    Public Sub HoldsConveniosUnderTheTableRules()
        Dim ds = TwoConvenios()
        ' NewConveniosRow gives a detached row. Only the id, name and dates are set, so adding it
        ' shows the audit columns accept nulls.
        Dim row = ds.Convenios.NewConveniosRow()
        row.ConvenioId = 3
        row.ConvenioNombre = "Este"
        row.ConvenioFechaInicio = #3/1/2026#
        row.ConvenioFechaFin = #3/31/2026#
        ds.Convenios.AddConveniosRow(row)
        Assert.Equal(3, ds.Convenios.Count)
        Assert.Same(row, ds.Convenios.FindByConvenioId(3))

        ' Id 1 already exists, and ConvenioId is the primary key, so the add is rejected.
        Assert.Throws(Of ConstraintException)(
            Sub() ds.Convenios.AddConveniosRow(1, "Otro", #1/1/2026#, #1/2/2026#, #1/1/2026#, Operador, 1, #1/1/2026#, Operador, 1))
        ' The same row as above but without ConvenioNombre, so the table refuses a null name.
        Dim sinNombre = ds.Convenios.NewConveniosRow()
        sinNombre.ConvenioId = 4
        sinNombre.ConvenioFechaInicio = #4/1/2026#
        sinNombre.ConvenioFechaFin = #4/30/2026#
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Convenios.AddConveniosRow(sinNombre))
        ' Both failed adds left the table at three rows, so a rejected row is never half-inserted.
        Assert.Equal(3, ds.Convenios.Count)
    End Sub

    <Fact>
    Public Sub FindsAConvenioById()
        Dim ds = TwoConvenios()
        Assert.Equal("Sur", ds.Convenios.FindByConvenioId(2).ConvenioNombre)
        ' A missing key gives Nothing rather than an exception, so callers must check the result.
        Assert.Null(ds.Convenios.FindByConvenioId(99))
    End Sub

    <Fact>
    Public Sub ReadsAndEditsFieldsAndNullAuditFields()
        Dim row = TwoConvenios().Convenios.FindByConvenioId(1)
        row.ConvenioNombre = "Norte II"
        row.SucursalModificacionId = 12
        Assert.Equal("Norte II", row.ConvenioNombre)
        Assert.Equal(12, row.SucursalModificacionId)
        Assert.Equal(#1/2/2026#, row.FechaAlta)

        ' The audit fields can hold nulls, but the typed getter throws StrongTypingException,
        ' naming the column in quotes, instead of returning a default.
        Assert.False(row.IsFechaAltaNull())
        row.SetFechaAltaNull()
        Assert.True(row.IsFechaAltaNull())
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() row.FechaAlta)
        Assert.Contains("'FechaAlta'", ex.Message)

        row.SetOperadorModificacionIdNull()
        Assert.True(row.IsOperadorModificacionIdNull())
        Assert.Contains("'OperadorModificacionId'", Assert.Throws(Of StrongTypingException)(Function() row.OperadorModificacionId).Message)
        ' Assigning a value through the typed setter clears the null state again.
        row.OperadorModificacionId = Operador
        Assert.False(row.IsOperadorModificacionIdNull())
        Assert.Equal(Operador, row.OperadorModificacionId)
    End Sub

    <Fact>
    Public Sub RemovesAConvenio()
        Dim ds = TwoConvenios()
        ' Removing the row takes it out of the table entirely, so the remaining row moves to index
        ' 0 and enumeration yields only id 2.
        ds.Convenios.RemoveConveniosRow(ds.Convenios.FindByConvenioId(1))
        Assert.Equal(1, ds.Convenios.Count)
        Assert.Equal(2, ds.Convenios(0).ConvenioId)
        Dim ids As New List(Of Integer)
        For Each row As ConveniosDataSet.ConveniosRow In ds.Convenios
            ids.Add(row.ConvenioId)
        Next
        Assert.Equal({2}, ids)
        Assert.Null(ds.Convenios.FindByConvenioId(1))
    End Sub

    <Fact>
    Public Sub TellsOfChangesWithTheTypedRow()
        Dim ds = TwoConvenios()
        Dim seen As New List(Of String)
        ' Each typed event exposes e.Row as a ConveniosRow, so handlers read columns without
        ' casts.
        AddHandler ds.Convenios.ConveniosRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.ConvenioId)
        AddHandler ds.Convenios.ConveniosRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.ConvenioNombre)
        AddHandler ds.Convenios.ConveniosRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.ConvenioId)
        AddHandler ds.Convenios.ConveniosRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString() & " " & e.Row.RowState.ToString())

        Dim row = ds.Convenios.AddConveniosRow(3, "Este", #3/1/2026#, #3/31/2026#, #3/2/2026#, Operador, 1, #3/3/2026#, Operador, 1)
        row.ConvenioNombre = "Oeste"
        ' The row was never accepted, so it is still in the Added state; Delete removes it
        ' outright, and the Deleted event sees it as Detached.
        row.Delete()
        Assert.Equal({"Changing Add 3", "Changed Add Este", "Changing Change 3", "Changed Change Oeste",
                      "Deleting Delete 3", "Deleted Delete Detached"}, seen)
    End Sub

    <Fact>
    Public Sub SavesAndLoadsAsXml()
        Dim stream As New MemoryStream()
        TwoConvenios().WriteXml(stream)
        ' Rewinds the stream so ReadXml starts at the first byte written.
        stream.Position = 0
        Dim loaded As New ConveniosDataSet()
        loaded.ReadXml(stream)
        AssertTwoConvenios(loaded.Convenios)

        AssertTwoConvenios(XmlSerializerRoundTrip(TwoConvenios()).Convenios)
        ' A table created without a dataset must also survive XmlSerializer on its own.
        Dim alone As New ConveniosDataSet.ConveniosDataTable()
        AddTwoConvenios(alone)
        AssertTwoConvenios(XmlSerializerRoundTrip(alone))
    End Sub

    ''' <summary>
    ''' Serializes to a string and reads it back with a serializer built for the same type T.
    ''' </summary>
    Private Shared Function XmlSerializerRoundTrip(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, value)
        Return CType(serializer.Deserialize(New StringReader(writer.ToString())), T)
    End Function

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema, SerializationFormat.Xml)>
    <InlineData(SchemaSerializationMode.ExcludeSchema, SerializationFormat.Xml)>
    <InlineData(SchemaSerializationMode.IncludeSchema, SerializationFormat.Binary)>
    Public Sub RoundTripsThroughBinaryFormatter(mode As SchemaSerializationMode, format As SerializationFormat)
        Dim ds = TwoConvenios()
        ' With ExcludeSchema the schema is not written, so deserializing depends on the typed
        ' class rebuilding its own table.
        ds.SchemaSerializationMode = mode
        ds.RemotingFormat = format
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        stream.Position = 0
        AssertTwoConvenios(CType(formatter.Deserialize(stream), ConveniosDataSet).Convenios)
    End Sub

    <Fact>
    Public Sub CopiesWithRowsAndClonesWithoutThem()
        Dim ds = TwoConvenios()
        ' Copy brings the rows along; Clone below keeps the schema, including the primary key, but
        ' no rows.
        AssertTwoConvenios(CType(ds.Copy(), ConveniosDataSet).Convenios)

        Dim clone = CType(ds.Clone(), ConveniosDataSet)
        Assert.Equal(0, clone.Convenios.Count)
        Assert.Equal({clone.Convenios.ConvenioIdColumn}, clone.Convenios.PrimaryKey)
        AddTwoConvenios(clone.Convenios)
        AssertTwoConvenios(clone.Convenios)
    End Sub

    <Fact>
    Public Sub PublishesTheSchemaOnce()
        Dim xs As New XmlSchemaSet()
        Assert.NotNull(ConveniosDataSet.GetTypedDataSetSchema(xs))
        ' The first call adds exactly one schema under the dataset's namespace.
        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains("http://tempuri.org/ConveniosDataSet.xsd"))
        ' Calling again, and asking for the table schema, must not add a second schema to the set.
        ' The count stays 1, and the table type carries two attributes.
        ConveniosDataSet.GetTypedDataSetSchema(xs)
        Dim tableType = ConveniosDataSet.ConveniosDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Count)
        Assert.Equal(2, tableType.Attributes.Count)
    End Sub
End Class
