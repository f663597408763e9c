''' <summary>
''' Hosts every job of RE_Core through its public wrapper classes, doing a host's part and no more.
''' </summary>
Public Class frmExample

    ''' <summary>
    ''' Windows Forms expects a single-threaded apartment on the UI thread, for example for the
    ''' clipboard that the colour picker's copy menu uses.
    ''' </summary>
    <STAThread()> _
    Shared Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New frmExample)
    End Sub

    Private Sub frmExample_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The controls are set from the reader before the feeds are read. Their change handlers
        ' only write the same values back. ReadRSSFeeds comes last, so it runs with the page and
        ' flag already in place.
        cboFeedPage.SelectedItem = rssReader.CurrentFeedPage
        chkReadFeeds.Checked = rssReader.CanReadFeeds
        txtTodoPath.Text = IO.Path.Combine(Application.StartupPath, "todo.xml")
        rssReader.ReadRSSFeeds()
    End Sub

#Region " Newsfeed "

    Private Sub chkReadFeeds_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkReadFeeds.CheckedChanged
        rssReader.CanReadFeeds = chkReadFeeds.Checked
    End Sub

    Private Sub cboFeedPage_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboFeedPage.SelectedIndexChanged
        rssReader.CurrentFeedPage = CStr(cboFeedPage.SelectedItem)
    End Sub

#End Region

#Region " Farben und Tastencode "

    Private Sub colorPicker_ColorChanged(ByVal col As Color) Handles colorPicker.ColorChanged
        lblColorChanged.Text = "ColorChanged: " & col.Name
    End Sub

    ''' <summary>
    ''' Shows a picker on a dialog of its own, sized to it, and returns the dialog's Name once it is
    ''' closed.
    ''' </summary>
    Private Function ShowOnOwnForm(ByVal picker As Control, ByVal name As String, ByVal title As String) As String
        ' Using disposes the dialog when it closes, and the picker with it, since the picker sits
        ' in its Controls. The result is therefore read before End Using.
        Using frm As New Form
            frm.Name = name
            frm.Text = title
            frm.FormBorderStyle = FormBorderStyle.FixedToolWindow
            frm.StartPosition = FormStartPosition.CenterParent
            ' Sizing the client area to the picker makes the dialog fit it exactly, with no
            ' margin.
            frm.ClientSize = picker.Size
            frm.Controls.Add(picker)
            frm.ShowDialog(Me)
            ' The advanced picker writes its pick into its parent form's Name on Apply (its tests
            ' expect "R,G,B,255"). That is why the Name is handed back as the result.
            Return frm.Name
        End Using
    End Function

    Private Sub cmdAdvancedColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAdvancedColor.Click
        Dim picker As New RECore.RE_Controls.RE_RECoreAdvancedColorPicker
        Dim name As String = ShowOnOwnForm(picker, "frmAdvancedColor", "Farbe wählen")
        ' PickedColor is still read after the picker is disposed. After Cancel the Name stays
        ' "frmAdvancedColor" and PickedColor is Nothing, which & joins as an empty string.
        lblPicked.Text = "Name: " & name & "  |  PickedColor: " & picker.PickedColor
    End Sub

    Private Sub cmdKeyCode_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdKeyCode.Click
        ' The result is dropped, since the key-code picker is only shown.
        ShowOnOwnForm(New RECore.RE_Controls.RE_RECoreKeyCodePicker, "frmKeyCode", "Tastencode")
    End Sub

#End Region

#Region " Info-Header "

    Private Sub ShowHeader(ByVal IsSDKHeader As Boolean)
        ' The boxes are handed over before every call, so CreateInfoHeader always reads their
        ' current text.
        infoHeaderManager.NameBox = txtName
        infoHeaderManager.VersionBox = txtVersion
        infoHeaderManager.AuthorBox = txtAuthor
        infoHeaderManager.WebsiteBox = txtWebsite
        infoHeaderManager.DescriptionBox = txtDescription
        Try
            txtHeader.Text = infoHeaderManager.CreateInfoHeader(IsSDKHeader)
        Catch ex As Exception
            ' Any failure of CreateInfoHeader shows up as its message in the header box instead of
            ' escaping the click handler.
            txtHeader.Text = ex.Message
        End Try
    End Sub

    Private Sub cmdInfoHeader_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdInfoHeader.Click
        ShowHeader(False)
    End Sub

    Private Sub cmdSDKHeader_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSDKHeader.Click
        ShowHeader(True)
    End Sub

#End Region

#Region " To-do-Liste "

    Private Sub cmdReadTodo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdReadTodo.Click
        ' Clearing first means a failed read leaves an empty list, not the previous file's items.
        lvwTodo.Items.Clear()
        Try
            Dim worker As New REREXXWorker.TodoListWorker
            ' XPathDocument parses the whole file here. A missing file or malformed XML throws and
            ' ends up in the Catch below.
            worker.Document = New System.Xml.XPath.XPathDocument(txtTodoPath.Text)
            Dim items() As ListViewItem = worker.ReadAll()
            ' Nothing means the file parsed but is not in the expected to-do format. This is kept
            ' apart from a read error.
            If items Is Nothing Then
                MsgBox("Die Datei ist keine To-do-Liste dieser Version.", MsgBoxStyle.Exclamation, "To-do-Liste")
            Else
                lvwTodo.Items.AddRange(items)
            End If
        Catch ex As Exception
            MsgBox("Die To-do-Liste konnte nicht gelesen werden: " & ex.Message, MsgBoxStyle.Critical, "To-do-Liste")
        End Try
    End Sub

#End Region

End Class
