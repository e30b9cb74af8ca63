' Keeps a list of schools in an XML file through the SystemDataSet data set.
Module Program
    Function Main(args As String()) As Integer
        ' Without a file path it prints usage and returns 1; a normal run returns 0.
        If args.Length < 1 Then
            Console.WriteLine("usage: SchoolsExample <file.xml> [school name]...")
            Console.WriteLine("Reads the file if it exists, adds each school to AllSchools, writes the file back and lists every school.")
            Return 1
        End If
        Dim data As New SystemDataSet()
        ' A missing file is not an error: the list starts empty and the write creates the file.
        If File.Exists(args(0)) Then data.ReadXml(args(0))
        For Each name In args.Skip(1)
            ' Each name gets the next number from AllSchools' own id counter.
            data.AllSchools.AddAllSchoolsRow(name)
        Next
        ' The file is rewritten whole, schema included, even when no names were given.
        data.WriteXml(args(0), XmlWriteMode.WriteSchema)
        For Each school As SystemDataSet.AllSchoolsRow In data.AllSchools
            Console.WriteLine(school.id & " " & school.name)
        Next
        Return 0
    End Function
End Module
