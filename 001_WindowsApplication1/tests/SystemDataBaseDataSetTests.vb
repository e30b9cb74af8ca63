''' <summary>
''' Checks how the typed SystemDataBaseDataSet and its AllSchools table behave in use: key lookup,
''' XML with schema, XmlSerializer and BinaryFormatter round trips, Clone and Copy, typed row events
''' and column rules. Each test builds its own data set, so tests share no state and can run in any
''' order. The expected values rest on id being a read-only key that the table numbers from 0, and
''' on name being a non-null string of at most 50 characters.
''' </summary>
Public Class SystemDataBaseDataSetTests

    <Fact>
    Public Sub KeepsRecordsNumberedAndFoundByKey()
        Dim ds As New SystemDataBaseDataSet()
        ' The caller never passes id; the table numbers the rows, so north gets 0 and south gets
        ' 1.
        Dim north = ds.AllSchools.AddAllSchoolsRow("North High")
        Dim south = ds.AllSchools.AddAllSchoolsRow("South High")
        Assert.Equal(New Integer() {0, 1}, New Integer() {north.id, south.id})
        Assert.Equal("South High", ds.AllSchools.FindByid(1).name)
        ' Removal drops the row and its key entry but does not renumber anything: south keeps id 1
        ' while moving to index 0.
        ds.AllSchools.RemoveAllSchoolsRow(north)
        Assert.Null(ds.AllSchools.FindByid(0))
        Assert.Equal(1, ds.AllSchools.Count)
        Assert.Same(south, ds.AllSchools(0))
    End Sub

    <Fact>
    Public Sub SavesAsXmlWithSchemaAndLoadsIntoANewDataSet()
        Dim ds As New SystemDataBaseDataSet()
        ds.AllSchools.AddAllSchoolsRow("North High")
        Dim buffer As New MemoryStream()
        ds.WriteXml(buffer, XmlWriteMode.WriteSchema)
        ' The stream is rewound first, or ReadXml would start at its end and load nothing.
        buffer.Position = 0

        Dim loaded As New SystemDataBaseDataSet()
        loaded.ReadXml(buffer)
        Assert.Equal("North High", loaded.AllSchools.FindByid(0).name)
        ' The loaded row already holds id 0, so the table's counter moves past it and the next new
        ' row gets 1 rather than a duplicate 0.
        Assert.Equal(1, loaded.AllSchools.AddAllSchoolsRow("South High").id)
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXmlSerializerWithTheTypedSchemas()
        Dim ds As New SystemDataBaseDataSet()
        ds.AllSchools.AddAllSchoolsRow("North High")
        Dim serializer As New XmlSerializer(GetType(SystemDataBaseDataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Dim loaded = CType(serializer.Deserialize(New StringReader(writer.ToString())), SystemDataBaseDataSet)
        Assert.Equal("North High", loaded.AllSchools.FindByid(0).name)

        Dim schools As New SystemDataBaseDataSet.AllSchoolsDataTable()
        schools.AddAllSchoolsRow("South High")
        ' The typed table also serializes on its own, outside any data set, and keeps its FindByid
        ' lookup after the trip.
        Dim tableSerializer As New XmlSerializer(GetType(SystemDataBaseDataSet.AllSchoolsDataTable))
        writer = New StringWriter()
        tableSerializer.Serialize(writer, schools)
        Dim table = CType(tableSerializer.Deserialize(New StringReader(writer.ToString())), SystemDataBaseDataSet.AllSchoolsDataTable)
        Assert.Equal("South High", table.FindByid(0).name)

        Dim schemas As New XmlSchemaSet()
        ' The data set schema is a sequence whose first item is an xs:any in the data set's
        ' namespace, and the table schema's second attribute fixes the table type name; both calls
        ' add the schema to the shared set.
        Dim dataSetType = SystemDataBaseDataSet.GetTypedDataSetSchema(schemas)
        Dim tableType = SystemDataBaseDataSet.AllSchoolsDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(ds.Namespace, CType(CType(dataSetType.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
        Assert.Equal("AllSchoolsDataTable", CType(tableType.Attributes(1), XmlSchemaAttribute).FixedValue)
        Assert.True(schemas.Contains(ds.Namespace))
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughTheSerializationConstructor(format As SerializationFormat, mode As SchemaSerializationMode)
        Dim ds As New SystemDataBaseDataSet()
        ' The two cases cover XML remoting with the schema embedded and binary remoting with it
        ' left out, and the typed table must be rebuilt in both.
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        ds.AllSchools.AddAllSchoolsRow("North High")
        Dim formatter As New BinaryFormatter()
        Dim buffer As New MemoryStream()
        formatter.Serialize(buffer, ds)
        buffer.Position = 0

        Dim loaded = CType(formatter.Deserialize(buffer), SystemDataBaseDataSet)
        Assert.Equal("North High", loaded.AllSchools.FindByid(0).name)
    End Sub

    <Fact>
    Public Sub CloneAndCopyKeepTheTypedTables()
        Dim ds As New SystemDataBaseDataSet()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ds.AllSchools.AddAllSchoolsRow("North High")

        ' Clone copies structure and the ExcludeSchema mode but no rows, and the typed AllSchools
        ' property must be the very table found by name in the clone.
        Dim clone = CType(ds.Clone(), SystemDataBaseDataSet)
        Assert.Equal(0, clone.AllSchools.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        Assert.Same(clone.Tables("AllSchools"), clone.AllSchools)

        Dim copy = CType(ds.Copy(), SystemDataBaseDataSet)
        Assert.Equal("North High", copy.AllSchools.FindByid(0).name)
        Assert.Same(copy.AllSchools.nameColumn, copy.AllSchools.Columns("name"))
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds As New SystemDataBaseDataSet()
        Dim seen As New List(Of String)
        AddHandler ds.AllSchools.AllSchoolsRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.name)
        AddHandler ds.AllSchools.AllSchoolsRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.name)
        AddHandler ds.AllSchools.AllSchoolsRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.name)
        ' This handler reads RowState instead of name, because once the row is deleted its current
        ' values can no longer be read.
        AddHandler ds.AllSchools.AllSchoolsRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString() & " " & e.Row.RowState.ToString())
        ' The row is added but never accepted, so it is still in the Added state; deleting it
        ' detaches it, which is why the last event reports Detached.
        Dim row = ds.AllSchools.AddAllSchoolsRow("North High")
        row.name = "South High"
        row.Delete()
        Assert.Equal(New String() {"Changing Add North High", "Changed Add North High", "Changing Change South High", "Changed Change South High", "Deleting Delete South High", "Deleted Delete Detached"}, seen)
    End Sub

    <Fact>
    Public Sub EnforcesTheSchemaRules()
        Dim ds As New SystemDataBaseDataSet()
        ' The cast selects the overload that takes a name string rather than the one taking a row,
        ' so the null reaches the non-null name column.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.AllSchools.AddAllSchoolsRow(CType(Nothing, String)))
        ' 51 characters is one over the limit, and the next call shows that exactly 50 is
        ' accepted.
        Assert.Throws(Of ArgumentException)(Sub() ds.AllSchools.AddAllSchoolsRow(New String("x"c, 51)))
        Dim row = ds.AllSchools.AddAllSchoolsRow(New String("x"c, 50))
        Assert.Throws(Of ReadOnlyException)(Sub() row.id = 5)
        Dim twin = ds.AllSchools.NewAllSchoolsRow()
        ' A detached new row takes the duplicate id 0 through ItemArray without error, so the
        ' clash only surfaces as a key violation when the row is added.
        twin.ItemArray = New Object() {row.id, "Twin"}
        Assert.Throws(Of ConstraintException)(Sub() ds.AllSchools.AddAllSchoolsRow(twin))
    End Sub
End Class
