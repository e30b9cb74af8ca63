''' <summary>
''' Checks SystemDataSet, where DeviceNumber rows are keyed by dev_num and carry a school id, School
''' rows are built from a DeviceNumber row, and several child tables link back to the school;
''' AllSchools stands apart and numbers its own rows. The NewSchool helper creates the device before
''' the school, which is the order these tables need. Each test builds a fresh data set and covers
''' one concern: keys, relations, XML, serializers, Clone and Copy, events, column rules, nullable
''' columns or a table without a primary key.
''' </summary>
Public Class SystemDataSetTests

    Private Shared Function NewSchool(ds As SystemDataSet, devNum As String, schoolId As Integer) As SystemDataSet.SchoolRow
        ' dev_num is the DeviceNumber key, so each call needs a new devNum; schoolId becomes the
        ' school's id.
        Dim device = ds.DeviceNumber.AddDeviceNumberRow(devNum, schoolId)
        ' The School row takes the device row rather than an id and copies its id from the
        ' device's school id value.
        Return ds.School.AddSchoolRow(device, "North High", 5550100, "Ann", "Bob", "Main St", 5550101, "north@example.org", "secret")
    End Function

    <Fact>
    Public Sub KeepsRecordsNumberedAndFoundByKey()
        Dim ds As New SystemDataSet()
        Dim north = ds.AllSchools.AddAllSchoolsRow("North High")
        Dim south = ds.AllSchools.AddAllSchoolsRow("South High")
        ' AllSchools numbers rows from 0 regardless of the other tables.
        Assert.Equal(0, north.id)
        Assert.Equal(1, south.id)
        Assert.Same(south, ds.AllSchools.FindByid(1))
        Assert.Equal("South High", ds.AllSchools.FindByid(1).name)
        ' Removal drops the key entry without renumbering: south keeps id 1 at index 0.
        ds.AllSchools.RemoveAllSchoolsRow(north)
        Assert.Null(ds.AllSchools.FindByid(0))
        Assert.Equal(1, ds.AllSchools.Count)
        Assert.Same(south, ds.AllSchools(0))
    End Sub

    <Fact>
    Public Sub RelatesChildRowsToTheirSchool()
        Dim ds As New SystemDataSet()
        ' The school's id of 7 comes from the device, not from anything passed to AddSchoolRow.
        Dim school = NewSchool(ds, "DEV-1", 7)
        Dim device = ds.DeviceNumber.FindBydev_num("DEV-1")
        ' Each child add takes the School row and copies its id into the child's school id column;
        ' in ScienceTools that column is named scool_id.
        Dim book = ds.Books.AddBooksRow("Algebra", school)
        Dim tool = ds.Tools.AddToolsRow("Saw", "Wood", 3, school)
        Dim scienceTool = ds.ScienceTools.AddScienceToolsRow("Lens", 2, school)
        Dim message = ds.Messages.AddMessagesRow(school, "Hello", "Welcome back")
        ' The furniture links to both the school and the device; its own "LAB-1" differs from the
        ' device's "DEV-1", so the device link does not come from that value.
        Dim furniture = ds.LabsFurniture.AddLabsFurnitureRow("LAB-1", school, "Bench", "Wood")
        Dim scienceFurniture = ds.ScienceLabsFurniture.AddScienceLabsFurnitureRow(school, "Hood")

        Assert.Equal(7, school.id)
        Assert.Same(device, school.DeviceNumberRow)
        Assert.Equal(New SystemDataSet.SchoolRow() {school}, device.GetSchoolRows())
        Assert.Equal(New Integer() {7, 7, 7, 7, 7, 7}, New Integer() {book.school_id, tool.school_id, scienceTool.scool_id, message.school_id, furniture.School_id, scienceFurniture.school_id})
        Assert.Same(school, book.SchoolRow)
        Assert.Same(school, tool.SchoolRow)
        Assert.Same(school, scienceTool.SchoolRow)
        Assert.Same(school, message.SchoolRow)
        Assert.Same(school, furniture.SchoolRow)
        Assert.Same(device, furniture.DeviceNumberRow)
        Assert.Same(school, scienceFurniture.SchoolRow)
        Assert.Equal(New SystemDataSet.BooksRow() {book}, school.GetBooksRows())
        Assert.Equal(New SystemDataSet.ToolsRow() {tool}, school.GetToolsRows())
        Assert.Equal(New SystemDataSet.ScienceToolsRow() {scienceTool}, school.GetScienceToolsRows())
        Assert.Equal(New SystemDataSet.MessagesRow() {message}, school.GetMessagesRows())
        Assert.Equal(New SystemDataSet.LabsFurnitureRow() {furniture}, school.GetLabsFurnitureRows())
        ' The same furniture row is reachable from the device as well as from the school.
        Assert.Equal(New SystemDataSet.LabsFurnitureRow() {furniture}, device.GetLabsFurnitureRows())
        Assert.Equal(New SystemDataSet.ScienceLabsFurnitureRow() {scienceFurniture}, school.GetScienceLabsFurnitureRows())
    End Sub

    <Fact>
    Public Sub SavesAsXmlWithSchemaAndLoadsIntoANewDataSet()
        Dim ds As New SystemDataSet()
        Dim school = NewSchool(ds, "DEV-1", 7)
        ds.Books.AddBooksRow("Algebra", school)
        ds.AllSchools.AddAllSchoolsRow("North High")
        Dim buffer As New MemoryStream()
        ' Devices, schools, books and AllSchools go into one document with the schema, and the
        ' stream is rewound before reading.
        ds.WriteXml(buffer, XmlWriteMode.WriteSchema)
        buffer.Position = 0

        Dim loaded As New SystemDataSet()
        loaded.ReadXml(buffer)
        Assert.Equal("North High", loaded.AllSchools.FindByid(0).name)
        Dim book = loaded.Books(0)
        Assert.Equal("Algebra", book.name)
        ' After loading, the chain from book to school to device resolves again through the
        ' relations.
        Assert.Equal("north@example.org", book.SchoolRow.email)
        Assert.Equal("DEV-1", book.SchoolRow.DeviceNumberRow.dev_num)
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXmlSerializerWithTheTypedSchemas()
        Dim ds As New SystemDataSet()
        Dim school = NewSchool(ds, "DEV-1", 7)
        ds.Messages.AddMessagesRow(school, "Hello", "Welcome back")
        Dim serializer As New XmlSerializer(GetType(SystemDataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)

        Dim loaded = CType(serializer.Deserialize(New StringReader(writer.ToString())), SystemDataSet)
        Assert.Equal("Welcome back", loaded.Messages.FindByid(0).text)
        ' The loaded message's SchoolRow is the loaded school object found under id 7.
        Assert.Same(loaded.School.FindByid(7), loaded.Messages(0).SchoolRow)

        Dim messages As New SystemDataSet.MessagesDataTable()
        ' A standalone Messages table has no School rows to pass, so the row is filled field by
        ' field with a bare school_id of 7.
        Dim row = messages.NewMessagesRow()
        row.school_id = 7
        row.title = "Hello"
        row.text = "Welcome back"
        messages.AddMessagesRow(row)
        Dim tableSerializer As New XmlSerializer(GetType(SystemDataSet.MessagesDataTable))
        writer = New StringWriter()
        tableSerializer.Serialize(writer, messages)
        Dim table = CType(tableSerializer.Deserialize(New StringReader(writer.ToString())), SystemDataSet.MessagesDataTable)
        ' Messages numbers its rows from 0, so the single message is found under 0.
        Assert.Equal("Hello", table.FindByid(0).title)

        Dim schemas As New XmlSchemaSet()
        ' The data set schema starts with an xs:any in its namespace, and the table schema fixes
        ' its type name in the second attribute; both are added to the shared set.
        Dim dataSetType = SystemDataSet.GetTypedDataSetSchema(schemas)
        Dim tableType = SystemDataSet.MessagesDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(ds.Namespace, CType(CType(dataSetType.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
        Assert.Equal("MessagesDataTable", CType(tableType.Attributes(1), XmlSchemaAttribute).FixedValue)
        Assert.True(schemas.Contains(ds.Namespace))
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughTheSerializationConstructor(format As SerializationFormat, mode As SchemaSerializationMode)
        Dim ds As New SystemDataSet()
        ' One case uses XML remoting with the schema embedded, the other binary without it; the
        ' tool's link to school 7 must survive both.
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        Dim school = NewSchool(ds, "DEV-1", 7)
        ds.Tools.AddToolsRow("Saw", "Wood", 3, school)
        Dim formatter As New BinaryFormatter()
        Dim buffer As New MemoryStream()
        formatter.Serialize(buffer, ds)
        buffer.Position = 0

        Dim loaded = CType(formatter.Deserialize(buffer), SystemDataSet)
        Assert.Equal("Saw", loaded.Tools.FindByid(0).name)
        Assert.Same(loaded.School.FindByid(7), loaded.Tools(0).SchoolRow)
    End Sub

    <Fact>
    Public Sub CloneAndCopyKeepTheTypedTables()
        Dim ds As New SystemDataSet()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ds.AllSchools.AddAllSchoolsRow("North High")

        Dim clone = CType(ds.Clone(), SystemDataSet)
        Assert.Equal(0, clone.AllSchools.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        ' Rows were only in AllSchools, yet the School property of the clone must still be the
        ' table found by name.
        Assert.Same(clone.Tables("School"), clone.School)

        Dim copy = CType(ds.Copy(), SystemDataSet)
        Assert.Equal("North High", copy.AllSchools.FindByid(0).name)
        Assert.Same(copy.AllSchools.nameColumn, copy.AllSchools.Columns("name"))
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds As New SystemDataSet()
        Dim seen As New List(Of String)
        AddHandler ds.AllSchools.AllSchoolsRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.name)
        AddHandler ds.AllSchools.AllSchoolsRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.name)
        AddHandler ds.AllSchools.AllSchoolsRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.name)
        AddHandler ds.AllSchools.AllSchoolsRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString() & " " & e.Row.RowState.ToString())
        Dim row = ds.AllSchools.AddAllSchoolsRow("North High")
        ' AcceptChanges moves the row to Unchanged, and clearing the list drops its Add events;
        ' deleting an accepted row marks it Deleted and keeps it, so the last event reports
        ' Deleted rather than Detached.
        row.AcceptChanges()
        seen.Clear()
        row.name = "South High"
        row.Delete()
        Assert.Equal(New String() {"Changing Change South High", "Changed Change South High", "Deleting Delete South High", "Deleted Delete Deleted"}, seen)
    End Sub

    <Fact>
    Public Sub EnforcesTheSchemaRules()
        Dim ds As New SystemDataSet()
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.AllSchools.AddAllSchoolsRow(CType(Nothing, String)))
        Assert.Throws(Of ArgumentException)(Sub() ds.AllSchools.AddAllSchoolsRow(New String("x"c, 51)))
        Dim row = ds.AllSchools.AddAllSchoolsRow(New String("x"c, 50))
        Assert.Throws(Of ReadOnlyException)(Sub() row.id = 5)
        ds.DeviceNumber.AddDeviceNumberRow("DEV-1", 7)
        ' dev_num is unique, so reusing "DEV-1", even with another school id, is rejected.
        Assert.Throws(Of ConstraintException)(Sub() ds.DeviceNumber.AddDeviceNumberRow("DEV-1", 8))
        ' The school is built inside the lambda from the first device; the ArgumentException comes
        ' from the 11-character title being too long for its column.
        Assert.Throws(Of ArgumentException)(Sub() ds.Messages.AddMessagesRow(ds.School.AddSchoolRow(ds.DeviceNumber(0), "A", 1, "B", "C", "D", 2, "e", "f"), New String("t"c, 11), "text"))
        ' FindBydev_num on a missing key returns Nothing.
        Assert.Null(ds.DeviceNumber.FindBydev_num("DEV-2"))
    End Sub

    <Fact>
    Public Sub NullableColumnsReportNullsAndRefuseTypedReads()
        Dim ds As New SystemDataSet()
        Dim school = NewSchool(ds, "DEV-1", 7)
        Assert.False(school.IsfaxNull())
        ' fax and email can each be cleared on their own, and each Is…Null tracks only its column.
        school.SetfaxNull()
        Assert.True(school.IsfaxNull())
        Assert.False(school.IsemailNull())
        school.SetemailNull()
        Assert.True(school.IsemailNull())
        ' Reading a null column through its typed property throws StrongTypingException naming the
        ' column in quotes.
        Dim faxRead = Assert.Throws(Of StrongTypingException)(Function() school.fax)
        Assert.Contains("'fax'", faxRead.Message)
        Assert.Throws(Of StrongTypingException)(Function() school.email)
        ' Passing Nothing as title stores a null instead of failing, so title is nullable.
        Dim message = ds.Messages.AddMessagesRow(school, Nothing, "body")
        Assert.True(message.IstitleNull())
    End Sub

    <Fact>
    Public Sub ScienceLabsFurnitureHasNoPrimaryKeyButUniqueIds()
        Dim ds As New SystemDataSet()
        Dim school = NewSchool(ds, "DEV-1", 7)
        Dim first = ds.ScienceLabsFurniture.AddScienceLabsFurnitureRow(school, "Hood")
        Dim second = ds.ScienceLabsFurniture.AddScienceLabsFurnitureRow(school, "Sink")
        ' The table has no primary key, yet the id counter still numbers rows 0 and 1; Rows.Find
        ' needs a primary key, so lookup by id throws.
        Assert.Empty(ds.ScienceLabsFurniture.PrimaryKey)
        Assert.Equal(1, second.id)
        Assert.Throws(Of MissingPrimaryKeyException)(Function() ds.ScienceLabsFurniture.Rows.Find(0))
        ' The second value is required even though the table has no key.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.ScienceLabsFurniture.AddScienceLabsFurnitureRow(school, Nothing))
    End Sub
End Class
