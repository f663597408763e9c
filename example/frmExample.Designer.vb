<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExample
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grpRSS = New System.Windows.Forms.GroupBox
        Me.rssReader = New RECore.RE_Controls.RE_RECoreRSSReader
        Me.chkReadFeeds = New System.Windows.Forms.CheckBox
        Me.lblFeedPage = New System.Windows.Forms.Label
        Me.cboFeedPage = New System.Windows.Forms.ComboBox
        Me.grpColor = New System.Windows.Forms.GroupBox
        Me.colorPicker = New RECore.RE_Controls.RE_RECoreColorPicker
        Me.lblBack = New System.Windows.Forms.Label
        Me.lblFore = New System.Windows.Forms.Label
        Me.lblColorChanged = New System.Windows.Forms.Label
        Me.cmdAdvancedColor = New System.Windows.Forms.Button
        Me.lblPicked = New System.Windows.Forms.Label
        Me.grpKeyCode = New System.Windows.Forms.GroupBox
        Me.cmdKeyCode = New System.Windows.Forms.Button
        Me.grpHeader = New System.Windows.Forms.GroupBox
        Me.lblName = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblVersion = New System.Windows.Forms.Label
        Me.txtVersion = New System.Windows.Forms.TextBox
        Me.lblAuthor = New System.Windows.Forms.Label
        Me.txtAuthor = New System.Windows.Forms.TextBox
        Me.lblWebsite = New System.Windows.Forms.Label
        Me.txtWebsite = New System.Windows.Forms.TextBox
        Me.lblDescription = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.cmdInfoHeader = New System.Windows.Forms.Button
        Me.cmdSDKHeader = New System.Windows.Forms.Button
        Me.txtHeader = New System.Windows.Forms.TextBox
        Me.grpTodo = New System.Windows.Forms.GroupBox
        Me.txtTodoPath = New System.Windows.Forms.TextBox
        Me.cmdReadTodo = New System.Windows.Forms.Button
        Me.lvwTodo = New System.Windows.Forms.ListView
        Me.colTask = New System.Windows.Forms.ColumnHeader
        Me.colPriority = New System.Windows.Forms.ColumnHeader
        Me.colDue = New System.Windows.Forms.ColumnHeader
        Me.infoHeaderManager = New RECore.RE_Components.RE_RECoreInfoHeaderManager
        Me.grpRSS.SuspendLayout()
        Me.grpColor.SuspendLayout()
        Me.grpKeyCode.SuspendLayout()
        Me.grpHeader.SuspendLayout()
        Me.grpTodo.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpRSS
        '
        Me.grpRSS.Controls.Add(Me.rssReader)
        Me.grpRSS.Controls.Add(Me.chkReadFeeds)
        Me.grpRSS.Controls.Add(Me.lblFeedPage)
        Me.grpRSS.Controls.Add(Me.cboFeedPage)
        Me.grpRSS.Location = New System.Drawing.Point(12, 12)
        Me.grpRSS.Size = New System.Drawing.Size(480, 210)
        Me.grpRSS.Text = "Newsfeed"
        Me.grpRSS.Name = "grpRSS"
        '
        'rssReader
        '
        Me.rssReader.Location = New System.Drawing.Point(6, 19)
        Me.rssReader.Size = New System.Drawing.Size(468, 150)
        Me.rssReader.Name = "rssReader"
        '
        'chkReadFeeds
        '
        Me.chkReadFeeds.AutoSize = True
        Me.chkReadFeeds.Location = New System.Drawing.Point(6, 180)
        Me.chkReadFeeds.Text = "Newsfeeds lesen"
        Me.chkReadFeeds.Name = "chkReadFeeds"
        '
        'lblFeedPage
        '
        Me.lblFeedPage.AutoSize = True
        Me.lblFeedPage.Location = New System.Drawing.Point(160, 182)
        Me.lblFeedPage.Text = "Seite:"
        Me.lblFeedPage.Name = "lblFeedPage"
        '
        'cboFeedPage
        '
        Me.cboFeedPage.Items.AddRange(New Object() {"RPGXP", "Forums"})
        Me.cboFeedPage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFeedPage.Location = New System.Drawing.Point(205, 178)
        Me.cboFeedPage.Size = New System.Drawing.Size(120, 21)
        Me.cboFeedPage.Name = "cboFeedPage"
        '
        'grpColor
        '
        Me.grpColor.Controls.Add(Me.colorPicker)
        Me.grpColor.Controls.Add(Me.lblBack)
        Me.grpColor.Controls.Add(Me.lblFore)
        Me.grpColor.Controls.Add(Me.lblColorChanged)
        Me.grpColor.Controls.Add(Me.cmdAdvancedColor)
        Me.grpColor.Controls.Add(Me.lblPicked)
        Me.grpColor.Location = New System.Drawing.Point(12, 228)
        Me.grpColor.Size = New System.Drawing.Size(480, 104)
        Me.grpColor.Text = "Farben"
        Me.grpColor.Name = "grpColor"
        '
        'colorPicker
        '
        Me.colorPicker.Location = New System.Drawing.Point(6, 19)
        Me.colorPicker.Size = New System.Drawing.Size(200, 21)
        Me.colorPicker.Name = "colorPicker"
        Me.colorPicker.FndCTRL_Back = Me.lblBack
        Me.colorPicker.FndCTRL_Fore = Me.lblFore
        '
        'lblBack
        '
        Me.lblBack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBack.Location = New System.Drawing.Point(216, 19)
        Me.lblBack.Size = New System.Drawing.Size(125, 21)
        Me.lblBack.Text = "Hintergrund"
        Me.lblBack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblBack.Name = "lblBack"
        '
        'lblFore
        '
        Me.lblFore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFore.Location = New System.Drawing.Point(347, 19)
        Me.lblFore.Size = New System.Drawing.Size(125, 21)
        Me.lblFore.Text = "Vordergrund"
        Me.lblFore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFore.Name = "lblFore"
        '
        'lblColorChanged
        '
        Me.lblColorChanged.AutoSize = True
        Me.lblColorChanged.Location = New System.Drawing.Point(6, 48)
        Me.lblColorChanged.Text = "ColorChanged: -"
        Me.lblColorChanged.Name = "lblColorChanged"
        '
        'cmdAdvancedColor
        '
        Me.cmdAdvancedColor.Location = New System.Drawing.Point(6, 70)
        Me.cmdAdvancedColor.Size = New System.Drawing.Size(170, 25)
        Me.cmdAdvancedColor.Text = "Erweiterte Farbauswahl..."
        Me.cmdAdvancedColor.Name = "cmdAdvancedColor"
        '
        'lblPicked
        '
        Me.lblPicked.AutoSize = True
        Me.lblPicked.Location = New System.Drawing.Point(182, 76)
        Me.lblPicked.Text = "Name: -  |  PickedColor: -"
        Me.lblPicked.Name = "lblPicked"
        '
        'grpKeyCode
        '
        Me.grpKeyCode.Controls.Add(Me.cmdKeyCode)
        Me.grpKeyCode.Location = New System.Drawing.Point(12, 338)
        Me.grpKeyCode.Size = New System.Drawing.Size(480, 52)
        Me.grpKeyCode.Text = "Tastencode"
        Me.grpKeyCode.Name = "grpKeyCode"
        '
        'cmdKeyCode
        '
        Me.cmdKeyCode.Location = New System.Drawing.Point(6, 19)
        Me.cmdKeyCode.Size = New System.Drawing.Size(170, 25)
        Me.cmdKeyCode.Text = "Tastencode ermitteln..."
        Me.cmdKeyCode.Name = "cmdKeyCode"
        '
        'grpHeader
        '
        Me.grpHeader.Controls.Add(Me.lblName)
        Me.grpHeader.Controls.Add(Me.txtName)
        Me.grpHeader.Controls.Add(Me.lblVersion)
        Me.grpHeader.Controls.Add(Me.txtVersion)
        Me.grpHeader.Controls.Add(Me.lblAuthor)
        Me.grpHeader.Controls.Add(Me.txtAuthor)
        Me.grpHeader.Controls.Add(Me.lblWebsite)
        Me.grpHeader.Controls.Add(Me.txtWebsite)
        Me.grpHeader.Controls.Add(Me.lblDescription)
        Me.grpHeader.Controls.Add(Me.txtDescription)
        Me.grpHeader.Controls.Add(Me.cmdInfoHeader)
        Me.grpHeader.Controls.Add(Me.cmdSDKHeader)
        Me.grpHeader.Controls.Add(Me.txtHeader)
        Me.grpHeader.Location = New System.Drawing.Point(498, 12)
        Me.grpHeader.Size = New System.Drawing.Size(310, 378)
        Me.grpHeader.Text = "Info-Header"
        Me.grpHeader.Name = "grpHeader"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(6, 22)
        Me.lblName.Text = "Name:"
        Me.lblName.Name = "lblName"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(90, 19)
        Me.txtName.Size = New System.Drawing.Size(212, 20)
        Me.txtName.Name = "txtName"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Location = New System.Drawing.Point(6, 48)
        Me.lblVersion.Text = "Version:"
        Me.lblVersion.Name = "lblVersion"
        '
        'txtVersion
        '
        Me.txtVersion.Location = New System.Drawing.Point(90, 45)
        Me.txtVersion.Size = New System.Drawing.Size(212, 20)
        Me.txtVersion.Name = "txtVersion"
        '
        'lblAuthor
        '
        Me.lblAuthor.AutoSize = True
        Me.lblAuthor.Location = New System.Drawing.Point(6, 74)
        Me.lblAuthor.Text = "Autor:"
        Me.lblAuthor.Name = "lblAuthor"
        '
        'txtAuthor
        '
        Me.txtAuthor.Location = New System.Drawing.Point(90, 71)
        Me.txtAuthor.Size = New System.Drawing.Size(212, 20)
        Me.txtAuthor.Name = "txtAuthor"
        '
        'lblWebsite
        '
        Me.lblWebsite.AutoSize = True
        Me.lblWebsite.Location = New System.Drawing.Point(6, 100)
        Me.lblWebsite.Text = "Website:"
        Me.lblWebsite.Name = "lblWebsite"
        '
        'txtWebsite
        '
        Me.txtWebsite.Location = New System.Drawing.Point(90, 97)
        Me.txtWebsite.Size = New System.Drawing.Size(212, 20)
        Me.txtWebsite.Name = "txtWebsite"
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Location = New System.Drawing.Point(6, 126)
        Me.lblDescription.Text = "Beschreibung:"
        Me.lblDescription.Name = "lblDescription"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(90, 123)
        Me.txtDescription.Size = New System.Drawing.Size(212, 20)
        Me.txtDescription.Name = "txtDescription"
        '
        'cmdInfoHeader
        '
        Me.cmdInfoHeader.Location = New System.Drawing.Point(6, 150)
        Me.cmdInfoHeader.Size = New System.Drawing.Size(120, 25)
        Me.cmdInfoHeader.Text = "Info-Header"
        Me.cmdInfoHeader.Name = "cmdInfoHeader"
        '
        'cmdSDKHeader
        '
        Me.cmdSDKHeader.Location = New System.Drawing.Point(132, 150)
        Me.cmdSDKHeader.Size = New System.Drawing.Size(120, 25)
        Me.cmdSDKHeader.Text = "SDK-Header"
        Me.cmdSDKHeader.Name = "cmdSDKHeader"
        '
        'txtHeader
        '
        Me.txtHeader.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.txtHeader.Location = New System.Drawing.Point(6, 181)
        Me.txtHeader.Multiline = True
        Me.txtHeader.ReadOnly = True
        Me.txtHeader.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtHeader.Size = New System.Drawing.Size(296, 189)
        Me.txtHeader.WordWrap = False
        Me.txtHeader.Name = "txtHeader"
        '
        'grpTodo
        '
        Me.grpTodo.Controls.Add(Me.txtTodoPath)
        Me.grpTodo.Controls.Add(Me.cmdReadTodo)
        Me.grpTodo.Controls.Add(Me.lvwTodo)
        Me.grpTodo.Location = New System.Drawing.Point(12, 396)
        Me.grpTodo.Size = New System.Drawing.Size(796, 196)
        Me.grpTodo.Text = "To-do-Liste (REXX)"
        Me.grpTodo.Name = "grpTodo"
        '
        'txtTodoPath
        '
        Me.txtTodoPath.Location = New System.Drawing.Point(6, 19)
        Me.txtTodoPath.Size = New System.Drawing.Size(660, 20)
        Me.txtTodoPath.Name = "txtTodoPath"
        '
        'cmdReadTodo
        '
        Me.cmdReadTodo.Location = New System.Drawing.Point(672, 17)
        Me.cmdReadTodo.Size = New System.Drawing.Size(118, 24)
        Me.cmdReadTodo.Text = "Liste lesen"
        Me.cmdReadTodo.Name = "cmdReadTodo"
        '
        'lvwTodo
        '
        Me.lvwTodo.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colTask, Me.colPriority, Me.colDue})
        Me.lvwTodo.FullRowSelect = True
        Me.lvwTodo.GridLines = True
        Me.lvwTodo.Location = New System.Drawing.Point(6, 47)
        Me.lvwTodo.Size = New System.Drawing.Size(784, 141)
        Me.lvwTodo.View = System.Windows.Forms.View.Details
        Me.lvwTodo.Name = "lvwTodo"
        '
        'colTask
        '
        Me.colTask.Text = "Aufgabe"
        Me.colTask.Width = 380
        '
        'colPriority
        '
        Me.colPriority.Text = "Priorität"
        Me.colPriority.Width = 150
        '
        'colDue
        '
        Me.colDue.Text = "Fällig"
        Me.colDue.Width = 150
        '
        'frmExample
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 604)
        Me.Controls.Add(Me.grpRSS)
        Me.Controls.Add(Me.grpColor)
        Me.Controls.Add(Me.grpKeyCode)
        Me.Controls.Add(Me.grpHeader)
        Me.Controls.Add(Me.grpTodo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmExample"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RE_Core Beispiel"
        Me.grpRSS.ResumeLayout(False)
        Me.grpRSS.PerformLayout()
        Me.grpColor.ResumeLayout(False)
        Me.grpColor.PerformLayout()
        Me.grpKeyCode.ResumeLayout(False)
        Me.grpKeyCode.PerformLayout()
        Me.grpHeader.ResumeLayout(False)
        Me.grpHeader.PerformLayout()
        Me.grpTodo.ResumeLayout(False)
        Me.grpTodo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpRSS As System.Windows.Forms.GroupBox
    Friend WithEvents rssReader As RECore.RE_Controls.RE_RECoreRSSReader
    Friend WithEvents chkReadFeeds As System.Windows.Forms.CheckBox
    Friend WithEvents lblFeedPage As System.Windows.Forms.Label
    Friend WithEvents cboFeedPage As System.Windows.Forms.ComboBox
    Friend WithEvents grpColor As System.Windows.Forms.GroupBox
    Friend WithEvents colorPicker As RECore.RE_Controls.RE_RECoreColorPicker
    Friend WithEvents lblBack As System.Windows.Forms.Label
    Friend WithEvents lblFore As System.Windows.Forms.Label
    Friend WithEvents lblColorChanged As System.Windows.Forms.Label
    Friend WithEvents cmdAdvancedColor As System.Windows.Forms.Button
    Friend WithEvents lblPicked As System.Windows.Forms.Label
    Friend WithEvents grpKeyCode As System.Windows.Forms.GroupBox
    Friend WithEvents cmdKeyCode As System.Windows.Forms.Button
    Friend WithEvents grpHeader As System.Windows.Forms.GroupBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents txtVersion As System.Windows.Forms.TextBox
    Friend WithEvents lblAuthor As System.Windows.Forms.Label
    Friend WithEvents txtAuthor As System.Windows.Forms.TextBox
    Friend WithEvents lblWebsite As System.Windows.Forms.Label
    Friend WithEvents txtWebsite As System.Windows.Forms.TextBox
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents cmdInfoHeader As System.Windows.Forms.Button
    Friend WithEvents cmdSDKHeader As System.Windows.Forms.Button
    Friend WithEvents txtHeader As System.Windows.Forms.TextBox
    Friend WithEvents grpTodo As System.Windows.Forms.GroupBox
    Friend WithEvents txtTodoPath As System.Windows.Forms.TextBox
    Friend WithEvents cmdReadTodo As System.Windows.Forms.Button
    Friend WithEvents lvwTodo As System.Windows.Forms.ListView
    Friend WithEvents colTask As System.Windows.Forms.ColumnHeader
    Friend WithEvents colPriority As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDue As System.Windows.Forms.ColumnHeader
    Friend WithEvents infoHeaderManager As RECore.RE_Components.RE_RECoreInfoHeaderManager
End Class
