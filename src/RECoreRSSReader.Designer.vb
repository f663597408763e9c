<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
Partial Class RECoreRSSReader
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RECoreRSSReader))
        Dim VisualTipOfficeRenderer1 As Skybound.VisualTips.Rendering.VisualTipOfficeRenderer = New Skybound.VisualTips.Rendering.VisualTipOfficeRenderer()
        Me.lvwRSSFeed = New System.Windows.Forms.ListView()
        Me.Header_Icon = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Header_Titel = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Button_Reload = New System.Windows.Forms.ToolStripButton()
        Me.Button_About = New System.Windows.Forms.ToolStripButton()
        Me.pgrReadingRSS = New System.Windows.Forms.ToolStripProgressBar()
        Me.VisualTipProvider = New Skybound.VisualTips.VisualTipProvider(Me.components)
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvwRSSFeed
        '
        Me.lvwRSSFeed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwRSSFeed.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Header_Icon, Me.Header_Titel})
        Me.lvwRSSFeed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lvwRSSFeed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvwRSSFeed.FullRowSelect = True
        Me.lvwRSSFeed.GridLines = True
        Me.lvwRSSFeed.Location = New System.Drawing.Point(0, 0)
        Me.lvwRSSFeed.MultiSelect = False
        Me.lvwRSSFeed.Name = "lvwRSSFeed"
        Me.lvwRSSFeed.Size = New System.Drawing.Size(472, 102)
        Me.lvwRSSFeed.SmallImageList = Me.ImageList
        Me.lvwRSSFeed.TabIndex = 0
        Me.lvwRSSFeed.UseCompatibleStateImageBehavior = False
        Me.lvwRSSFeed.View = System.Windows.Forms.View.Details
        '
        'Header_Icon
        '
        Me.Header_Icon.Text = ""
        Me.Header_Icon.Width = 29
        '
        'Header_Titel
        '
        Me.Header_Titel.Text = "Titel"
        Me.Header_Titel.Width = 401
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "ListViewIcon.png")
        Me.ImageList.Images.SetKeyName(1, "ListViewInfo.png")
        Me.ImageList.Images.SetKeyName(2, "ListViewError.png")
        '
        'ToolStrip
        '
        Me.ToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Button_Reload, Me.Button_About, Me.pgrReadingRSS})
        Me.ToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip.Location = New System.Drawing.Point(0, 102)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(472, 23)
        Me.ToolStrip.TabIndex = 2
        '
        'Button_Reload
        '
        Me.Button_Reload.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Button_Reload.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Button_Reload.Image = CType(resources.GetObject("Button_Reload.Image"), System.Drawing.Image)
        Me.Button_Reload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button_Reload.Name = "Button_Reload"
        Me.Button_Reload.Size = New System.Drawing.Size(23, 20)
        Me.Button_Reload.Text = "Newsfeeds Laden"
        '
        'Button_About
        '
        Me.Button_About.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Button_About.Image = CType(resources.GetObject("Button_About.Image"), System.Drawing.Image)
        Me.Button_About.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button_About.Name = "Button_About"
        Me.Button_About.Size = New System.Drawing.Size(23, 20)
        Me.Button_About.Text = "Information"
        '
        'pgrReadingRSS
        '
        Me.pgrReadingRSS.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.pgrReadingRSS.Name = "pgrReadingRSS"
        Me.pgrReadingRSS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pgrReadingRSS.Size = New System.Drawing.Size(100, 15)
        '
        'VisualTipProvider
        '
        Me.VisualTipProvider.FooterText = "Drücken Sie Strg+S um mehr zu erfahren."
        Me.VisualTipProvider.Opacity = 0.9R
        VisualTipOfficeRenderer1.BackColorGradient = System.Drawing.Color.White
        Me.VisualTipProvider.Renderer = VisualTipOfficeRenderer1
        Me.VisualTipProvider.TitleImage = Global.RE_Core.My.Resources.Resources.RSSFeed
        '
        'RECoreRSSReader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lvwRSSFeed)
        Me.Controls.Add(Me.ToolStrip)
        Me.Name = "RECoreRSSReader"
        Me.Size = New System.Drawing.Size(472, 125)
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvwRSSFeed As System.Windows.Forms.ListView
    Friend WithEvents Header_Icon As System.Windows.Forms.ColumnHeader
    Friend WithEvents Header_Titel As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents pgrReadingRSS As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Button_Reload As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button_About As System.Windows.Forms.ToolStripButton
    Friend WithEvents VisualTipProvider As Skybound.VisualTips.VisualTipProvider

End Class
