''' <summary>
''' Exercises the OrdenesPagoDataSet typed dataset, adding rows either through the full-argument
''' AddOrdenesPagoRow or as detached NewOrdenesPagoRow rows. It covers lookup and removal by Id, and
''' checks that a missing required value or a repeated Id raises an exception without changing the
''' row count. RequiredRow fills only the six required values and can skip one by name, so a single
''' theory covers each. Other tests check null handling on optional columns, the order and row of
''' typed change events, and schemas being added once. They also check that XML, XmlSerializer,
''' BinaryFormatter, Clone and Copy all give back typed rows.
''' </summary>
Public Class OrdenesPagoDataSetTests

    Private Shared ReadOnly Dia As New Date(2026, 3, 15)

    ' An order with every one of the 26 values, through the generated AddOrdenesPagoRow.
    Private Shared Function AddOrden(table As OrdenesPagoDataSet.OrdenesPagoDataTable, id As Guid, importe As Decimal) As OrdenesPagoDataSet.OrdenesPagoRow
        Return table.AddOrdenesPagoRow(id, 1, Dia, "LCN-1", "A", "0001-00000042", 3, Guid.NewGuid(), "Alquiler", True, 2, 7, 1, Dia,
                                       importe, 0D, importe, 0D, Dia, Guid.NewGuid(), 1, Dia, Guid.NewGuid(), Dia, Guid.NewGuid(), 1)
    End Function

    ' A detached row with the required values set, but for the one named in skip.
    Private Shared Function RequiredRow(table As OrdenesPagoDataSet.OrdenesPagoDataTable, skip As String) As OrdenesPagoDataSet.OrdenesPagoRow
        Dim row = table.NewOrdenesPagoRow()
        If skip <> "Id" Then row.Id = Guid.NewGuid()
        If skip <> "SucursalId" Then row.SucursalId = 1
        If skip <> "Fecha" Then row.Fecha = Dia
        If skip <> "ProveedorId" Then row.ProveedorId = Guid.NewGuid()
        If skip <> "SubTotal" Then row.SubTotal = 100D
        If skip <> "Importe" Then row.Importe = 121D
        Return row
    End Function

    <Fact>
    Public Sub RecordsOrdersAndReadsThemBack()
        Dim ds As New OrdenesPagoDataSet()
        Dim first = Guid.NewGuid()
        AddOrden(ds.OrdenesPago, first, 250.5D)

        Dim row = RequiredRow(ds.OrdenesPago, "")
        row.Concepto = "Luz"
        ds.OrdenesPago.AddOrdenesPagoRow(row)

        Assert.Equal(2, ds.OrdenesPago.Count)
        Dim read = ds.OrdenesPago(0)
        Assert.Equal(first, read.Id)
        Assert.Equal("0001-00000042", read.NumeroComprobante)
        Assert.True(read.RegistraIVACompra)
        Assert.Equal(250.5D, read.Importe)
        Assert.Equal(Dia, read.FechaAlta)
        Assert.Equal(1, read.SucursalModificacionId)
        Assert.Same(row, ds.OrdenesPago(1))
        Assert.Equal("Luz", ds.OrdenesPago(1).Concepto)

        Dim total = 0D
        For Each orden As OrdenesPagoDataSet.OrdenesPagoRow In ds.OrdenesPago
            total += orden.Importe
        Next
        Assert.Equal(371.5D, total)
    End Sub

    <Fact>
    Public Sub FindsAndRemovesAnOrderById()
        Dim ds As New OrdenesPagoDataSet()
        Dim id = Guid.NewGuid()
        Dim row = AddOrden(ds.OrdenesPago, id, 10D)
        AddOrden(ds.OrdenesPago, Guid.NewGuid(), 20D)

        Assert.Same(row, ds.OrdenesPago.FindById(id))
        Assert.Null(ds.OrdenesPago.FindById(Guid.NewGuid()))

        ds.OrdenesPago.RemoveOrdenesPagoRow(row)
        Assert.Null(ds.OrdenesPago.FindById(id))
        Assert.Equal(1, ds.OrdenesPago.Count)
    End Sub

    <Theory>
    <InlineData("Id")>
    <InlineData("SucursalId")>
    <InlineData("Fecha")>
    <InlineData("ProveedorId")>
    <InlineData("SubTotal")>
    <InlineData("Importe")>
    Public Sub RefusesAnOrderThatLacksARequiredValue(column As String)
        Dim ds As New OrdenesPagoDataSet()
        AddOrden(ds.OrdenesPago, Guid.NewGuid(), 10D)
        ds.OrdenesPago.AddOrdenesPagoRow(RequiredRow(ds.OrdenesPago, ""))

        Dim ex = Assert.Throws(Of NoNullAllowedException)(Sub() ds.OrdenesPago.AddOrdenesPagoRow(RequiredRow(ds.OrdenesPago, column)))
        Assert.Contains(column, ex.Message)
        Assert.Equal(2, ds.OrdenesPago.Count)
    End Sub

    <Fact>
    Public Sub RefusesARepeatedId()
        Dim ds As New OrdenesPagoDataSet()
        Dim id = Guid.NewGuid()
        AddOrden(ds.OrdenesPago, id, 10D)

        Assert.Throws(Of ConstraintException)(Sub() AddOrden(ds.OrdenesPago, id, 20D))
        Assert.Equal(1, ds.OrdenesPago.Count)
        Assert.Equal(10D, ds.OrdenesPago.FindById(id).Importe)
    End Sub

    <Fact>
    Public Sub OptionalValuesCanBeNull()
        Dim ds As New OrdenesPagoDataSet()
        Dim row = AddOrden(ds.OrdenesPago, Guid.NewGuid(), 10D)
        Assert.False(row.IsFechaAnulacionNull())

        row.SetFechaAnulacionNull()
        Assert.True(row.IsFechaAnulacionNull())
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() row.FechaAnulacion)
        Assert.Contains("'FechaAnulacion'", ex.Message)

        Dim fresh = RequiredRow(ds.OrdenesPago, "")
        ds.OrdenesPago.AddOrdenesPagoRow(fresh)
        Assert.True(fresh.IsConceptoNull())
        ex = Assert.Throws(Of StrongTypingException)(Function() fresh.Concepto)
        Assert.Contains("'Concepto'", ex.Message)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds As New OrdenesPagoDataSet()
        Dim table = ds.OrdenesPago
        Dim seen As New List(Of (Name As String, Args As OrdenesPagoDataSet.OrdenesPagoRowChangeEvent))
        AddHandler table.OrdenesPagoRowChanging, Sub(s, e) seen.Add(("Changing", e))
        AddHandler table.OrdenesPagoRowChanged, Sub(s, e) seen.Add(("Changed", e))
        AddHandler table.OrdenesPagoRowDeleting, Sub(s, e) seen.Add(("Deleting", e))
        AddHandler table.OrdenesPagoRowDeleted, Sub(s, e) seen.Add(("Deleted", e))

        Dim row = AddOrden(table, Guid.NewGuid(), 10D)
        row.Importe = 12D
        row.Delete()

        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"},
                     seen.Select(Function(x) x.Name & " " & x.Args.Action.ToString()))
        Assert.All(seen, Sub(x) Assert.Same(row, x.Args.Row))
    End Sub

    <Fact>
    Public Sub WriteXmlThenReadXmlGivesTypedRows()
        Dim ds As New OrdenesPagoDataSet()
        Dim id = Guid.NewGuid()
        AddOrden(ds.OrdenesPago, id, 99.99D).SetConceptoNull()
        Dim text As New StringWriter()
        ds.WriteXml(text, XmlWriteMode.WriteSchema)

        Dim back As New OrdenesPagoDataSet()
        back.ReadXml(New StringReader(text.ToString()))

        Dim row = back.OrdenesPago.FindById(id)
        Assert.Equal(99.99D, row.Importe)
        Assert.True(row.IsConceptoNull())
    End Sub

    Private Shared Function ViaXmlSerializer(ds As OrdenesPagoDataSet) As OrdenesPagoDataSet
        Dim serializer As New XmlSerializer(GetType(OrdenesPagoDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        Return CType(serializer.Deserialize(New StringReader(text.ToString())), OrdenesPagoDataSet)
    End Function

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripGivesTypedRows(mode As SchemaSerializationMode)
        Dim ds As New OrdenesPagoDataSet()
        ds.SchemaSerializationMode = mode
        Dim id = Guid.NewGuid()
        AddOrden(ds.OrdenesPago, id, 42D)

        Dim back = ViaXmlSerializer(ds)

        Assert.Equal(1, back.OrdenesPago.Count)
        Assert.Equal(42D, back.OrdenesPago.FindById(id).Importe)
    End Sub

    <Fact>
    Public Sub TypedSchemasAreAddedOnce()
        Dim xs As New XmlSchemaSet()
        OrdenesPagoDataSet.GetTypedDataSetSchema(xs)
        OrdenesPagoDataSet.GetTypedDataSetSchema(xs)
        Dim tableType = OrdenesPagoDataSet.OrdenesPagoDataTable.GetTypedTableSchema(xs)
        OrdenesPagoDataSet.OrdenesPagoDataTable.GetTypedTableSchema(xs)

        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains("http://tempuri.org/OrdenesPagoDataSet.xsd"))
        Dim typeName = tableType.Attributes.Cast(Of XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName")
        Assert.Equal("OrdenesPagoDataTable", typeName.FixedValue)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema, SerializationFormat.Xml)>
    <InlineData(SchemaSerializationMode.ExcludeSchema, SerializationFormat.Xml)>
    <InlineData(SchemaSerializationMode.IncludeSchema, SerializationFormat.Binary)>
    Public Sub BinaryFormatterRoundTripGivesTypedDataSet(mode As SchemaSerializationMode, format As SerializationFormat)
        Dim ds As New OrdenesPagoDataSet()
        ds.SchemaSerializationMode = mode
        ds.RemotingFormat = format
        Dim id = Guid.NewGuid()
        AddOrden(ds.OrdenesPago, id, 7.5D)
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        stream.Position = 0

        Dim back = CType(formatter.Deserialize(stream), OrdenesPagoDataSet)

        Assert.Equal(7.5D, back.OrdenesPago.FindById(id).Importe)
    End Sub

    <Fact>
    Public Sub CloneAndCopyStayTyped()
        Dim ds As New OrdenesPagoDataSet()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim id = Guid.NewGuid()
        AddOrden(ds.OrdenesPago, id, 5D)

        Dim clone = CType(ds.Clone(), OrdenesPagoDataSet)
        Assert.Equal(0, clone.OrdenesPago.Count)
        Assert.Same(clone.OrdenesPago.Columns("Importe"), clone.OrdenesPago.ImporteColumn)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)

        Dim copy = CType(ds.Copy(), OrdenesPagoDataSet)
        Assert.Equal(5D, copy.OrdenesPago.FindById(id).Importe)

        Dim table = CType(ds.OrdenesPago.Clone(), OrdenesPagoDataSet.OrdenesPagoDataTable)
        table.ImportRow(ds.OrdenesPago(0))
        Assert.Equal(5D, table.FindById(id).Importe)
    End Sub

End Class
