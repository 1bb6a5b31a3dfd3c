''' <summary>
''' Exercises the typed tables of iecloneDataSet directly. It covers adding rows through the typed
''' Add methods, finding them by ID and removing them, the length and key limits the tables enforce,
''' null handling of empty columns, and the typed change events. Each test builds its own store, so
''' no state is shared between them.
''' </summary>
Public Class StoreTests

    <Fact>
    Public Sub RssGroupsChannelsAndFeedsAreAddedFoundAndRemoved()
        Dim ds As New iecloneDataSet()
        Dim news = ds.RSSGroups.AddRSSGroupsRow("News", 0)
        Dim tech = ds.RSSGroups.AddRSSGroupsRow("Tech", news.ID)
        Dim world = ds.RSSChannels.AddRSSChannelsRow(news.ID, "World", "http://example.org/world", "Mon, 14 Dec 2026")
        Dim dev = ds.RSSChannels.AddRSSChannelsRow(tech.ID, "Dev", "http://example.org/dev", "Tue, 15 Dec 2026")
        Dim first = ds.RSSFEEDS.AddRSSFEEDSRow(CStr(world.ID), "Storm", "Rain", "http://e.org/1", "Mon", "ed", "Ann")
        Dim second = ds.RSSFEEDS.AddRSSFEEDSRow(CStr(dev.ID), "Release", "v2", "http://e.org/2", "Tue", "ed", "Bob")

        ' Each table numbers its own rows from -1 downward, so groups, channels and feeds all
        ' start at -1 independently.
        Assert.Equal({-1, -2}, {news.ID, tech.ID})
        Assert.Equal(-1, tech.ParentID)
        Assert.Equal({-1, -2}, {world.ID, dev.ID})
        Assert.Equal({-1, -2}, {first.ID, second.ID})
        Assert.Same(dev, ds.RSSChannels.FindByID(-2))
        Assert.Equal(-2, ds.RSSChannels.FindByID(-2).GroupID)
        ' FindByID returns Nothing for an ID that is not in the table, rather than throwing.
        Assert.Null(ds.RSSChannels.FindByID(7))
        Dim titles As New List(Of String)
        For Each item As iecloneDataSet.RSSFEEDSRow In ds.RSSFEEDS
            titles.Add(item.Title)
        Next
        ' Enumerating a table yields its rows in the order they were added.
        Assert.Equal({"Storm", "Release"}, titles)

        ' Removing drops the row from the table entirely, so it can no longer be found and the
        ' remaining row moves to index 0.
        ds.RSSFEEDS.RemoveRSSFEEDSRow(first)
        Assert.Null(ds.RSSFEEDS.FindByID(-1))
        Assert.Equal(1, ds.RSSFEEDS.Count)
        Assert.Equal("Release", ds.RSSFEEDS(0).Title)
    End Sub

    <Fact>
    Public Sub SearchProvidersAreAddedFoundAndRemoved()
        Dim ds As New iecloneDataSet()
        Dim web = ds.SearchProviders.AddSearchProvidersRow("Web", True, "http://search.example.org/?q=")
        Dim wiki = ds.SearchProviders.AddSearchProvidersRow("Wiki", False, "http://wiki.example.org/?s=")

        Dim found = ds.SearchProviders.FindByID(wiki.ID)
        Assert.Equal("Wiki", found.ProviderTitle)
        Assert.False(found.IsDefault)
        Assert.Equal("http://wiki.example.org/?s=", found.ProviderURL)
        Assert.True(ds.SearchProviders.FindByID(web.ID).IsDefault)

        ds.SearchProviders.RemoveSearchProvidersRow(web)
        Assert.Null(ds.SearchProviders.FindByID(-1))
        Assert.Same(wiki, ds.SearchProviders(0))
    End Sub

    <Fact>
    Public Sub TooLongTitleAndDuplicateIdAreRefused()
        Dim ds As New iecloneDataSet()
        Dim channel = ds.RSSChannels.AddRSSChannelsRow(-1, New String("x"c, 50), "http://example.org", "today")
        ' ChannelTitle holds at most 50 characters; a 51-character value is refused and the old
        ' value stays.
        Assert.Throws(Of ArgumentException)(Sub() channel.ChannelTitle = New String("x"c, 51))
        Assert.Equal(50, channel.ChannelTitle.Length)

        Dim twin = ds.RSSChannels.NewRSSChannelsRow()
        twin.ID = channel.ID
        ' A second row with an existing ID breaks the key constraint and is not added, so the
        ' count stays at 1.
        Assert.Throws(Of ConstraintException)(Sub() ds.RSSChannels.AddRSSChannelsRow(twin))
        Assert.Equal(1, ds.RSSChannels.Count)
    End Sub

    <Fact>
    Public Sub EmptyColumnThrowsStrongTypingException()
        Dim ds As New iecloneDataSet()
        Dim group = ds.RSSGroups.NewRSSGroupsRow()
        ds.RSSGroups.AddRSSGroupsRow(group)
        Assert.True(group.IsGroupTitleNull())
        ' A row added without values holds DBNull in GroupTitle, so the typed getter throws.
        ' IsGroupTitleNull lets callers test first, and SetGroupTitleNull puts DBNull back.
        Assert.Throws(Of StrongTypingException)(Function() group.GroupTitle)

        group.GroupTitle = "News"
        Assert.False(group.IsGroupTitleNull())
        group.SetGroupTitleNull()
        Assert.True(group.IsGroupTitleNull())
    End Sub

    <Fact>
    Public Sub TypedRowEventsCarryTheRowAndAction()
        Dim ds As New iecloneDataSet()
        Dim changed As New List(Of iecloneDataSet.RSSChannelsRowChangeEvent)
        Dim deleted As New List(Of iecloneDataSet.RSSFEEDSRowChangeEvent)
        AddHandler ds.RSSChannels.RSSChannelsRowChanged, Sub(sender, e) changed.Add(e)
        AddHandler ds.RSSFEEDS.RSSFEEDSRowDeleted, Sub(sender, e) deleted.Add(e)

        Dim channel = ds.RSSChannels.AddRSSChannelsRow(-1, "World", "http://example.org", "today")
        Dim item = ds.RSSFEEDS.AddRSSFEEDSRow("-1", "Storm", "Rain", "http://e.org/1", "Mon", "ed", "Ann")
        item.Delete()

        ' Only the channel add reaches the channel handler, once, with Action Add. The feed add
        ' raises events on a different table, and Delete raises the deleted event with Action
        ' Delete.
        Assert.Single(changed)
        Assert.Same(channel, changed(0).Row)
        Assert.Equal(DataRowAction.Add, changed(0).Action)
        Assert.Single(deleted)
        Assert.Same(item, deleted(0).Row)
        Assert.Equal(DataRowAction.Delete, deleted(0).Action)
    End Sub
End Class
