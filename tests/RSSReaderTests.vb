''' <summary>
''' The reader against the feed stand-in on 127.0.0.1; each test writes the feeds it needs.
''' </summary>
Public Class RSSReaderTests
    Implements IDisposable

    Private Const FirstHost As String = "www.community-forum.example"
    Private Const SecondHost As String = "forum.second-site.example"
    ''' <summary>
    ''' Each test instance gets its own random folder under the temp path. xUnit builds a new
    ''' instance per test, so the constructor and Dispose wrap every test and feeds never carry over
    ''' between tests.
    ''' </summary>
    Private ReadOnly mFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly mServer As New FeedServer.FeedServer(mFolder)
    Private ReadOnly mReader As New RECore.RE_Controls.RE_RECoreRSSReader
    Private ReadOnly mHost As Form

    Public Sub New()
        IO.Directory.CreateDirectory(mFolder)
        ' Start returns the port. Setting the process-wide default proxy sends the reader's
        ' requests for both hosts to the local server, which answers with the file WriteFeed named
        ' after that host.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", mServer.Start())
        mHost = TestHost.Show(mReader)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form is disposed before the server stops. Delete with True also removes the feed
        ' files written into the folder.
        mHost.Dispose()
        mServer.Stop()
        IO.Directory.Delete(mFolder, True)
    End Sub

    Private Sub WriteFeed(ByVal host As String, ByVal items As String)
        IO.File.WriteAllText(IO.Path.Combine(mFolder, host & ".xml"), "<rss version=""2.0""><channel><title>Forum</title>" & items & "</channel></rss>")
    End Sub

    Private Shared Function Post(ByVal title As String) As String
        ' The title is reused in the link and description, so each row's Name can be checked
        ' against it; the date is fixed.
        Return "<item><title>" & title & "</title><link>http://forum.example/" & title & "</link><description>Text zu " & title & "</description><pubDate>Tue, 15 Dec 2026 10:00:00 +0100</pubDate></item>"
    End Function

    Private Function Rows() As ListViewItem()
        Return TestHost.Find(Of ListView)(mReader, "lvwRSSFeed").Items.Cast(Of ListViewItem).ToArray
    End Function

    Private Sub Reload()
        CType(TestHost.Find(Of ToolStrip)(mReader, "ToolStrip").Items("Button_Reload"), ToolStripButton).PerformClick()
    End Sub

    ''' <summary>
    ''' Double-clicks the one status row and returns the text of the dialog that it opens.
    ''' </summary>
    Private Function DialogOfStatusRow(ByVal dialogName As String) As String
        Dim list As ListView = TestHost.Find(Of ListView)(mReader, "lvwRSSFeed")
        ' The double-click is raised on the list, not on an item, so the first row is selected
        ' beforehand for the handler to act on.
        list.Items(0).Selected = True
        Dim text As String = Nothing
        TestHost.WhileModal(Sub() TestHost.Raise(list, "OnDoubleClick", EventArgs.Empty), dialogName,
            Sub(dialog)
                text = TestHost.Find(Of Label)(dialog, "Label").Text
                dialog.Close()
            End Sub)
        Return text
    End Function

    <Fact>
    Public Sub ReloadListsThePostsOfTheChosenPage()
        WriteFeed(FirstHost, Post("Tileset") & Post("Treffen"))
        WriteFeed(SecondHost, Post("Wettbewerb"))

        ' "RPGXP" reads the first host's feed and "Forums" the second's, as the assertions show.
        ' Each post row gets image 0, and Name is description, "<||>" and link.
        mReader.CurrentFeedPage = "RPGXP"
        Reload()
        Assert.Equal(New String() {"Tileset", "Treffen"}, Rows().Select(Function(r) r.SubItems(1).Text).ToArray)
        Assert.All(Rows(), Sub(r) Assert.Equal(0, r.ImageIndex))
        Assert.Equal("Text zu Tileset<||>http://forum.example/Tileset", Rows()(0).Name)

        mReader.CurrentFeedPage = "Forums"
        Reload()
        Assert.Equal(New String() {"Wettbewerb"}, Rows().Select(Function(r) r.SubItems(1).Text).ToArray)

        ' Each reload closes its response, so the next ones still get a connection.
        For reloads As Integer = 1 To 3
            Reload()
            Assert.Equal(0, Rows()(0).ImageIndex)
        Next
    End Sub

    <Fact>
    Public Sub SwitchedOffGivesTheDeactivatedRowAndItsDialog()
        WriteFeed(SecondHost, Post("Wettbewerb"))
        ' With reading switched off, the feed written above is not listed; one row with image 1
        ' stands in its place.
        mReader.CanReadFeeds = False
        Reload()

        Dim row As ListViewItem = Assert.Single(Rows())
        Assert.Equal(1, row.ImageIndex)
        Assert.Equal("Die Newsfeed Funktion ist deaktiviert!", row.SubItems(2).Text)
        Assert.Equal("Die Newsfeed Funktion ist deaktiviert!", DialogOfStatusRow("frmRSSInfo"))
    End Sub

    <Fact>
    Public Sub ServerErrorOrBrokenXmlGivesTheErrorRowAndItsDialog()
        ' No feed is written, so the server answers 404 and the reader shows a single row with
        ' image 2 whose text carries that status code.
        Reload()
        Dim row As ListViewItem = Assert.Single(Rows())
        Assert.Equal(2, row.ImageIndex)
        Assert.StartsWith("Newsfeed konnte nicht gelesen werden!", row.SubItems(2).Text)
        Assert.Contains("404", row.SubItems(2).Text)
        Assert.StartsWith("Newsfeed konnte nicht gelesen werden!", DialogOfStatusRow("frmRSSError"))

        ' The file now exists but its XML breaks off, so the error comes from parsing. The row
        ' carries a detail beyond the fixed message and no 404.
        IO.File.WriteAllText(IO.Path.Combine(mFolder, SecondHost & ".xml"), "<rss><channel><item><title>offen")
        Reload()
        row = Assert.Single(Rows())
        Assert.Equal(2, row.ImageIndex)
        Assert.NotEqual("", row.SubItems(2).Text.Replace("Newsfeed konnte nicht gelesen werden! Bitte versuchen Sie es später nocheinmal.", ""))
        Assert.DoesNotContain("404", row.SubItems(2).Text)
    End Sub

    <Fact>
    Public Sub PostWithoutLinkOrDescriptionGivesEmptyStrings()
        ' An item with only a title still gives a normal row. Missing link and description become
        ' empty strings, leaving Name as just the separator.
        WriteFeed(SecondHost, "<item><title>Nur Titel</title></item>")
        Reload()
        Dim row As ListViewItem = Assert.Single(Rows())
        Assert.Equal(0, row.ImageIndex)
        Assert.Equal("Nur Titel", row.SubItems(1).Text)
        Assert.Equal("<||>", row.Name)
    End Sub
End Class
