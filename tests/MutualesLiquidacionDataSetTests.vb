''' <summary>
''' Exercises the typed MutualesLiquidacionDataSet with xUnit. The tests cover its schema, how rows
''' are added, found, edited and removed, its row events, and its clone, copy and serialization
''' round trips. Record, WithTwoRows and NewRowWithoutImporte build the rows a test needs. Each test
''' starts from a fresh dataset, so no state is shared between tests. AssertSameRows is the common
''' check after every copy or round trip.
''' </summary>
Public Class MutualesLiquidacionDataSetTests

    ''' <summary>
    ''' Adds a fully filled row through the overload that takes values, with fixed values in every
    ''' field but Id and MutualId. The last of the five small numbers lands in Imp6, which the
    ''' recording test reads back as 5. Passing an Id already in the table makes the add throw.
    ''' </summary>
    Private Shared Function Record(ds As MutualesLiquidacionDataSet, id As Guid, mutualId As Integer) As MutualesLiquidacionDataSet.MutualesLiquidacionRow
        Return ds.MutualesLiquidacion.AddMutualesLiquidacionRow(id, mutualId, Guid.NewGuid(), #12/1/2026#, 150.5F, 1, 2, 3, 4, 5, #12/2/2026#, Guid.NewGuid(), #12/3/2026#, Guid.NewGuid())
    End Function

    ''' <summary>
    ''' Adds MutualId 7 before 8, so tests that index row 0 or list the mutuals in order depend on
    ''' this insertion order.
    ''' </summary>
    Private Shared Function WithTwoRows() As MutualesLiquidacionDataSet
        Dim ds As New MutualesLiquidacionDataSet()
        Record(ds, Guid.NewGuid(), 7)
        Record(ds, Guid.NewGuid(), 8)
        Return ds
    End Function

    ' Sets every required value but Importe.
    Private Shared Function NewRowWithoutImporte(ds As MutualesLiquidacionDataSet) As MutualesLiquidacionDataSet.MutualesLiquidacionRow
        ' The new row is detached: it has the table's columns but is not in the table until it is
        ' added, and the missing Importe is only enforced at that point.
        Dim row = ds.MutualesLiquidacion.NewMutualesLiquidacionRow()
        row.Id = Guid.NewGuid()
        row.MutualId = 9
        row.CajaId = Guid.NewGuid()
        row.FechaEmision = #12/1/2026#
        row.FechaAlta = #12/2/2026#
        row.OperadorAltaId = Guid.NewGuid()
        Return row
    End Function

    ''' <summary>
    ''' The counts are compared first, so an extra or missing row fails at once. Each expected row
    ''' is then looked up by Id, so row order in the other dataset does not matter. An absent Id
    ''' would make FindById return Nothing and the field reads below fail.
    ''' </summary>
    Private Shared Sub AssertSameRows(expected As MutualesLiquidacionDataSet, actual As MutualesLiquidacionDataSet)
        Assert.Equal(expected.MutualesLiquidacion.Count, actual.MutualesLiquidacion.Count)
        For Each row As MutualesLiquidacionDataSet.MutualesLiquidacionRow In expected.MutualesLiquidacion
            Dim found = actual.MutualesLiquidacion.FindById(row.Id)
            Assert.Equal(row.MutualId, found.MutualId)
            Assert.Equal(row.Importe, found.Importe)
            Assert.Equal(row.FechaModificacion, found.FechaModificacion)
        Next
    End Sub

    <Fact>
    Public Sub NewDataSetHoldsTheTypedTableWithItsKeyAndRequiredColumns()
        Dim ds As New MutualesLiquidacionDataSet()
        Dim table = ds.MutualesLiquidacion
        Assert.Same(table, ds.Tables("MutualesLiquidacion"))
        ' Of the 14 columns, seven reject null, which leaves Imp2 to Imp6, FechaModificacion and
        ' OperadorModificacionId optional.
        Assert.Equal(14, table.Columns.Count)
        Assert.Equal({table.IdColumn}, table.PrimaryKey)
        Dim required = table.Columns.Cast(Of DataColumn)().Where(Function(c) Not c.AllowDBNull).Select(Function(c) c.ColumnName)
        ' The sequences are compared element by element, so this also fixes the column order of
        ' the required columns.
        Assert.Equal({"Id", "MutualId", "CajaId", "FechaEmision", "Importe", "FechaAlta", "OperadorAltaId"}, required)
    End Sub

    <Fact>
    Public Sub RecordsRowsFromValuesAndFromANewRow()
        Dim ds As New MutualesLiquidacionDataSet()
        Dim first = Record(ds, Guid.NewGuid(), 7)
        Dim second = NewRowWithoutImporte(ds)
        ' Importe is set before the add because the add is where required columns are checked.
        second.Importe = 20
        ds.MutualesLiquidacion.AddMutualesLiquidacionRow(second)
        Assert.Equal(2, ds.MutualesLiquidacion.Count)
        Assert.Equal(5.0F, first.Imp6)
        ' Imp2 was never assigned on this row, so it stays null.
        Assert.True(second.IsImp2Null())
        Assert.Equal(DataRowState.Added, second.RowState)
    End Sub

    <Fact>
    Public Sub RefusesARowMissingARequiredValueOrRepeatingAnId()
        Dim ds As New MutualesLiquidacionDataSet()
        Dim first = Record(ds, Guid.NewGuid(), 7)
        Dim missing = NewRowWithoutImporte(ds)
        ' The failed add leaves the table untouched, and the repeated Id breaks the primary key;
        ' the count of 1 below shows that neither attempt added a row.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.MutualesLiquidacion.AddMutualesLiquidacionRow(missing))
        Assert.Throws(Of ConstraintException)(Sub() Record(ds, first.Id, 8))
        Assert.Equal(1, ds.MutualesLiquidacion.Count)
    End Sub

    <Fact>
    Public Sub FindsALiquidationByIdOrNothing()
        Dim ds As New MutualesLiquidacionDataSet()
        Record(ds, Guid.NewGuid(), 7)
        Dim second = Record(ds, Guid.NewGuid(), 8)
        Assert.Same(second, ds.MutualesLiquidacion.FindById(second.Id))
        ' An unknown key yields Nothing rather than an exception.
        Assert.Null(ds.MutualesLiquidacion.FindById(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub ChangesFieldsAndClearsTheOptionalOnes()
        ' Index 0 is the row with MutualId 7, the first one added.
        Dim row = WithTwoRows().MutualesLiquidacion(0)
        row.Importe = 99.5F
        row.Imp3 = 12
        Assert.Equal(99.5F, row.Importe)
        Assert.Equal(12.0F, row.Imp3)
        row.SetImp2Null()
        row.SetImp3Null()
        row.SetImp4Null()
        row.SetImp5Null()
        row.SetImp6Null()
        row.SetFechaModificacionNull()
        row.SetOperadorModificacionIdNull()
        Assert.True(row.IsImp2Null() AndAlso row.IsImp3Null() AndAlso row.IsImp4Null() AndAlso row.IsImp5Null() AndAlso row.IsImp6Null() AndAlso row.IsFechaModificacionNull() AndAlso row.IsOperadorModificacionIdNull())
        ' Reading a nulled column through its typed property throws, and the message names the
        ' column in single quotes.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() row.Imp2)
        Assert.Contains("'Imp2'", e.Message)
    End Sub

    <Fact>
    Public Sub ListsAndRemovesLiquidations()
        Dim table = WithTwoRows().MutualesLiquidacion
        Dim mutuals As New List(Of Integer)
        For Each row As MutualesLiquidacionDataSet.MutualesLiquidacionRow In table
            mutuals.Add(row.MutualId)
        Next
        Assert.Equal({7, 8}, mutuals)
        ' Removing the first row takes it out of the table, so the row with MutualId 8 moves to
        ' index 0.
        table.RemoveMutualesLiquidacionRow(table(0))
        Assert.Equal(1, table.Count)
        Assert.Equal(8, table(0).MutualId)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds As New MutualesLiquidacionDataSet()
        Dim table = ds.MutualesLiquidacion
        Dim seen As New List(Of String)
        ' Handlers are attached before any row exists, so the add is recorded as well.
        AddHandler table.MutualesLiquidacionRowChanging, Sub(sender, e) seen.Add("Changing " & e.Action.ToString())
        AddHandler table.MutualesLiquidacionRowChanged, Sub(sender, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.MutualId)
        AddHandler table.MutualesLiquidacionRowDeleting, Sub(sender, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.MutualId)
        AddHandler table.MutualesLiquidacionRowDeleted, Sub(sender, e) seen.Add("Deleted " & e.Action.ToString())
        Dim row = Record(ds, Guid.NewGuid(), 7)
        row.Delete()
        ' Adding the row raises Changing then Changed, and Delete raises Deleting then Deleted,
        ' each carrying the matching action.
        Assert.Equal({"Changing Add", "Changed Add 7", "Deleting Delete 7", "Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub ClonesKeepTheTypedSchemaAndCopiesKeepTheRows()
        Dim ds = WithTwoRows()
        ' A non-default mode is set first so the test can check that Clone carries it over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone copies structure only, so the result has zero rows but keeps the typed key.
        Dim clone = Assert.IsType(Of MutualesLiquidacionDataSet)(ds.Clone())
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        Assert.Equal(0, clone.MutualesLiquidacion.Count)
        Assert.Equal({clone.MutualesLiquidacion.IdColumn}, clone.MutualesLiquidacion.PrimaryKey)
        Dim tableClone = Assert.IsType(Of MutualesLiquidacionDataSet.MutualesLiquidacionDataTable)(ds.MutualesLiquidacion.Clone())
        Assert.Equal(0, tableClone.Count)
        Assert.NotNull(tableClone.OperadorModificacionIdColumn)
        ' Copy, unlike Clone, brings the rows along.
        AssertSameRows(ds, Assert.IsType(Of MutualesLiquidacionDataSet)(ds.Copy()))
    End Sub

    <Fact>
    Public Sub WritesAndReadsXmlWithItsSchema()
        Dim ds = WithTwoRows()
        Dim xml As New IO.StringWriter()
        ' The schema is written inline ahead of the data, and a fresh typed dataset reads both
        ' back from the same text.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim loaded As New MutualesLiquidacionDataSet()
        loaded.ReadXml(New IO.StringReader(xml.ToString()))
        AssertSameRows(ds, loaded)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughXmlSerializer(mode As SchemaSerializationMode)
        Dim ds = WithTwoRows()
        ' Both modes run, so the round trip must work whether or not the schema travels with the
        ' data.
        ds.SchemaSerializationMode = mode
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(MutualesLiquidacionDataSet))
        Dim xml As New IO.StringWriter()
        serializer.Serialize(xml, ds)
        AssertSameRows(ds, CType(serializer.Deserialize(New IO.StringReader(xml.ToString())), MutualesLiquidacionDataSet))
    End Sub

    <Fact>
    Public Sub AddsItsSchemaToASchemaSetOnce()
        Dim schemas As New Xml.Schema.XmlSchemaSet()
        ' The dataset and table schema getters both add to the same set, yet it ends up holding a
        ' single schema under the dataset's namespace.
        Assert.NotNull(MutualesLiquidacionDataSet.GetTypedDataSetSchema(schemas))
        Assert.NotNull(MutualesLiquidacionDataSet.MutualesLiquidacionDataTable.GetTypedTableSchema(schemas))
        Assert.Equal(1, schemas.Count)
        Assert.True(schemas.Contains("http://tempuri.org/MutualesLiquidacionDataSet.xsd"))
    End Sub

#Disable Warning SYSLIB0011
    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughBinaryFormatter(mode As SchemaSerializationMode)
        Dim ds = WithTwoRows()
        ds.SchemaSerializationMode = mode
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Dim stream As New IO.MemoryStream()
        formatter.Serialize(stream, ds)
        ' The stream is rewound because Deserialize reads from the current position, which is at
        ' the end after Serialize.
        stream.Position = 0
        Dim loaded = Assert.IsType(Of MutualesLiquidacionDataSet)(formatter.Deserialize(stream))
        AssertSameRows(ds, loaded)
    End Sub
#Enable Warning SYSLIB0011

End Class
