''' <summary>
''' Builds a small in-memory RSS store and saves it, with its schema, to the file named by the
''' single argument. It then loads that file into a fresh store and prints each channel with its
''' feed items, followed by the default search provider. Rows are added parent first, because each
''' child row takes the generated ID of a row added before it.
''' </summary>
Module Program

    Function Main(ByVal args() As String) As Integer
        If args.Length <> 1 Then
            Console.WriteLine("Usage: mono Example.exe <file.xml>  (writes a small RSS store to the file and reads it back)")
            Return 1
        End If

        Dim store As New iecloneDataSet()
        Dim group = store.RSSGroups.AddRSSGroupsRow("News", 0)
        Dim channel = store.RSSChannels.AddRSSChannelsRow(group.ID, "World news", "http://example.org/world", "Tue, 15 Dec 2026")
        ' Feed rows keep their channel ID as text, so the channel's generated number is converted
        ' with CStr.
        store.RSSFEEDS.AddRSSFEEDSRow(CStr(channel.ID), "Storm reaches the coast", "Heavy rain", "http://example.org/1", "Tue, 15 Dec 2026", "desk", "Ann")
        store.RSSFEEDS.AddRSSFEEDSRow(CStr(channel.ID), "Bridge reopens", "Traffic flows", "http://example.org/2", "Tue, 15 Dec 2026", "desk", "Bob")
        store.SearchProviders.AddSearchProvidersRow("Example Search", True, "http://search.example.org/?q=")
        store.SearchProviders.AddSearchProvidersRow("Example Wiki", False, "http://wiki.example.org/?s=")
        ' WriteSchema embeds the schema in the file so ReadXml can rebuild the column types and
        ' keys before loading rows.
        store.WriteXml(args(0), XmlWriteMode.WriteSchema)

        Dim reloaded As New iecloneDataSet()
        reloaded.ReadXml(args(0))
        For Each readChannel As iecloneDataSet.RSSChannelsRow In reloaded.RSSChannels
            Console.WriteLine("Channel {0}: {1} <{2}>", readChannel.ID, readChannel.ChannelTitle, readChannel.Link)
            For Each item As iecloneDataSet.RSSFEEDSRow In reloaded.RSSFEEDS
                ' Items are matched by comparing text, so the channel ID is converted the same way
                ' it was when the item was stored.
                If item.ChannelID = CStr(readChannel.ID) Then
                    Console.WriteLine("  - {0} ({1}, by {2})", item.Title, item.pubDate, item.Author)
                End If
            Next
        Next
        For Each provider As iecloneDataSet.SearchProvidersRow In reloaded.SearchProviders
            If provider.IsDefault Then
                Console.WriteLine("Default search provider: {0} <{1}>", provider.ProviderTitle, provider.ProviderURL)
            End If
        Next
        Return 0
    End Function
End Module
