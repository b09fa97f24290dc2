Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports Xunit

''' <summary>
''' Tests for the typed batch data set: keys, required columns, typed access, nulls, row events,
''' cloning, and the XML and binary round trips.
''' </summary>
Public Class LoteFacturaDataSetTests

    ''' <summary>
    ''' One shared operator GUID fills every Guid column, so values read back can be compared with
    ''' Assert.Equal.
    ''' </summary>
    Private Shared ReadOnly Operador As Guid = New Guid("0f8fad5b-d9cb-469f-a165-70867728950e")

    ''' <summary>
    ''' Uses the column-value overload without a NroLote, in the order SucursalLote, OperadorLote,
    ''' Tipo, PtoVenta, NroDesde, NroHasta, NroActual, Estado, FechaAlta, SucursalAltaId,
    ''' OperadorAltaId, FechaModificacion, SucursalModificacionId, OperadorModificacionId. Most
    ''' numeric values differ, so a swapped argument shows up in later asserts.
    ''' </summary>
    Private Shared Function AddLote(ByVal ds As LoteFacturaDataSet, ByVal ptoVenta As Integer) As LoteFacturaDataSet.LoteFacturaRow
        Return ds.LoteFactura.AddLoteFacturaRow(1, Operador, "A", ptoVenta, 1, 500, 10, 1, New Date(2026, 12, 1), 2, Operador, New Date(2026, 12, 2), 3, Operador)
    End Function

    <Fact>
    Public Sub HoldsBatchesNumberedDownwardAndRefusesMissingRequiredColumns()
        Dim ds As New LoteFacturaDataSet()
        Assert.Same(ds.LoteFactura, ds.Tables("LoteFactura"))
        Dim first = AddLote(ds, 4)
        ' This row is built with NewLoteFacturaRow and set field by field, to show that this path
        ' gets a key as well.
        Dim second = ds.LoteFactura.NewLoteFacturaRow()
        second.SucursalLote = 1 : second.OperadorLote = Operador : second.Tipo = "B" : second.PtoVenta = 5
        second.NroDesde = 1 : second.NroHasta = 100 : second.Estado = 0
        ds.LoteFactura.AddLoteFacturaRow(second)
        ' Keys start at -1 and go down by one for each added row, whichever way the row was built.
        Assert.Equal(-1, first.NroLote)
        Assert.Equal(-2, second.NroLote)
        ' SucursalLote is never set here, so it stays null and the table refuses the row.
        Dim noSucursal = ds.LoteFactura.NewLoteFacturaRow()
        noSucursal.OperadorLote = Operador : noSucursal.Tipo = "B" : noSucursal.PtoVenta = 6
        noSucursal.NroDesde = 1 : noSucursal.NroHasta = 100 : noSucursal.Estado = 0
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.LoteFactura.AddLoteFacturaRow(noSucursal))
        ' Tipo is the only reference argument given as Nothing, so it becomes null and the add
        ' fails. A Nothing passed for a Date parameter becomes the default date, not a null.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.LoteFactura.AddLoteFacturaRow(1, Operador, Nothing, 1, 1, 2, 1, 1, Nothing, 1, Operador, Nothing, 1, Operador))
        ' Neither failed add leaves a row behind.
        Assert.Equal(2, ds.LoteFactura.Count)
    End Sub

    <Fact>
    Public Sub LooksUpBatches()
        Dim ds As New LoteFacturaDataSet()
        AddLote(ds, 4)
        Dim second = AddLote(ds, 5)
        Assert.Same(second, ds.LoteFactura.FindByNroLote(-2))
        ' A key that is not present gives Nothing rather than an exception.
        Assert.Null(ds.LoteFactura.FindByNroLote(7))
        ' The indexer works by position in insertion order, and enumeration gives typed rows in
        ' that same order.
        Assert.Same(second, ds.LoteFactura(1))
        Assert.Equal(2, ds.LoteFactura.Count)
        Dim puntos As New List(Of Integer)
        For Each row As LoteFacturaDataSet.LoteFacturaRow In ds.LoteFactura
            puntos.Add(row.PtoVenta)
        Next
        Assert.Equal({4, 5}, puntos)
    End Sub

    <Fact>
    Public Sub TypedFieldsGiveBackWhatWasSetAndOptionalColumnsTakeNulls()
        Dim ds As New LoteFacturaDataSet()
        Dim row = AddLote(ds, 4)
        ' Each value set by AddLote reads back from its own typed property.
        Assert.Equal({1, 4, 1, 500, 10, 1, 2, 3}, {row.SucursalLote, row.PtoVenta, row.NroDesde, row.NroHasta, row.NroActual, row.Estado, row.SucursalAltaId, row.SucursalModificacionId})
        Assert.Equal("A", row.Tipo)
        Assert.Equal({Operador, Operador, Operador}, {row.OperadorLote, row.OperadorAltaId, row.OperadorModificacionId})
        Assert.Equal({New Date(2026, 12, 1), New Date(2026, 12, 2)}, {row.FechaAlta, row.FechaModificacion})
        ' These seven columns take DBNull. CallByName reaches each column's Is...Null and
        ' Set...Null pair by name, so one loop covers them all.
        For Each column In {"NroActual", "FechaAlta", "SucursalAltaId", "OperadorAltaId", "FechaModificacion", "SucursalModificacionId", "OperadorModificacionId"}
            Assert.False(CBool(CallByName(row, "Is" & column & "Null", CallType.Method)))
            CallByName(row, "Set" & column & "Null", CallType.Method)
            Assert.True(CBool(CallByName(row, "Is" & column & "Null", CallType.Method)))
            ' Once the column is null, its typed getter throws StrongTypingException with a
            ' message naming the column and the table.
            Dim e = Assert.Throws(Of StrongTypingException)(Sub() CallByName(row, column, CallType.Get))
            Assert.Equal("The value for column '" & column & "' in table 'LoteFactura' is DBNull.", e.Message)
        Next
    End Sub

    <Fact>
    Public Sub RemovesRowsAndRaisesTypedRowEvents()
        Dim ds As New LoteFacturaDataSet()
        Dim table = ds.LoteFactura
        Dim seen As New List(Of Tuple(Of String, DataRowAction, LoteFacturaDataSet.LoteFacturaRow))
        ' Makes one handler per event name that logs that name, the action and the typed row.
        Dim record = Function(name As String) New LoteFacturaDataSet.LoteFacturaRowChangeEventHandler(Sub(s, e) seen.Add(Tuple.Create(name, e.Action, e.Row)))
        AddHandler table.LoteFacturaRowChanging, record("Changing")
        AddHandler table.LoteFacturaRowChanged, record("Changed")
        AddHandler table.LoteFacturaRowDeleting, record("Deleting")
        AddHandler table.LoteFacturaRowDeleted, record("Deleted")
        Dim row = AddLote(ds, 4)
        ' Changing a field of a row already in the table raises the Change pair of events.
        row.NroActual = 11
        table.RemoveLoteFacturaRow(row)
        Assert.Equal(0, table.Count)
        Assert.All(seen, Sub(t) Assert.Same(row, t.Item3))
        ' The expected order is Changing and Changed for the add, then for the field change, then
        ' Deleting and Deleted for the removal.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen.Select(Function(t) t.Item1 & " " & t.Item2.ToString()))
    End Sub

    <Fact>
    Public Sub ClonesWithoutRowsAndCopiesWithRows()
        Dim ds As New LoteFacturaDataSet()
        ' ExcludeSchema is set first, so the clone can be checked for carrying the mode.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        AddLote(ds, 4)
        ' Clone copies structure only, and the clone's typed LoteFactura property points at its
        ' own table.
        Dim clone = Assert.IsType(Of LoteFacturaDataSet)(ds.Clone())
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        Assert.Same(clone.Tables("LoteFactura"), clone.LoteFactura)
        Assert.Equal(0, clone.LoteFactura.Count)
        Dim tableClone = Assert.IsType(Of LoteFacturaDataSet.LoteFacturaDataTable)(ds.LoteFactura.Clone())
        Assert.Same(tableClone.Columns("Tipo"), tableClone.TipoColumn)
        Assert.Equal(0, tableClone.Count)
        ' Copy brings the rows as new objects with their keys, so -1 is still found.
        Dim copy = Assert.IsType(Of LoteFacturaDataSet)(ds.Copy())
        Assert.Equal(4, copy.LoteFactura.FindByNroLote(-1).PtoVenta)
        Assert.NotSame(ds.LoteFactura(0), copy.LoteFactura(0))
    End Sub

    <Fact>
    Public Sub WritesAndReadsXmlWithSchema()
        Dim ds As New LoteFacturaDataSet()
        ' FechaModificacion is nulled to check that a null comes back through XML.
        AddLote(ds, 4).SetFechaModificacionNull()
        Dim xml As New StringWriter()
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim back As New LoteFacturaDataSet()
        back.ReadXml(New StringReader(xml.ToString()))
        Dim row = back.LoteFactura.FindByNroLote(-1)
        Assert.Equal({4, 10}, {row.PtoVenta, row.NroActual})
        Assert.Equal(Operador, row.OperadorAltaId)
        Assert.True(row.IsFechaModificacionNull())
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub GoesThroughXmlSerializer(ByVal mode As SchemaSerializationMode)
        Dim ds As New LoteFacturaDataSet()
        ds.SchemaSerializationMode = mode
        AddLote(ds, 4)
        ' Runs once with each schema mode and checks that the table binding, the key lookup and
        ' the namespace all come back.
        Dim serializer As New XmlSerializer(GetType(LoteFacturaDataSet))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, ds)
        Dim back = CType(serializer.Deserialize(New StringReader(xml.ToString())), LoteFacturaDataSet)
        Assert.Same(back.Tables("LoteFactura"), back.LoteFactura)
        Assert.Equal(4, back.LoteFactura.FindByNroLote(-1).PtoVenta)
        Assert.Equal("http://tempuri.org/LoteFacturaDataSet.xsd", back.Namespace)
    End Sub

    <Fact>
    Public Sub SchemaProvidersAddTheDataSetSchemaOnce()
        Dim xs As New XmlSchemaSet()
        ' The data set type is listed twice, so its second call finds its schema already in the
        ' set. The final count of one shows the schema for that namespace is added only once.
        For Each type In {GetType(LoteFacturaDataSet), GetType(LoteFacturaDataSet.LoteFacturaDataTable), GetType(LoteFacturaDataSet)}
            Dim provider = CType(Attribute.GetCustomAttribute(type, GetType(XmlSchemaProviderAttribute)), XmlSchemaProviderAttribute)
            ' Each provider is a shared method that takes the schema set and returns a complex
            ' type built on a sequence.
            Dim complexType = CType(type.GetMethod(provider.MethodName).Invoke(Nothing, {xs}), XmlSchemaComplexType)
            Assert.IsType(Of XmlSchemaSequence)(complexType.Particle)
        Next
        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains("http://tempuri.org/LoteFacturaDataSet.xsd"))
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.IncludeSchema)>
    Public Sub GoesThroughBinaryFormatter(ByVal format As SerializationFormat, ByVal mode As SchemaSerializationMode)
        Dim ds As New LoteFacturaDataSet()
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        AddLote(ds, 4)
        ' Nulling NroActual on the second row checks that a null survives the formatter.
        AddLote(ds, 5).SetNroActualNull()
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' Rewinds the stream, because Serialize leaves the position at the end.
        stream.Position = 0
        Dim back = CType(formatter.Deserialize(stream), LoteFacturaDataSet)
        Assert.Same(back.Tables("LoteFactura"), back.LoteFactura)
        Assert.Equal({4, 5}, {back.LoteFactura(0).PtoVenta, back.LoteFactura(1).PtoVenta})
        Assert.True(back.LoteFactura.FindByNroLote(-2).IsNroActualNull())
        ' Rows added after deserializing keep counting down from the lowest key carried over, so
        ' the next row gets -3.
        Assert.Equal(-3, AddLote(back, 6).NroLote)
    End Sub
End Class
