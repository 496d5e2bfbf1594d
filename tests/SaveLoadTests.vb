''' <summary>
''' Round-trips a filled Sets data set through WriteXml and ReadXml, through XmlSerializer, and
''' through BinaryFormatter in both remoting formats. Each result is checked with one shared
''' assertion helper. FilledSets builds the fixture and AssertFilled checks it, and the other test
''' classes use both. A change to one must therefore be matched in the other.
''' </summary>
Public Class SaveLoadTests

    ''' <summary>
    ''' Builds one Regression set holding Login (SeqNum 1, two parameter values) and Search (SeqNum
    ''' 2, one value).
    ''' </summary>
    Friend Shared Function FilledSets() As Sets
        Dim ds As New Sets()
        Dim regression = ds._Sets.AddSetsRow(Guid.NewGuid(), "Regression", "all", "", False)
        Dim login = ds.TestCases.AddTestCasesRow(Guid.NewGuid(), regression, 1, Guid.NewGuid(), "Login", "", False)
        Dim search = ds.TestCases.AddTestCasesRow(Guid.NewGuid(), regression, 2, Guid.NewGuid(), "Search", "", False)
        ds.ParamValues.AddParamValuesRow(Guid.NewGuid(), login, "user", "alice")
        ds.ParamValues.AddParamValuesRow(Guid.NewGuid(), login, "password", "secret")
        ds.ParamValues.AddParamValuesRow(Guid.NewGuid(), search, "query", "telroro")
        Return ds
    End Function

    Friend Shared Sub AssertFilled(ds As Sets)
        Dim regression = ds._Sets.Single()
        Assert.Equal("Regression", regression.Name)
        Dim cases = regression.GetTestCasesRows().OrderBy(Function(t) t.SeqNum).ToArray()
        Assert.Equal({"Login", "Search"}, cases.Select(Function(t) t.Name))
        ' The name=value pairs are sorted as strings because child order is not relied on, so
        ' password comes before user.
        Assert.Equal({"password=secret", "user=alice"}, cases(0).GetParamValuesRows().Select(Function(p) p.ParamName & "=" & p.ParamValue).OrderBy(Function(s) s))
        Assert.Equal("query", cases(1).GetParamValuesRows().Single().ParamName)
        ' Checks that the relation is rebuilt after loading, not just the column values.
        Assert.Same(regression, cases(1).SetsRow)
    End Sub

    <Fact>
    Public Sub WriteXmlReadsBackIntoANewSet()
        Dim text As New StringWriter()
        FilledSets().WriteXml(text)

        Dim loaded As New Sets()
        ' The fresh Sets already defines its tables, keys and relations, so the XML rows load into
        ' that schema.
        loaded.ReadXml(New StringReader(text.ToString()))

        AssertFilled(loaded)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTrip()
        Dim serializer As New XmlSerializer(GetType(Sets))
        Dim text As New StringWriter()
        serializer.Serialize(text, FilledSets())

        AssertFilled(CType(serializer.Deserialize(New StringReader(text.ToString())), Sets))
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml)>
    <InlineData(SerializationFormat.Binary)>
    Public Sub BinaryFormatterRoundTrip(format As SerializationFormat)
        Dim ds = FilledSets()
        ' RemotingFormat chooses whether the tables are written as XML or as binary, and the
        ' theory runs both.
        ds.RemotingFormat = format
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' Rewinding is needed because Serialize leaves the position at the end of the stream.
        stream.Position = 0

        Dim loaded = CType(formatter.Deserialize(stream), Sets)

        AssertFilled(loaded)
        ' Adding a third test case after loading shows the relation still works on the
        ' deserialized copy, so the set's children go from two to three.
        loaded.TestCases.AddTestCasesRow(Guid.NewGuid(), loaded._Sets(0), 3, Guid.NewGuid(), "Logout", "", False)
        Assert.Equal(3, loaded._Sets(0).GetTestCasesRows().Length)
    End Sub
End Class
