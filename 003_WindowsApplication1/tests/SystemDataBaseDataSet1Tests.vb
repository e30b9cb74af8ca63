''' <summary>
''' Checks SystemDataBaseDataSet1, whose Books table numbers rows from 0 and holds a name and a
''' school_id. Each test creates its own data set and covers one concern: key lookup, XML with
''' schema, XmlSerializer, BinaryFormatter, Clone and Copy, typed row events or column rules. The
''' expectations rest on id being a read-only unique key, name being a non-null string of at most 50
''' characters, and school_id being required.
''' </summary>
Public Class SystemDataBaseDataSet1Tests

    <Fact>
    Public Sub KeepsRecordsNumberedAndFoundByKey()
        Dim ds As New SystemDataBaseDataSet1()
        ' Only name and school_id are passed; the table supplies id, so the two books get 0 and 1.
        Dim algebra = ds.Books.AddBooksRow("Algebra", 7)
        Dim biology = ds.Books.AddBooksRow("Biology", 8)
        Assert.Equal(New Integer() {0, 1}, New Integer() {algebra.id, biology.id})
        Assert.Equal("Biology", ds.Books.FindByid(1).name)
        ' school_id is a plain value given by the caller, returned as given.
        Assert.Equal(8, ds.Books.FindByid(1).school_id)
        ' Removal does not renumber: biology keeps id 1 while moving to index 0.
        ds.Books.RemoveBooksRow(algebra)
        Assert.Null(ds.Books.FindByid(0))
        Assert.Equal(1, ds.Books.Count)
        Assert.Same(biology, ds.Books(0))
    End Sub

    <Fact>
    Public Sub SavesAsXmlWithSchemaAndLoadsIntoANewDataSet()
        Dim ds As New SystemDataBaseDataSet1()
        ds.Books.AddBooksRow("Algebra", 7)
        Dim buffer As New MemoryStream()
        ' The schema goes into the stream with the rows, and the stream is rewound before the new
        ' data set reads it.
        ds.WriteXml(buffer, XmlWriteMode.WriteSchema)
        buffer.Position = 0

        Dim loaded As New SystemDataBaseDataSet1()
        loaded.ReadXml(buffer)
        Assert.Equal("Algebra", loaded.Books.FindByid(0).name)
        ' school_id comes back as the integer 7, not as text.
        Assert.Equal(7, loaded.Books.FindByid(0).school_id)
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXmlSerializerWithTheTypedSchemas()
        Dim ds As New SystemDataBaseDataSet1()
        ds.Books.AddBooksRow("Algebra", 7)
        Dim serializer As New XmlSerializer(GetType(SystemDataBaseDataSet1))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Dim loaded = CType(serializer.Deserialize(New StringReader(writer.ToString())), SystemDataBaseDataSet1)
        Assert.Equal("Algebra", loaded.Books.FindByid(0).name)

        Dim books As New SystemDataBaseDataSet1.BooksDataTable()
        books.AddBooksRow("Biology", 8)
        ' The Books table also serializes on its own, and its auto-numbered key and school_id
        ' survive the trip.
        Dim tableSerializer As New XmlSerializer(GetType(SystemDataBaseDataSet1.BooksDataTable))
        writer = New StringWriter()
        tableSerializer.Serialize(writer, books)
        Dim table = CType(tableSerializer.Deserialize(New StringReader(writer.ToString())), SystemDataBaseDataSet1.BooksDataTable)
        Assert.Equal(8, table.FindByid(0).school_id)

        Dim schemas As New XmlSchemaSet()
        ' The data set schema starts with an xs:any in its namespace, and the table schema fixes
        ' its type name in the second attribute; both are added to the shared set.
        Dim dataSetType = SystemDataBaseDataSet1.GetTypedDataSetSchema(schemas)
        Dim tableType = SystemDataBaseDataSet1.BooksDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(ds.Namespace, CType(CType(dataSetType.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
        Assert.Equal("BooksDataTable", CType(tableType.Attributes(1), XmlSchemaAttribute).FixedValue)
        Assert.True(schemas.Contains(ds.Namespace))
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughTheSerializationConstructor(format As SerializationFormat, mode As SchemaSerializationMode)
        Dim ds As New SystemDataBaseDataSet1()
        ' One case uses XML remoting with the schema embedded, the other binary remoting without
        ' it; the typed Books table must be rebuilt in both.
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        ds.Books.AddBooksRow("Algebra", 7)
        Dim formatter As New BinaryFormatter()
        Dim buffer As New MemoryStream()
        formatter.Serialize(buffer, ds)
        buffer.Position = 0

        Dim loaded = CType(formatter.Deserialize(buffer), SystemDataBaseDataSet1)
        Assert.Equal("Algebra", loaded.Books.FindByid(0).name)
    End Sub

    <Fact>
    Public Sub CloneAndCopyKeepTheTypedTables()
        Dim ds As New SystemDataBaseDataSet1()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ds.Books.AddBooksRow("Algebra", 7)

        ' Clone copies structure and the ExcludeSchema mode but no rows, and Books must be the
        ' very table found by name.
        Dim clone = CType(ds.Clone(), SystemDataBaseDataSet1)
        Assert.Equal(0, clone.Books.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        Assert.Same(clone.Tables("Books"), clone.Books)

        ' Copy brings the row along and rebinds the typed school_id column to the copy's own
        ' column object.
        Dim copy = CType(ds.Copy(), SystemDataBaseDataSet1)
        Assert.Equal("Algebra", copy.Books.FindByid(0).name)
        Assert.Same(copy.Books.school_idColumn, copy.Books.Columns("school_id"))
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds As New SystemDataBaseDataSet1()
        Dim seen As New List(Of String)
        AddHandler ds.Books.BooksRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.name)
        AddHandler ds.Books.BooksRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.name)
        AddHandler ds.Books.BooksRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.name)
        ' RowState is read here since a deleted row's values are no longer readable.
        AddHandler ds.Books.BooksRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString() & " " & e.Row.RowState.ToString())
        ' The book is never accepted, so it is still Added; deleting it detaches it, which the
        ' last event reports.
        Dim row = ds.Books.AddBooksRow("Algebra", 7)
        row.name = "Biology"
        row.Delete()
        Assert.Equal(New String() {"Changing Add Algebra", "Changed Add Algebra", "Changing Change Biology", "Changed Change Biology", "Deleting Delete Biology", "Deleted Delete Detached"}, seen)
    End Sub

    <Fact>
    Public Sub EnforcesTheSchemaRules()
        Dim ds As New SystemDataBaseDataSet1()
        ' Nothing for name breaks the non-null rule; 7 fills the required school_id.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Books.AddBooksRow(Nothing, 7))
        ' 51 characters is one over the 50-character limit on name, and the next call shows 50
        ' passes.
        Assert.Throws(Of ArgumentException)(Sub() ds.Books.AddBooksRow(New String("x"c, 51), 7))
        Dim row = ds.Books.AddBooksRow(New String("x"c, 50), 7)
        Assert.Throws(Of ReadOnlyException)(Sub() row.id = 5)
        ' Going through Item with DBNull.Value shows school_id refuses nulls even on a row already
        ' in the table.
        Assert.Throws(Of NoNullAllowedException)(Sub() row.Item("school_id") = DBNull.Value)
        Dim twin = ds.Books.NewBooksRow()
        ' A detached new row takes the duplicate id through ItemArray, so the clash only shows
        ' when the row is added and the unique key rejects it.
        twin.ItemArray = New Object() {row.id, "Twin", 7}
        Assert.Throws(Of ConstraintException)(Sub() ds.Books.AddBooksRow(twin))
    End Sub
End Class
