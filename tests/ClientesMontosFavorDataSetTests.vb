''' <summary>
''' xUnit tests for the typed dataset and its ClientesMontosFavor table: schema, adding rows under
''' the key and non-null rules, lookup, typed accessors and events, cloning, and XML, XmlSerializer
''' and BinaryFormatter round trips. Most tests start from NewDataSet, which builds a fresh dataset
''' with two rows for the shared Cliente, so no test sees another's changes. Round-trip tests hand
''' the original and the rebuilt dataset to AssertSameCredits, which matches rows by Id rather than
''' by position.
''' </summary>
Public Class ClientesMontosFavorDataSetTests

    ''' <summary>
    ''' One Guid per test run, shared by both rows of every NewDataSet, so J2 can compare ClienteId
    ''' against it.
    ''' </summary>
    Private Shared ReadOnly Cliente As Guid = Guid.NewGuid()

    ' Two credits of one client: the first with all 18 values, the second with the required ones only.
    Private Shared Function NewDataSet() As ClientesMontosFavorDataSet
        Dim ds As New ClientesMontosFavorDataSet()
        ' Arguments follow the column order asserted in J1, and distinct values make a swapped
        ' pair of columns show up in ItemArray comparisons.
        ds.ClientesMontosFavor.AddClientesMontosFavorRow(Guid.NewGuid(), Guid.NewGuid(), Cliente, #2026-12-01#, 1, "A-0001-00000001",
            "Nota de crédito", 150.5D, 20D, #2026-12-02#, Guid.NewGuid(), "Devolución", #2026-12-01 10:00#, 3, Guid.NewGuid(),
            #2026-12-03#, 4, Guid.NewGuid())
        Dim row = ds.ClientesMontosFavor.NewClientesMontosFavorRow()
        ' The second row gets only the five columns that refuse DBNull, leaving Importe and the
        ' rest empty for J2.
        row.Id = Guid.NewGuid()
        row.ClienteId = Cliente
        row.FechaComprobante = #2026-12-05#
        row.TipoComprobanteId = 2
        row.LCN = "B-0001-00000002"
        ds.ClientesMontosFavor.AddClientesMontosFavorRow(row)
        Return ds
    End Function

    Private Shared Sub AssertSameCredits(expected As ClientesMontosFavorDataSet, actual As ClientesMontosFavorDataSet)
        ' Fails if a copy or deserialization left the typed property pointing at a table other
        ' than the one in Tables.
        Assert.Same(actual.Tables("ClientesMontosFavor"), actual.ClientesMontosFavor)
        Assert.Equal(expected.ClientesMontosFavor.Count, actual.ClientesMontosFavor.Count)
        For Each row As ClientesMontosFavorDataSet.ClientesMontosFavorRow In expected.ClientesMontosFavor
            ' Rows are matched through FindById, so their order in actual does not matter;
            ' ItemArray compares every column value, DBNull included.
            Assert.Equal(row.ItemArray, actual.ClientesMontosFavor.FindById(row.Id).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub J1_NewDataSetHoldsTheTypedTableWithItsKeyAndRequiredColumns()
        Dim t = New ClientesMontosFavorDataSet().ClientesMontosFavor
        ' Assert.Equal compares sequences in order, so this also fixes the argument order of the
        ' positional add overload.
        Assert.Equal({"Id", "VentaId", "ClienteId", "FechaComprobante", "TipoComprobanteId", "LCN", "Concepto", "Importe",
            "ImpOcupado", "FechaAnulacion", "OperadorAutoriza", "Observaciones", "FechaAlta", "SucursalAltaId", "OperadorAltaId",
            "FechaModificacion", "SucursalModificacionId", "OperadorModificacionId"},
            From c As DataColumn In t.Columns Select c.ColumnName)
        Assert.Equal({GetType(Guid), GetType(Date), GetType(Integer), GetType(String), GetType(Decimal)},
            {t.IdColumn.DataType, t.FechaComprobanteColumn.DataType, t.TipoComprobanteIdColumn.DataType, t.LCNColumn.DataType, t.ImporteColumn.DataType})
        Assert.Equal({t.IdColumn}, t.PrimaryKey)
        Assert.Equal({"Id", "ClienteId", "FechaComprobante", "TipoComprobanteId", "LCN"},
            From c As DataColumn In t.Columns Where Not c.AllowDBNull Select c.ColumnName)
    End Sub

    <Fact>
    Public Sub J2_RecordsRowsWithAllValuesOrOnlyTheRequiredOnes()
        Dim t = NewDataSet().ClientesMontosFavor
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal(150.5D, t(0).Importe)
        Assert.Equal(Cliente, t(1).ClienteId)
        Assert.True(t(1).IsImporteNull())
    End Sub

    <Fact>
    Public Sub J2_TableRefusesARepeatedIdAndAMissingRequiredValue()
        Dim t = NewDataSet().ClientesMontosFavor
        Dim repeated = t.NewClientesMontosFavorRow()
        ' Copying ItemArray copies Id too, so adding this row clashes with row 1 on the key.
        repeated.ItemArray = t(1).ItemArray
        Assert.Throws(Of ConstraintException)(Sub() t.AddClientesMontosFavorRow(repeated))
        Dim withoutLCN = t.NewClientesMontosFavorRow()
        withoutLCN.ItemArray = t(1).ItemArray
        ' A fresh Id keeps the key check out of the way, so only the null LCN can make the add
        ' fail.
        withoutLCN.Id = Guid.NewGuid()
        withoutLCN("LCN") = DBNull.Value
        Assert.Throws(Of NoNullAllowedException)(Sub() t.AddClientesMontosFavorRow(withoutLCN))
        Assert.Equal(2, t.Count)
    End Sub

    <Fact>
    Public Sub J3_FindsAndListsTypedRows()
        Dim t = NewDataSet().ClientesMontosFavor
        ' Same, not Equal: FindById returns the table's own row object.
        Assert.Same(t(1), t.FindById(t(1).Id))
        Assert.Null(t.FindById(Guid.NewGuid()))
        Dim lcns As New List(Of String)
        For Each row As ClientesMontosFavorDataSet.ClientesMontosFavorRow In t
            lcns.Add(row.LCN)
        Next
        Assert.Equal({"A-0001-00000001", "B-0001-00000002"}, lcns)
        Assert.Equal(2, t.Count)
    End Sub

    <Fact>
    Public Sub J4_ChangesTypedFields()
        Dim row = NewDataSet().ClientesMontosFavor(1)
        row.LCN = "B-0001-00000003"
        row.Importe = 99.99D
        Assert.Equal("B-0001-00000003", row.LCN)
        Assert.Equal(99.99D, row.Importe)
        Assert.False(row.IsImporteNull())
    End Sub

    <Theory>
    <InlineData("VentaId")>
    <InlineData("FechaAnulacion")>
    <InlineData("Importe")>
    <InlineData("SucursalAltaId")>
    <InlineData("Observaciones")>
    Public Sub J4_EmptyOptionalFieldRaisesStrongTypingExceptionNamingTheColumn(column As String)
        Dim row = NewDataSet().ClientesMontosFavor(0)
        ' Late binding reaches the generated Is…Null, Set…Null and getter by name, covering Guid,
        ' Date, Decimal, Integer and String columns; row 0 is used because all its optional values
        ' are filled.
        Assert.False(CBool(CallByName(row, "Is" & column & "Null", CallType.Method)))
        CallByName(row, "Set" & column & "Null", CallType.Method)
        Assert.True(CBool(CallByName(row, "Is" & column & "Null", CallType.Method)))
        ' Reading a DBNull column through its typed getter throws, and the message quotes the
        ' column, for example 'Importe'.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() CallByName(row, column, CallType.Get))
        Assert.Contains("'" & column & "'", e.Message)
    End Sub

    <Fact>
    Public Sub J5_RemovesARowAndRaisesTheTypedEvents()
        Dim t = NewDataSet().ClientesMontosFavor
        Dim row = t(0)
        Dim id = row.Id
        Dim seen As New List(Of String)
        AddHandler t.ClientesMontosFavorRowChanging, Sub(s, e) seen.Add($"Changing {e.Action} {e.Row Is row}")
        AddHandler t.ClientesMontosFavorRowChanged, Sub(s, e) seen.Add($"Changed {e.Action} {e.Row Is row}")
        AddHandler t.ClientesMontosFavorRowDeleting, Sub(s, e) seen.Add($"Deleting {e.Action} {e.Row Is row}")
        AddHandler t.ClientesMontosFavorRowDeleted, Sub(s, e) seen.Add($"Deleted {e.Action} {e.Row Is row}")
        ' A value change raises Changing then Changed with action Change; removal raises Deleting
        ' then Deleted with action Delete, each carrying this exact row object, and the list pins
        ' that order.
        row.Importe = 10D
        t.RemoveClientesMontosFavorRow(row)
        Assert.Equal({"Changing Change True", "Changed Change True", "Deleting Delete True", "Deleted Delete True"},
            seen)
        Assert.Null(t.FindById(id))
        Assert.Equal(1, t.Count)
    End Sub

    <Fact>
    Public Sub J6_CloneAndCopyStayTyped()
        Dim ds = NewDataSet()
        ' Clone copies schema without rows, yet must come back as the typed class with its
        ' property bound.
        Dim clone = CType(ds.Clone(), ClientesMontosFavorDataSet)
        Assert.Same(clone.Tables("ClientesMontosFavor"), clone.ClientesMontosFavor)
        Assert.Equal(0, clone.ClientesMontosFavor.Count)
        AssertSameCredits(ds, CType(ds.Copy(), ClientesMontosFavorDataSet))
        ' The cloned table is typed as well, so its New, Add and Find methods work on an empty
        ' copy of the schema.
        Dim table = CType(ds.ClientesMontosFavor.Clone(), ClientesMontosFavorDataSet.ClientesMontosFavorDataTable)
        Dim row = table.NewClientesMontosFavorRow()
        row.ItemArray = ds.ClientesMontosFavor(1).ItemArray
        table.AddClientesMontosFavorRow(row)
        Assert.Equal("B-0001-00000002", table.FindById(row.Id).LCN)
    End Sub

    <Fact>
    Public Sub RemovingTheTableFromTablesClearsTheTypedProperty()
        Dim ds = NewDataSet()
        ds.Tables.Remove(ds.ClientesMontosFavor)
        ' Removing the table through the Tables collection must also reset the typed property to
        ' Nothing.
        Assert.Null(ds.ClientesMontosFavor)
    End Sub

    <Fact>
    Public Sub J7_WriteXmlThenReadXmlBringsTheRowsBack()
        Dim ds = NewDataSet()
        Dim xml As New StringWriter()
        ds.WriteXml(xml)
        Dim back As New ClientesMontosFavorDataSet()
        ' WriteXml writes rows only, which is enough because the fresh typed dataset already has
        ' the schema to read them into.
        back.ReadXml(New StringReader(xml.ToString()))
        AssertSameCredits(ds, back)
    End Sub

    <Fact>
    Public Sub J7_XmlSerializerRoundTripsTheDataSet()
        Dim ds = NewDataSet()
        Dim serializer As New XmlSerializer(GetType(ClientesMontosFavorDataSet))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, ds)
        AssertSameCredits(ds, CType(serializer.Deserialize(New StringReader(xml.ToString())), ClientesMontosFavorDataSet))
    End Sub

    <Fact>
    Public Sub J7_SchemaSetHoldsTheDataSetSchemaOnce()
        Dim xs As New XmlSchemaSet()
        ClientesMontosFavorDataSet.GetTypedDataSetSchema(xs)
        ' A second call and the table-level call add nothing: the set still holds one schema,
        ' under the dataset's namespace.
        ClientesMontosFavorDataSet.GetTypedDataSetSchema(xs)
        ClientesMontosFavorDataSet.ClientesMontosFavorDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains("http://tempuri.org/ClientesMontosFavorDataSet.xsd"))
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub J8_BinaryFormatterRoundTripKeepsTheTypedRows(mode As SchemaSerializationMode)
        Dim ds = NewDataSet()
        ' IncludeSchema puts the schema in the stream, while ExcludeSchema leaves the typed class
        ' to rebuild it; both must give back equal rows.
        ds.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, ds)
            stream.Position = 0
            AssertSameCredits(ds, CType(formatter.Deserialize(stream), ClientesMontosFavorDataSet))
        End Using
    End Sub
End Class
