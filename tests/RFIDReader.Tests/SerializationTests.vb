''' <summary>
''' Checks that the typed RFIDDataSet keeps its users through three kinds of round trip: an XML
''' file, an XmlSerializer and a BinaryFormatter, the last two in both schema serialization modes.
''' It also checks that the typed schemas name the data set, the table and its columns. Each round
''' trip builds its data with TwoUsers and checks the result with AssertTwoUsers.
''' </summary>
Public Class SerializationTests

    <Fact>
    Public Sub XmlFile_LoadsTheSameUsers_AndTheNextUserGetsTheNextID()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Try
            TwoUsers().WriteXml(file)
            Dim loaded As New RFIDDataSet()
            loaded.ReadXml(file)

            AssertTwoUsers(loaded)
            ' The two loaded rows hold IDs 0 and 1, so this needs the loaded table to go on
            ' numbering at 2 rather than start again at 0.
            Assert.Equal(2, loaded.Users.AddUsersRow("0411223344", "Grace", "Hopper", "Compilers").ID)
        Finally
            ' Finally removes the temporary file even when an assertion fails.
            IO.File.Delete(file)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializer_RoundTripGivesTheUsers(mode As SchemaSerializationMode)
        Dim ds As RFIDDataSet = TwoUsers()
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(RFIDDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)

        Dim back As RFIDDataSet = CType(serializer.Deserialize(New StringReader(text.ToString())), RFIDDataSet)
        AssertTwoUsers(back)
        ' The typed Users property and the lookup by name must give one and the same table object
        ' after deserializing.
        Assert.Same(back.Tables("Users"), back.Users)
    End Sub

    <Fact>
    Public Sub TypedSchemas_NameTheDataSetAndTheTable()
        Dim xs As New XmlSchemaSet()
        Dim type As XmlSchemaComplexType = RFIDDataSet.GetTypedDataSetSchema(xs)
        ' The first item of the data set type's sequence must be an any element bound to the data
        ' set's schema namespace.
        Assert.Equal("http://tempuri.org/RFIDDataSet.xsd", CType(CType(type.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
        Dim schemaText As New StringWriter()
        ' Single needs exactly one schema in the set.
        xs.Schemas().Cast(Of XmlSchema)().Single().Write(schemaText)
        For Each column In {"ID", "TagNumber", "FirstName", "LastName", "BookName"}
            ' This is only a substring check on the written schema, so it finds each column name
            ' anywhere it appears as a name attribute.
            Assert.Contains("name=""" & column & """", schemaText.ToString())
        Next

        Dim attributes = RFIDDataSet.UsersDataTable.GetTypedTableSchema(New XmlSchemaSet()).Attributes.Cast(Of XmlSchemaAttribute)()
        ' The table's schema type carries fixed attributes giving the typed table's class name and
        ' its namespace.
        Assert.Equal("UsersDataTable", attributes.Single(Function(a) a.Name = "tableTypeName").FixedValue)
        Assert.Equal("http://tempuri.org/RFIDDataSet.xsd", attributes.Single(Function(a) a.Name = "namespace").FixedValue)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatter_RoundTripGivesTheUsers(mode As SchemaSerializationMode)
        Dim ds As RFIDDataSet = TwoUsers()
        ds.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' Rewinding is needed because Serialize leaves the position at the end, where Deserialize
        ' would find nothing to read.
        stream.Position = 0

        Dim back As RFIDDataSet = CType(formatter.Deserialize(stream), RFIDDataSet)
        AssertTwoUsers(back)
        Assert.Same(back.Tables("Users"), back.Users)
    End Sub

End Class
