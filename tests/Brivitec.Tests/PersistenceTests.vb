''' <summary>
''' Checks that a filled store comes back with the same rows after three round trips: an XML file
''' with embedded schema, XmlSerializer and BinaryFormatter. It also checks that Clone keeps only
''' the table structure. Filled builds one row per table, and AssertSameRows checks those rows in
''' each copy.
''' </summary>
Public Class PersistenceTests

    Private Shared Function Filled() As iecloneDataSet
        Dim ds As New iecloneDataSet()
        Dim group = ds.RSSGroups.AddRSSGroupsRow("News", 0)
        Dim channel = ds.RSSChannels.AddRSSChannelsRow(group.ID, "World", "http://example.org/world", "Mon")
        ds.RSSFEEDS.AddRSSFEEDSRow(CStr(channel.ID), "Storm", "Rain", "http://e.org/1", "Mon", "ed", "Ann")
        ds.SearchProviders.AddSearchProvidersRow("Web", True, "http://search.example.org/?q=")
        Return ds
    End Function

    ''' <summary>
    ''' Rows are looked up as -1 because each table numbers new rows downward from -1. The last
    ''' assertion shows that a loaded copy keeps counting, so its next channel gets -2 rather than
    ''' reusing -1.
    ''' </summary>
    Private Shared Sub AssertSameRows(ByVal copy As iecloneDataSet)
        Assert.Equal("News", copy.RSSGroups.FindByID(-1).GroupTitle)
        Dim channel = copy.RSSChannels.FindByID(-1)
        Assert.Equal({"World", "http://example.org/world", "Mon"}, {channel.ChannelTitle, channel.Link, channel.LastBuildDate})
        Assert.Equal(-1, channel.GroupID)
        Dim item = copy.RSSFEEDS.FindByID(-1)
        Assert.Equal({"-1", "Storm", "Rain", "Ann"}, {item.ChannelID, item.Title, item.Description, item.Author})
        Assert.True(copy.SearchProviders.FindByID(-1).IsDefault)
        Assert.Equal(1, copy.RSSFEEDS.Count)
        Assert.Equal(-2, copy.RSSChannels.AddRSSChannelsRow(-1, "Next", "http://example.org/next", "Tue").ID)
    End Sub

    <Fact>
    Public Sub WriteXmlWithSchemaThenReadXmlGivesTheSameRows()
        Dim path = IO.Path.GetTempFileName()
        Try
            Filled().WriteXml(path, Data.XmlWriteMode.WriteSchema)
            ' The file must contain the embedded schema, otherwise ReadXml on a fresh store would
            ' have to infer it.
            Assert.Contains("<xs:schema", File.ReadAllText(path))
            Dim copy As New iecloneDataSet()
            copy.ReadXml(path)
            AssertSameRows(copy)
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripGivesTheSameRows()
        Dim serializer As New XmlSerializer(GetType(iecloneDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, Filled())
        AssertSameRows(CType(serializer.Deserialize(New StringReader(text.ToString())), iecloneDataSet))
    End Sub

    <Fact>
    Public Sub BinaryFormatterRoundTripGivesTheSameRows()
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, Filled())
        ' The stream is rewound after writing, otherwise Deserialize would start reading at its
        ' end.
        stream.Position = 0
        AssertSameRows(CType(formatter.Deserialize(stream), iecloneDataSet))
    End Sub

    <Fact>
    Public Sub CloneKeepsTheTypedTablesWithoutRows()
        ' Clone copies tables, columns and constraints but no rows. The row counts are therefore
        ' 0, while the 50-character limit on ChannelTitle and all four tables remain, and new rows
        ' can still be added.
        Dim copy = CType(Filled().Clone(), iecloneDataSet)
        Assert.Equal(0, copy.RSSFEEDS.Count)
        Assert.Equal(0, copy.SearchProviders.Count)
        Assert.Equal(50, copy.RSSChannels.ChannelTitleColumn.MaxLength)
        Assert.Equal("Web", copy.SearchProviders.AddSearchProvidersRow("Web", True, "http://s.example.org").ProviderTitle)
        Assert.Equal(4, copy.Tables.Count)
    End Sub
End Class
