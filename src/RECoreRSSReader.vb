' Shows the headlines of one of two RSS feeds in a list view and lets the user preview, open or
' inspect them. ReadRSSFeeds is the entry point. When reading is enabled it calls ReadXML, which
' fills the list from RssManager.ProcessNewsFeed; otherwise it shows a single notice row, and any
' failure becomes a single red error row. Each row's ImageIndex marks its kind (0 headline, 1
' notice, 2 error). Headline rows carry their description and link packed into Name as
' "description<||>link", which the selection, activation, double-click and Ctrl+S handlers split
' apart again. CurrentFeedPage and CanReadFeeds only take effect on the next ReadRSSFeeds call.
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.XPath

Public Class RECoreRSSReader

#Region "Class Members"
    ''' <summary>
    ''' Gate checked by ReadRSSFeeds and exposed through CanReadFeeds. When it is False, no network
    ''' request is made and only the notice row is shown.
    ''' </summary>
    Private mReadRSSFeeds As Boolean = True
    ''' <summary>
    ''' Feed selector read by ReadXML. Exactly "RPGXP" chooses the first feed; any other value
    ''' chooses the second.
    ''' </summary>
    Private mCurrentRSSFeed As String = "Forums"
    ''' <summary>
    ''' Set True after a successful fill and False after a failure. The disabled path leaves it
    ''' unchanged.
    ''' </summary>
    Private mHasItems As Boolean = False
#End Region

#Region "Methods"
    Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    ''' <summary>
    ''' Public refresh entry point, also used by the reload button. Every exception from fetching or
    ''' parsing is caught here, so callers never see one. The list is then left with a single error
    ''' row, whose ImageIndex 2 sends a double-click to the error dialog.
    ''' </summary>
    Public Sub ReadRSSFeeds()
        ' Was the RSS Feed active? 
        Try
            If mReadRSSFeeds = True Then
                ReadXML()

            Else
                FeedsDeactivatet()
            End If

        Catch ex As Exception
            lvwRSSFeed.Items.Clear()
            Dim item As New ListViewItem
            item.ImageIndex = 2
            ' SubItems(0) is the item's own empty text, so the time lands in column 1 and the
            ' message in column 2.
            item.SubItems.Add(Now)
            item.SubItems.Add("Newsfeed konnte nicht gelesen werden! Bitte versuchen Sie es später nocheinmal." & ex.Message)
            Dim boldFont As New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Bold)
            item.ForeColor = Color.Red
            item.Font = boldFont
            lvwRSSFeed.Items.Add(item)
            mHasItems = False
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch for the feed chosen by mCurrentRSSFeed. Exceptions propagate
    ''' to ReadRSSFeeds, whose catch clears whatever rows were already added and shows the error
    ''' row.
    ''' </summary>
    Private Sub ReadXML()

        lvwRSSFeed.Items.Clear()

        Dim objItem As RSSReader.NewsItem

        Dim doc As New XmlDocument()
        If mCurrentRSSFeed = "RPGXP" Then
            doc.Load("http://www.community-forum.example/pmf/rss.php?s=SESSION_ID")
        Else
            doc.Load("http://forum.second-site.example/forum/index.php?act=rssout&id=2")
        End If

        Dim objs As ArrayList = Nothing
        If mCurrentRSSFeed = "RPGXP" Then
            objs = RSSReader.RssManager.ProcessNewsFeed("http://www.community-forum.example/pmf/rss.php?s=SESSION_ID")
        Else
            objs = RSSReader.RssManager.ProcessNewsFeed("http://forum.second-site.example/forum/index.php?act=rssout&id=2")
        End If


        ' The progress bar counts one step per headline. For 12 items the value climbs from 1 to
        ' 12 and is then reset to 0 below. With an empty feed, Maximum is 0 and the loop does not
        ' run.
        pgrReadingRSS.Maximum = objs.Count

        Dim Title As String
        Dim SearchName As String
        Dim itmX As ListViewItem
        For Each objItem In objs
            Title = objItem.Title
            If Title.Length >= 50 Then
                Title = Title.Substring(0, 49)
            End If
            Title = Title.Replace("'", "")
            SearchName = "Title = '" & Title & "'"

            itmX = New ListViewItem
            itmX.ImageIndex = 0
            ' The full title goes into SubItems(1), which the tooltip handlers read back as the
            ' tip title.
            itmX.SubItems.Add(objItem.Title)
            ' Name serves as a payload slot. Each consumer splits on the same "<||>" separator and
            ' expects index 0 to be the description and index 1 the link.
            itmX.Name = objItem.Description & "<||>" & objItem.Link
            lvwRSSFeed.Items.Add(itmX)
            pgrReadingRSS.Value = pgrReadingRSS.Value + 1
        Next

        pgrReadingRSS.Value = 0
        mHasItems = True
    End Sub

    ''' <summary>
    ''' Opens a modal details dialog for the first selected row, passing the cleaned description and
    ''' storing the link in the button's Name. It needs a selected headline row; with no selection,
    ''' or a row whose Name lacks the separator, the indexing throws.
    ''' </summary>
    Private Sub ShowFeedDetails()
        Dim Link As String
        Dim Description As String
        Dim Array() As String
        Array = Strings.Split(lvwRSSFeed.SelectedItems(0).Name, "<||>")

        Description = Array(0)
        Link = Array(1)

        Dim frm As New frmRSSDetails
        With frm
            .lblDescription.Text = EditDescription(Description)
            .cmdLink.Name = Link
            .Text = "Newsfeed (" & lvwRSSFeed.SelectedItems(0).SubItems(2).Text & ")"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Double-click dispatches on the row kind in ImageIndex: 0 opens the link, 1 the info dialog
    ''' and 2 the error dialog. With nothing selected, SelectedItems(0) throws, and the catch
    ''' clauses swallow that silently.
    ''' </summary>
    Private Sub lvwRSSFeed_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwRSSFeed.DoubleClick
        Try

            If lvwRSSFeed.SelectedItems(0).ImageIndex = 0 Then
                Dim Link As String
                Dim Description As String
                Dim Array() As String
                Array = Strings.Split(lvwRSSFeed.SelectedItems(0).Name, "<||>")

                Description = Array(0)
                Link = Array(1)
                ' Only http and https links, compared case-insensitively, are passed to
                ' Process.Start. A feed link such as a file path is therefore ignored rather than
                ' launched.
                If Link.StartsWith("http://", StringComparison.OrdinalIgnoreCase) OrElse Link.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
                    System.Diagnostics.Process.Start(Link)
                End If
            End If

            If lvwRSSFeed.SelectedItems(0).ImageIndex = 1 Then
                Dim frm As New frmRSSInfo
                With frm
                    .ShowDialog()
                End With
            End If

            If lvwRSSFeed.SelectedItems(0).ImageIndex = 2 Then
                Dim frm As New frmRSSError
                With frm
                    .ShowDialog()
                End With
            End If

        Catch ex As IndexOutOfRangeException

        Catch ex As Exception

        End Try
 
    End Sub

    ''' <summary>
    ''' Cleans description text for display, and the order of replacements matters. "&amp;auml;"
    ''' first loses "auml;" and becomes "&amp;ä", which the later "&amp;ä" rule reduces to "ä". The
    ''' patterns are case-sensitive, so upper- and lower-case forms need separate rules.
    ''' </summary>
    Private Function EditDescription(ByVal sDescription As String) As String
        sDescription = sDescription.Replace("Auml;", "Ä")
        sDescription = sDescription.Replace("Uuml;", "Ü")
        sDescription = sDescription.Replace("Ouml;", "Ö")
        sDescription = sDescription.Replace("auml;", "ä")
        sDescription = sDescription.Replace("uuml;", "ü")
        sDescription = sDescription.Replace("ouml;", "ö")
        sDescription = sDescription.Replace("&ä", "ä")
        sDescription = sDescription.Replace("&ü", "ü")
        sDescription = sDescription.Replace("&ö", "ö")
        sDescription = sDescription.Replace("&szlig;", "ß")
        sDescription = sDescription.Replace("&amp;lt;", "<")
        sDescription = sDescription.Replace("&amp;gt;", ">")
        sDescription = sDescription.Replace("&quot;", """")
        sDescription = sDescription.Replace("&acute;", "´")
        sDescription = sDescription.Replace("amp;#36;", "$")

        ' Caps the text at 500 characters plus an ellipsis. A 620-character description keeps
        ' characters 0 to 499 and becomes 503 characters long; one of exactly 500 is left as it
        ' is.
        If sDescription.Length > 500 Then
            sDescription = sDescription.Remove(500, sDescription.Length - 500) & "..."
        End If

        Return sDescription
    End Function

    ''' <summary>
    ''' Shows a single black bold notice row with ImageIndex 1, so a double-click on it opens the
    ''' info dialog. It does not touch mHasItems.
    ''' </summary>
    Public Sub FeedsDeactivatet()
        Dim Item As New ListViewItem
        lvwRSSFeed.Items.Clear()
        Item.ImageIndex = 1
        Item.SubItems.Add(Now)
        Item.SubItems.Add("Die Newsfeed Funktion ist deaktiviert!")
        Dim boldFont As New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Bold)
        Item.ForeColor = Color.Black
        Item.Font = boldFont
        lvwRSSFeed.Items.Add(Item)
    End Sub
#End Region

#Region "EventHandlers"
    Private Sub Button_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_About.Click
        MsgBox("Dies ist der offizielle RSS Newsfeed von ""community-forum.example"" ! Die Seite ist unter ""www.community-forum.example"" zu erreichen. Ein Besuch lohnt sich!", MsgBoxStyle.Information, "Information")
    End Sub

    ''' <summary>
    ''' Wrapper over mReadRSSFeeds. The list is not refreshed here; the new value is used on the
    ''' next ReadRSSFeeds call.
    ''' </summary>
    <Description("Gets and sets if RSSFeeds may be read.")> _
    <Category("Behaviour")> _
    Public Property CanReadFeeds() As Boolean
        Get
            Return mReadRSSFeeds
        End Get
        Set(ByVal value As Boolean)
            mReadRSSFeeds = value
        End Set
    End Property

    ''' <summary>
    ''' Wrapper over mCurrentRSSFeed. Changing it does not reload; the next ReadRSSFeeds fetches the
    ''' newly chosen feed.
    ''' </summary>
    <Description("Gets and sets the current Newspage.")> _
    <Category("Behaviour")> _
    Public Property CurrentFeedPage() As String
        Get
            Return mCurrentRSSFeed
        End Get
        Set(ByVal value As String)
            mCurrentRSSFeed = value
        End Set
    End Property

    ''' <summary>
    ''' Reload repeats the full fetch, so the list is cleared and rebuilt even if the feed has not
    ''' changed.
    ''' </summary>
    Private Sub Button_Reload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Reload.Click
        ReadRSSFeeds()
    End Sub

    ''' <summary>
    ''' Shows a tooltip for the focused row, with the cleaned description as text and SubItems(1) as
    ''' title. Notice and error rows have an empty Name, so Split yields one element and Array(1)
    ''' throws IndexOutOfRangeException, which is caught and no tip appears.
    ''' </summary>
    Private Sub lvwRSSFeed_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwRSSFeed.ItemActivate
        Try
            Dim Link As String
            Dim Description As String
            Dim Array() As String
            Array = Strings.Split(lvwRSSFeed.FocusedItem.Name, "<||>")

            Description = Array(0)
            Link = Array(1)

            Dim Tip As New Skybound.VisualTips.VisualTip
            With Tip
                .Text = EditDescription(Description)
                .Title = lvwRSSFeed.FocusedItem.SubItems(1).Text
            End With

            VisualTipProvider.SetVisualTip(lvwRSSFeed, Tip)
            ' The title image is assigned only on activation; the selection handler reuses
            ' whatever image is already set on the provider.
            VisualTipProvider.TitleImage = Global.RE_Core.My.Resources.Resources.RSSFeed
            VisualTipProvider.ShowTip(lvwRSSFeed, CType(131, Skybound.VisualTips.VisualTipDisplayOptions))
        Catch ex As IndexOutOfRangeException

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the same tooltip as on activation, but for the item taken from the event rather than
    ''' FocusedItem. The code does not check e.IsSelected, so a tip is also shown when an item is
    ''' deselected.
    ''' </summary>
    Private Sub lvwRSSFeed_ItemSelectionChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles lvwRSSFeed.ItemSelectionChanged
        Try
            Dim Link As String
            Dim Description As String
            Dim Array() As String
            Array = Strings.Split(e.Item.Name, "<||>")

            Description = Array(0)
            Link = Array(1)

            Dim Tip As New Skybound.VisualTips.VisualTip
            With Tip
                .Text = EditDescription(Description)
                .Title = e.Item.SubItems(1).Text
            End With

            VisualTipProvider.SetVisualTip(lvwRSSFeed, Tip)

            VisualTipProvider.ShowTip(lvwRSSFeed, CType(131, Skybound.VisualTips.VisualTipDisplayOptions))
        Catch ex As IndexOutOfRangeException

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Ctrl+S opens the selected headline's link. AndAlso checks the Count and the ImageIndex 0
    ''' test first, so an empty selection or a notice row never reaches the indexing and no
    ''' exception handler is needed.
    ''' </summary>
    Private Sub lvwRSSFeed_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvwRSSFeed.KeyDown
        If e.Control = True AndAlso e.KeyCode = Keys.S AndAlso lvwRSSFeed.SelectedItems.Count > 0 AndAlso lvwRSSFeed.SelectedItems(0).ImageIndex = 0 Then
            Dim Link As String
            Dim Description As String
            Dim Array() As String
            Array = Strings.Split(lvwRSSFeed.SelectedItems(0).Name, "<||>")

            Description = Array(0)
            Link = Array(1)

            If Link.StartsWith("http://", StringComparison.OrdinalIgnoreCase) OrElse Link.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
                System.Diagnostics.Process.Start(Link)
            End If
        End If
    End Sub
#End Region

End Class
