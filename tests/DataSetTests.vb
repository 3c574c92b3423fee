''' <summary>
''' xUnit tests for the typed table ProveedoresCuentasCorriente and its dataset. AddCuota fills
''' every column, and NewDataSet adds rows 1 and 2 (the second with a null Observaciones) and
''' accepts them. AssertSameRows checks counts, checks the typed column properties, and matches rows
''' through FindById. The XML and binary copy tests share one path: RoundTrip writes into a memory
''' stream, rewinds it and reads it back, and the result then goes through AssertSameRows.
''' </summary>
Public Class DataSetTests

    ''' <summary>
    ''' The test reads and clears these columns through reflection by building names such as IsXNull
    ''' and SetXNull, so each entry must match both a column name and its typed members.
    ''' </summary>
    Private Shared ReadOnly Optional_ As String() = {"Fecha", "FechaVencimiento", "Importe", "Pagado", "Observaciones", "FechaAlta",
        "SucursalAltaId", "OperadorAltaId", "FechaModificacion", "SucursalModificacionId", "OperadorModificacionId"}

    ''' <summary>
    ''' Fresh Guids on each call keep Id unique. The due month and Importe scale with cuota, so
    ''' cuota 2 gives month 2 and Importe 2000.
    ''' </summary>
    Private Shared Function AddCuota(table As ProveedoresCuentasCorrienteDataTable, cuota As Integer) As ProveedoresCuentasCorrienteRow
        Return table.AddProveedoresCuentasCorrienteRow(Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), cuota,
            New Date(2026, 1, 10), New Date(2026, cuota, 10), 1000D * cuota, 250.5D, "Cuota " & cuota,
            New Date(2026, 1, 9, 8, 30, 0), 3, Guid.NewGuid(), New Date(2026, 1, 11), 4, Guid.NewGuid())
    End Function

    Private Shared Function NewDataSet() As ProveedoresCuentasCorrienteDataSet
        Dim ds As New ProveedoresCuentasCorrienteDataSet()
        AddCuota(ds.ProveedoresCuentasCorriente, 1)
        ' The null Observaciones means every round trip must carry a DBNull as well as plain
        ' values.
        AddCuota(ds.ProveedoresCuentasCorriente, 2).SetObservacionesNull()
        ds.AcceptChanges()
        Return ds
    End Function

    Private Shared Sub AssertSameRows(expected As ProveedoresCuentasCorrienteDataTable, actual As ProveedoresCuentasCorrienteDataTable)
        Assert.NotNull(actual)
        Assert.Equal(expected.Count, actual.Count)
        For Each column As DataColumn In actual.Columns
            ' If a copy's typed column property pointed at another table's column, Assert.Same
            ' fails. If the property were missing, GetProperty returns Nothing and GetValue
            ' throws.
            Assert.Same(column, GetType(ProveedoresCuentasCorrienteDataTable).GetProperty(column.ColumnName & "Column").GetValue(actual))
        Next
        For Each row As ProveedoresCuentasCorrienteRow In expected
            ' Rows are matched by key, not position. A missing row gives Nothing, so reading its
            ' ItemArray throws.
            Assert.Equal(row.ItemArray, actual.FindById(row.Id).ItemArray)
        Next
    End Sub

    Private Shared Function RoundTrip(Of T)(value As T, write As Action(Of Stream, T), read As Func(Of Stream, Object)) As T
        Using stream As New MemoryStream()
            write(stream, value)
            ' Writing leaves the stream at its end, so it has to be rewound before reading.
            stream.Position = 0
            Return CType(read(stream), T)
        End Using
    End Function

    Private Shared Function Binary(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Return RoundTrip(value, Sub(s, v) formatter.Serialize(s, v), Function(s) formatter.Deserialize(s))
    End Function

    Private Shared Function Xml(Of T)(value As T) As T
        ' The serializer is built for T, so both a dataset and a lone table can use this helper.
        Dim serializer As New XmlSerializer(GetType(T))
        Return RoundTrip(value, Sub(s, v) serializer.Serialize(s, v), Function(s) serializer.Deserialize(s))
    End Function

    <Fact>
    Public Sub Records_installments_with_both_add_forms()
        Dim table = New ProveedoresCuentasCorrienteDataSet().ProveedoresCuentasCorriente
        Dim first = AddCuota(table, 1)
        Dim row = table.NewProveedoresCuentasCorrienteRow()
        ' Only Id and the three required columns are set, and the remaining nullable columns are
        ' left null.
        row.Id = Guid.NewGuid() : row.CompraId = first.CompraId : row.ProveedorId = first.ProveedorId : row.Cuota = 2
        table.AddProveedoresCuentasCorrienteRow(row)

        Assert.Equal(2, table.Count)
        Assert.Equal(1, first.Cuota)
        Assert.Equal(2, table(1).Cuota)
        Assert.Equal(New DataColumn() {table.IdColumn}, table.PrimaryKey)
    End Sub

    <Fact>
    Public Sub Refuses_a_repeated_Id_and_a_missing_required_field()
        Dim table = New ProveedoresCuentasCorrienteDataSet().ProveedoresCuentasCorriente
        Dim first = AddCuota(table, 1)
        Dim twin = table.NewProveedoresCuentasCorrienteRow()
        ' Copying ItemArray copies Id too, so the add breaks the primary key.
        twin.ItemArray = first.ItemArray
        Assert.Throws(Of ConstraintException)(Sub() table.AddProveedoresCuentasCorrienteRow(twin))

        For Each required In {"CompraId", "ProveedorId", "Cuota"}
            Dim row = table.NewProveedoresCuentasCorrienteRow()
            row.ItemArray = first.ItemArray
            ' A fresh Id leaves the cleared required column as the only reason for the add to
            ' fail.
            row.Id = Guid.NewGuid()
            row(required) = DBNull.Value
            Assert.Throws(Of NoNullAllowedException)(Sub() table.AddProveedoresCuentasCorrienteRow(row))
        Next
        ' None of the rejected adds leaves a row behind.
        Assert.Equal(1, table.Count)
    End Sub

    <Fact>
    Public Sub Looks_installments_up()
        Dim table = NewDataSet().ProveedoresCuentasCorriente
        Dim second = table(1)

        Assert.Same(second, table.FindById(second.Id))
        ' An unknown Id returns Nothing instead of throwing.
        Assert.Null(table.FindById(Guid.NewGuid()))
        Dim cuotas As New List(Of Integer)
        For Each row As ProveedoresCuentasCorrienteRow In table
            cuotas.Add(row.Cuota)
        Next
        ' Enumeration follows the order in which rows were added.
        Assert.Equal({1, 2}, cuotas)
    End Sub

    <Fact>
    Public Sub Reads_and_clears_each_optional_field()
        Dim row = NewDataSet().ProveedoresCuentasCorriente(0)
        Assert.Equal(New Date(2026, 1, 10), row.FechaVencimiento)
        Assert.Equal(1000D, row.Importe)
        Assert.Equal(250.5D, row.Pagado)
        Assert.Equal("Cuota 1", row.Observaciones)

        Dim typeOfRow = row.GetType()
        For Each name In Optional_
            Assert.False(CBool(typeOfRow.GetMethod("Is" & name & "Null").Invoke(row, Nothing)), name)
            ' The typed property must return the same value as the raw indexer.
            Assert.Equal(row(name), typeOfRow.GetProperty(name).GetValue(row))
            typeOfRow.GetMethod("Set" & name & "Null").Invoke(row, Nothing)
            Assert.True(CBool(typeOfRow.GetMethod("Is" & name & "Null").Invoke(row, Nothing)), name)
            ' Reflection wraps the getter's exception in TargetInvocationException, so the
            ' StrongTypingException is found as the inner exception.
            Dim failure = Assert.Throws(Of Reflection.TargetInvocationException)(Function() typeOfRow.GetProperty(name).GetValue(row))
            Assert.IsType(Of StrongTypingException)(failure.InnerException)
            Assert.Contains("'" & name & "'", failure.InnerException.Message)
        Next
    End Sub

    <Fact>
    Public Sub Raises_typed_events_when_installments_change_and_go()
        Dim table = New ProveedoresCuentasCorrienteDataSet().ProveedoresCuentasCorriente
        Dim seen As New List(Of String)
        Dim row As ProveedoresCuentasCorrienteRow = Nothing
        AddHandler table.ProveedoresCuentasCorrienteRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.Cuota)
        AddHandler table.ProveedoresCuentasCorrienteRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.Cuota)
        AddHandler table.ProveedoresCuentasCorrienteRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.Cuota)
        ' This handler compares identity instead of reading Cuota, because a deleted row's current
        ' values can't be read.
        AddHandler table.ProveedoresCuentasCorrienteRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString() & " " & (e.Row Is row))

        row = AddCuota(table, 1)
        ' Changing a value raises its own Changing/Changed pair with the Change action.
        row.Pagado = 1000D
        table.RemoveProveedoresCuentasCorrienteRow(row)

        Assert.Equal({"Changing Add 1", "Changed Add 1", "Changing Change 1", "Changed Change 1", "Deleting Delete 1", "Deleted Delete True"}, seen)
        Assert.Equal(0, table.Count)
    End Sub

    <Fact>
    Public Sub Copies_keep_typed_tables_wired()
        Dim ds = NewDataSet()
        ' Clone copies only the schema, so the cloned table starts empty and holds just row 5.
        Dim clone = CType(ds.Clone(), ProveedoresCuentasCorrienteDataSet)
        Dim row = AddCuota(clone.ProveedoresCuentasCorriente, 5)
        Assert.Same(row, clone.ProveedoresCuentasCorriente.FindById(row.Id))
        Assert.Equal(1, clone.ProveedoresCuentasCorriente.Count)

        ' Copy carries the rows as well, so the two tables must match row by row.
        AssertSameRows(ds.ProveedoresCuentasCorriente, CType(ds.Copy(), ProveedoresCuentasCorrienteDataSet).ProveedoresCuentasCorriente)

        Dim tableClone = CType(ds.ProveedoresCuentasCorriente.Clone(), ProveedoresCuentasCorrienteDataTable)
        AddCuota(tableClone, 7)
        ' Comparing the table clone with itself checks that its typed column properties point at
        ' its own columns.
        AssertSameRows(tableClone, tableClone)

        ds.Tables.Remove(ds.ProveedoresCuentasCorriente)
        ' The typed property follows the Tables collection and returns Nothing once the table is
        ' removed.
        Assert.Null(ds.ProveedoresCuentasCorriente)
    End Sub

    <Fact>
    Public Sub Saves_and_loads_as_xml()
        Dim ds = NewDataSet()
        Dim read As New ProveedoresCuentasCorrienteDataSet()
        Using stream As New MemoryStream()
            ' ReadXml fills the fresh typed dataset, whose own table must receive the rows.
            ds.WriteXml(stream, XmlWriteMode.WriteSchema)
            stream.Position = 0
            read.ReadXml(stream)
        End Using
        AssertSameRows(ds.ProveedoresCuentasCorriente, read.ProveedoresCuentasCorriente)

        AssertSameRows(ds.ProveedoresCuentasCorriente, Xml(ds).ProveedoresCuentasCorriente)
        Dim alone As New ProveedoresCuentasCorrienteDataTable()
        AddCuota(alone, 3)
        ' A table outside any dataset must also survive XML serialization.
        AssertSameRows(alone, Xml(alone))
    End Sub

    <Fact>
    Public Sub Exports_the_typed_schema_once()
        Dim schemas As New XmlSchemas()
        Dim exporter As New XmlSchemaExporter(schemas)
        exporter.ExportTypeMapping(New XmlReflectionImporter().ImportTypeMapping(GetType(ProveedoresCuentasCorrienteDataSet)))
        Dim text As New StringWriter()
        schemas(0).Write(text)
        ' The exported schema refers to the dataset's namespace through xs:any instead of inlining
        ' the tables.
        Assert.Contains("<xs:any namespace=""http://tempuri.org/ProveedoresCuentasCorrienteDataSet.xsd"" />", text.ToString())

        Dim set_ As New Xml.Schema.XmlSchemaSet()
        ProveedoresCuentasCorrienteDataSet.GetTypedDataSetSchema(set_)
        ProveedoresCuentasCorrienteDataSet.GetTypedDataSetSchema(set_)
        ' Asking twice must not add the schema a second time.
        Assert.Equal(1, set_.Count)
    End Sub

    <Fact>
    Public Sub Serializes_in_binary_on_each_branch()
        Dim ds = NewDataSet()
        AssertSameRows(ds.ProveedoresCuentasCorriente, Binary(ds).ProveedoresCuentasCorriente)

        ds.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.ExcludeSchema
        ' ExcludeSchema leaves the schema out of the stream, so the typed dataset has to rebuild
        ' its table from its own definition.
        AssertSameRows(ds.ProveedoresCuentasCorriente, Binary(ds).ProveedoresCuentasCorriente)

        ds.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ds.RemotingFormat = SerializationFormat.Binary
        Dim copy = Binary(ds)
        AssertSameRows(ds.ProveedoresCuentasCorriente, copy.ProveedoresCuentasCorriente)
        ' After binary deserialization, the typed add method must still work on the copy.
        Assert.Equal(9, AddCuota(copy.ProveedoresCuentasCorriente, 9).Cuota)

        Dim alone As New ProveedoresCuentasCorrienteDataTable()
        AddCuota(alone, 3)
        ' A lone typed table must also survive binary serialization.
        AssertSameRows(alone, Binary(alone))
    End Sub
End Class
