''' <summary>
''' Checks SystemDataBaseDataSet_AllTables, in which a School table, keyed by a caller-given id, is
''' related to Tools, Books and four furniture or tool tables, while AllSchools stands apart. Tools
''' rows take their id from a parent School row; Books link through school_id; the other child
''' tables link through the id they number from 0. Each test builds a fresh data set and covers one
''' concern: keys, relations, XML, XmlSerializer, BinaryFormatter, Clone and Copy, events, column
''' rules or nullable columns.
''' </summary>
Public Class SystemDataBaseDataSet_AllTablesTests

    Private Shared Function NewSchool(ds As SystemDataBaseDataSet_AllTables, id As Integer) As SystemDataBaseDataSet_AllTables.SchoolRow
        ' The third and seventh values are integers here, and the id is the caller's, so the same
        ' id cannot be used twice in one data set.
        Return ds.School.AddSchoolRow(id, "North High", 5550100, "Ann", "Bob", "Main St", 5550101, "north@example.org", "secret")
    End Function

    <Fact>
    Public Sub KeepsRecordsNumberedAndFoundByKey()
        Dim ds As New SystemDataBaseDataSet_AllTables()
        Dim algebra = ds.Books.AddBooksRow("Algebra", 7)
        Dim biology = ds.Books.AddBooksRow("Biology", 7)
        Assert.Equal(New Integer() {0, 1}, New Integer() {algebra.id, biology.id})
        Assert.Same(biology, ds.Books.FindByid(1))
        Assert.Equal(7, ds.Books.FindByid(1).school_id)
        ' FindByid returns the very object the helper added, not a copy.
        Assert.Same(NewSchool(ds, 7), ds.School.FindByid(7))
        ' Removing a book leaves the school and the other book alone.
        ds.Books.RemoveBooksRow(algebra)
        Assert.Null(ds.Books.FindByid(0))
        Assert.Equal(1, ds.Books.Count)
    End Sub

    <Fact>
    Public Sub RelatesChildRowsToTheirSchoolById()
        Dim ds As New SystemDataBaseDataSet_AllTables()
        Dim school = NewSchool(ds, 0)
        ' Tools takes the parent School row instead of an id, and its own id is copied from that
        ' school, so a school can hold only one tool.
        Dim tool = ds.Tools.AddToolsRow(school, "Saw", "Wood", 3)
        ' The 0 passed as school_id matches the school's id 0, which is what links the book.
        Dim book = ds.Books.AddBooksRow("Algebra", 0)
        ' None of the values passed to these four tables is 0; the link to the school with id 0
        ' comes through the id each table gives its first row.
        Dim labs = ds.LabsFurniture.AddLabsFurnitureRow(4, 8, 2, 1)
        Dim libraries = ds.LibrariesFurniture.AddLibrariesFurnitureRow(4, 8, 2)
        Dim scienceLabs = ds.ScienceLabsFurniture.AddScienceLabsFurnitureRow("Desktop", 12)
        Dim scienceTools = ds.ScienceTools.AddScienceToolsRow("Lens", 2)

        Assert.Equal(school.id, tool.id)
        Assert.Same(school, tool.SchoolRow)
        Assert.Equal(New SystemDataBaseDataSet_AllTables.ToolsRow() {tool}, school.GetToolsRows())
        Assert.Same(school, book.SchoolRow)
        Assert.Equal(New SystemDataBaseDataSet_AllTables.BooksRow() {book}, school.GetBooksRows())
        Assert.Same(school, labs.SchoolRow)
        Assert.Equal(New SystemDataBaseDataSet_AllTables.LabsFurnitureRow() {labs}, school.GetLabsFurnitureRows())
        Assert.Same(school, libraries.SchoolRow)
        Assert.Equal(New SystemDataBaseDataSet_AllTables.LibrariesFurnitureRow() {libraries}, school.GetLibrariesFurnitureRows())
        Assert.Same(school, scienceLabs.SchoolRow)
        Assert.Equal(New SystemDataBaseDataSet_AllTables.ScienceLabsFurnitureRow() {scienceLabs}, school.GetScienceLabsFurnitureRows())
        Assert.Same(school, scienceTools.SchoolRow)
        Assert.Equal(New SystemDataBaseDataSet_AllTables.ScienceToolsRow() {scienceTools}, school.GetScienceToolsRows())
    End Sub

    <Fact>
    Public Sub SavesAsXmlWithSchemaAndLoadsIntoANewDataSet()
        Dim ds As New SystemDataBaseDataSet_AllTables()
        ' The tool gets id 3 from its school, so after loading it is found under 3 and its
        ' SchoolRow still reaches the school's email.
        ds.Tools.AddToolsRow(NewSchool(ds, 3), "Saw", "Wood", 3)
        ds.AllSchools.AddAllSchoolsRow("North High")
        Dim buffer As New MemoryStream()
        ds.WriteXml(buffer, XmlWriteMode.WriteSchema)
        buffer.Position = 0

        Dim loaded As New SystemDataBaseDataSet_AllTables()
        loaded.ReadXml(buffer)
        Assert.Equal("North High", loaded.AllSchools.FindByid(0).name)
        Assert.Equal("Wood", loaded.Tools.FindByid(3).department)
        ' The relation is rebuilt on load, so the loaded tool reaches its school's email.
        Assert.Equal("north@example.org", loaded.Tools(0).SchoolRow.email)
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXmlSerializerWithTheTypedSchemas()
        Dim ds As New SystemDataBaseDataSet_AllTables()
        ' This ScienceTools row is added before any school exists and is accepted; its link
        ' resolves once school 0 is added.
        ds.ScienceTools.AddScienceToolsRow("Lens", 2)
        NewSchool(ds, 0)
        Dim serializer As New XmlSerializer(GetType(SystemDataBaseDataSet_AllTables))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)

        Dim loaded = CType(serializer.Deserialize(New StringReader(writer.ToString())), SystemDataBaseDataSet_AllTables)
        Assert.Equal("Lens", loaded.ScienceTools.FindByid(0).name)
        Assert.Same(loaded.School.FindByid(0), loaded.ScienceTools(0).SchoolRow)

        Dim tools As New SystemDataBaseDataSet_AllTables.ScienceToolsDataTable()
        tools.AddScienceToolsRow("Lens", 2)
        ' The ScienceTools table serializes on its own, and its number value survives the trip.
        Dim tableSerializer As New XmlSerializer(GetType(SystemDataBaseDataSet_AllTables.ScienceToolsDataTable))
        writer = New StringWriter()
        tableSerializer.Serialize(writer, tools)
        Dim table = CType(tableSerializer.Deserialize(New StringReader(writer.ToString())), SystemDataBaseDataSet_AllTables.ScienceToolsDataTable)
        Assert.Equal(2, table.FindByid(0).number)

        Dim schemas As New XmlSchemaSet()
        ' The data set schema starts with an xs:any in its namespace, and the table schema fixes
        ' its type name in the second attribute; both join the shared set.
        Dim dataSetType = SystemDataBaseDataSet_AllTables.GetTypedDataSetSchema(schemas)
        Dim tableType = SystemDataBaseDataSet_AllTables.ScienceToolsDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(ds.Namespace, CType(CType(dataSetType.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
        Assert.Equal("ScienceToolsDataTable", CType(tableType.Attributes(1), XmlSchemaAttribute).FixedValue)
        Assert.True(schemas.Contains(ds.Namespace))
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughTheSerializationConstructor(format As SerializationFormat, mode As SchemaSerializationMode)
        Dim ds As New SystemDataBaseDataSet_AllTables()
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        ' As above, the child row comes before its school, and after either kind of remoting the
        ' link to school 0 is restored.
        ds.LibrariesFurniture.AddLibrariesFurnitureRow(4, 8, 2)
        NewSchool(ds, 0)
        Dim formatter As New BinaryFormatter()
        Dim buffer As New MemoryStream()
        formatter.Serialize(buffer, ds)
        buffer.Position = 0

        Dim loaded = CType(formatter.Deserialize(buffer), SystemDataBaseDataSet_AllTables)
        Assert.Equal(8, loaded.LibrariesFurniture.FindByid(0).chairs)
        Assert.Same(loaded.School.FindByid(0), loaded.LibrariesFurniture(0).SchoolRow)
    End Sub

    <Fact>
    Public Sub CloneAndCopyKeepTheTypedTables()
        Dim ds As New SystemDataBaseDataSet_AllTables()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' This LabsFurniture row has no school in the data set at all and is still accepted.
        ds.LabsFurniture.AddLabsFurnitureRow(4, 8, 2, 1)

        Dim clone = CType(ds.Clone(), SystemDataBaseDataSet_AllTables)
        Assert.Equal(0, clone.LabsFurniture.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        ' Clone keeps no rows, but the typed School property must be the table found by name.
        Assert.Same(clone.Tables("School"), clone.School)

        Dim copy = CType(ds.Copy(), SystemDataBaseDataSet_AllTables)
        ' board holds the fourth value passed, 1.
        Assert.Equal(1, copy.LabsFurniture.FindByid(0).board)
        Assert.Same(copy.LabsFurniture.boardColumn, copy.LabsFurniture.Columns("board"))
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds As New SystemDataBaseDataSet_AllTables()
        Dim seen As New List(Of String)
        AddHandler ds.Tools.ToolsRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.name)
        AddHandler ds.Tools.ToolsRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.name)
        AddHandler ds.Tools.ToolsRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.name)
        AddHandler ds.Tools.ToolsRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString() & " " & e.Row.RowState.ToString())
        ' The helper first adds the school, whose events go to School's handlers; only the tool's
        ' own add, change and delete are recorded, ending Detached because it was never accepted.
        Dim row = ds.Tools.AddToolsRow(NewSchool(ds, 0), "Saw", "Wood", 3)
        row.name = "Drill"
        row.Delete()
        Assert.Equal(New String() {"Changing Add Saw", "Changed Add Saw", "Changing Change Drill", "Changed Change Drill", "Deleting Delete Drill", "Deleted Delete Detached"}, seen)
    End Sub

    <Fact>
    Public Sub EnforcesTheSchemaRules()
        Dim ds As New SystemDataBaseDataSet_AllTables()
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Books.AddBooksRow(Nothing, 7))
        ' Ten characters is the ScienceTools name limit: 11 fails and the next call with 10
        ' passes.
        Assert.Throws(Of ArgumentException)(Sub() ds.ScienceTools.AddScienceToolsRow(New String("x"c, 11), 1))
        Dim tools = ds.ScienceTools.AddScienceToolsRow(New String("x"c, 10), 1)
        Assert.Throws(Of ReadOnlyException)(Sub() tools.id = 5)
        Dim school = NewSchool(ds, 7)
        ' A second school with id 7 violates the unique School key.
        Assert.Throws(Of ConstraintException)(Sub() NewSchool(ds, 7))
        ds.Tools.AddToolsRow(school, "Saw", "Wood", 3)
        ' A second tool for the same school would copy id 7 again, so the unique Tools key rejects
        ' it.
        Assert.Throws(Of ConstraintException)(Sub() ds.Tools.AddToolsRow(school, "Drill", "Wood", 1))
        ' FindByid on a missing key returns Nothing instead of throwing.
        Assert.Null(ds.School.FindByid(8))
    End Sub

    <Fact>
    Public Sub NullableColumnsReportNullsAndRefuseTypedReads()
        Dim ds As New SystemDataBaseDataSet_AllTables()
        Dim furniture = ds.LabsFurniture.AddLabsFurnitureRow(4, 8, 2, 1)
        ' Is…Null tests the column without reading it through the typed property.
        Assert.False(furniture.IsboardNull())
        ' SetboardNull clears only board; tables keeps its value.
        furniture.SetboardNull()
        Assert.True(furniture.IsboardNull())
        Assert.False(furniture.IstablesNull())
        ' Reading a null column through its typed property throws StrongTypingException, and the
        ' message names the column in quotes.
        Dim boardRead = Assert.Throws(Of StrongTypingException)(Function() furniture.board)
        Assert.Contains("'board'", boardRead.Message)
        Dim school = NewSchool(ds, 7)
        ' email can also be cleared; fax keeps its value.
        school.SetemailNull()
        Assert.True(school.IsemailNull())
        Assert.False(school.IsfaxNull())
        Assert.Throws(Of StrongTypingException)(Function() school.email)
    End Sub
End Class
