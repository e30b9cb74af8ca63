''' <summary>
''' Checks DataSet2 through three of its tables: AllSchools and Books, which each number their rows
''' from 0, and Schools, which is keyed by an id the caller gives. Each test starts from a new data
''' set and covers one concern: key lookup, XML with schema, XmlSerializer, BinaryFormatter, Clone
''' and Copy, row events or column rules. The NewSchool helper fills all nine Schools values, so
''' tests vary only the id.
''' </summary>
Public Class DataSet2Tests

    Private Shared Function NewSchool(ds As DataSet2, id As Integer) As DataSet2.SchoolsRow
        ' Argument order is id, name, a third value no test reads back, supervisor, admin,
        ' location, fax, email and password; the other tests read these back by those property
        ' names.
        Return ds.Schools.AddSchoolsRow(id, "North High", "555-0100", "Ann", "Bob", "Main St", "555-0101", "north@example.org", "secret")
    End Function

    <Fact>
    Public Sub KeepsRecordsNumberedAndFoundByKey()
        Dim ds As New DataSet2()
        Dim north = ds.AllSchools.AddAllSchoolsRow("North High")
        Dim algebra = ds.Books.AddBooksRow("Algebra", 7)
        Dim biology = ds.Books.AddBooksRow("Biology", 7)
        Dim school = NewSchool(ds, 7)
        ' Numbering is per table: the first AllSchools row and the first book both get 0, the
        ' second book gets 1, and the school keeps the 7 it was given.
        Assert.Equal(New Integer() {0, 0, 1}, New Integer() {north.id, algebra.id, biology.id})
        Assert.Equal("Biology", ds.Books.FindByid(1).name)
        Assert.Equal("555-0101", ds.Schools.FindByid(7).fax)
        ' Removing a book and the school leaves AllSchools untouched, so the same north object is
        ' still found by its key.
        ds.Books.RemoveBooksRow(algebra)
        ds.Schools.RemoveSchoolsRow(school)
        Assert.Null(ds.Books.FindByid(0))
        Assert.Null(ds.Schools.FindByid(7))
        Assert.Same(north, ds.AllSchools.FindByid(0))
    End Sub

    <Fact>
    Public Sub SavesAsXmlWithSchemaAndLoadsIntoANewDataSet()
        Dim ds As New DataSet2()
        NewSchool(ds, 7)
        ds.Books.AddBooksRow("Algebra", 7)
        ds.AllSchools.AddAllSchoolsRow("North High")
        Dim buffer As New MemoryStream()
        ' All three tables go into one document with the schema, and ReadXml puts each back under
        ' its own typed table.
        ds.WriteXml(buffer, XmlWriteMode.WriteSchema)
        ' Rewinding is needed before reading the same stream.
        buffer.Position = 0

        Dim loaded As New DataSet2()
        loaded.ReadXml(buffer)
        Assert.Equal("North High", loaded.AllSchools.FindByid(0).name)
        Assert.Equal("Algebra", loaded.Books.FindByid(0).name)
        Assert.Equal("north@example.org", loaded.Schools.FindByid(7).email)
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXmlSerializerWithTheTypedSchemas()
        Dim ds As New DataSet2()
        NewSchool(ds, 7)
        Dim serializer As New XmlSerializer(GetType(DataSet2))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Dim loaded = CType(serializer.Deserialize(New StringReader(writer.ToString())), DataSet2)
        Assert.Equal("Main St", loaded.Schools.FindByid(7).location)

        Dim schools As New DataSet2.SchoolsDataTable()
        schools.AddSchoolsRow(8, "South High", "555-0200", "Cy", "Di", "High St", "555-0201", "south@example.org", "hidden")
        ' The Schools table serializes on its own, and its caller-given key 8 survives the trip
        ' along with the supervisor value.
        Dim tableSerializer As New XmlSerializer(GetType(DataSet2.SchoolsDataTable))
        writer = New StringWriter()
        tableSerializer.Serialize(writer, schools)
        Dim table = CType(tableSerializer.Deserialize(New StringReader(writer.ToString())), DataSet2.SchoolsDataTable)
        Assert.Equal("Cy", table.FindByid(8).supervisor)

        Dim schemas As New XmlSchemaSet()
        ' The data set schema starts with an xs:any in its namespace, and the table schema fixes
        ' its type name in the second attribute; both land in the shared set.
        Dim dataSetType = DataSet2.GetTypedDataSetSchema(schemas)
        Dim tableType = DataSet2.SchoolsDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(ds.Namespace, CType(CType(dataSetType.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
        Assert.Equal("SchoolsDataTable", CType(tableType.Attributes(1), XmlSchemaAttribute).FixedValue)
        Assert.True(schemas.Contains(ds.Namespace))
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughTheSerializationConstructor(format As SerializationFormat, mode As SchemaSerializationMode)
        Dim ds As New DataSet2()
        ' One case uses XML remoting with the embedded schema, the other binary remoting without
        ' it, and rows of two tables must come back in both.
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        NewSchool(ds, 7)
        ds.Books.AddBooksRow("Algebra", 7)
        Dim formatter As New BinaryFormatter()
        Dim buffer As New MemoryStream()
        formatter.Serialize(buffer, ds)
        buffer.Position = 0

        Dim loaded = CType(formatter.Deserialize(buffer), DataSet2)
        Assert.Equal("Algebra", loaded.Books.FindByid(0).name)
        Assert.Equal("Bob", loaded.Schools.FindByid(7).admin)
    End Sub

    <Fact>
    Public Sub CloneAndCopyKeepTheTypedTables()
        Dim ds As New DataSet2()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        NewSchool(ds, 7)

        ' Clone gives empty tables but keeps ExcludeSchema, and even a table that held no rows,
        ' Books, is still wired to its typed property.
        Dim clone = CType(ds.Clone(), DataSet2)
        Assert.Equal(0, clone.Schools.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        Assert.Same(clone.Tables("Books"), clone.Books)

        Dim copy = CType(ds.Copy(), DataSet2)
        ' Copy keeps every value of the school, password included, and rebinds the typed column
        ' properties to the copy's own columns.
        Assert.Equal("secret", copy.Schools.FindByid(7).password)
        Assert.Same(copy.Schools.passwordColumn, copy.Schools.Columns("password"))
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds As New DataSet2()
        Dim seen As New List(Of String)
        AddHandler ds.Schools.SchoolsRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.name)
        AddHandler ds.Schools.SchoolsRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.name)
        AddHandler ds.Schools.SchoolsRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.name)
        ' RowState is read here because a deleted row's values can no longer be read through the
        ' typed property.
        AddHandler ds.Schools.SchoolsRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString() & " " & e.Row.RowState.ToString())
        ' The school is never accepted, so it is still Added and deleting it detaches it, giving
        ' the final Detached state.
        Dim row = NewSchool(ds, 7)
        row.name = "South High"
        row.Delete()
        Assert.Equal(New String() {"Changing Add North High", "Changed Add North High", "Changing Change South High", "Changed Change South High", "Deleting Delete South High", "Deleted Delete Detached"}, seen)
    End Sub

    <Fact>
    Public Sub EnforcesTheSchemaRules()
        Dim ds As New DataSet2()
        ' Nothing in the seventh place, the fax column, breaks that column's non-null rule.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Schools.AddSchoolsRow(1, "North High", "555-0100", "Ann", "Bob", "Main St", Nothing, "north@example.org", "secret"))
        ' A 51-character email is one over the 50-character limit.
        Assert.Throws(Of ArgumentException)(Sub() ds.Schools.AddSchoolsRow(1, "North High", "555-0100", "Ann", "Bob", "Main St", "555-0101", New String("x"c, 51), "secret"))
        NewSchool(ds, 7)
        ' Schools ids are unique, so a second school with id 7 is rejected.
        Assert.Throws(Of ConstraintException)(Sub() NewSchool(ds, 7))
        Dim book = ds.Books.AddBooksRow("Algebra", 7)
        Assert.Throws(Of ReadOnlyException)(Sub() book.id = 5)
        ' The cast selects the string overload, so the null reaches the non-null AllSchools name
        ' column.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.AllSchools.AddAllSchoolsRow(CType(Nothing, String)))
    End Sub
End Class
