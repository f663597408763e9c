<System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RECoreAdvancedColorPicker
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RECoreAdvancedColorPicker))
        Me.ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RGBCodeInZwischenablageKopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HTMLCodeInZwischenablageKopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtColorCode = New System.Windows.Forms.TextBox()
        Me.txtActualColor = New System.Windows.Forms.TextBox()
        Me.khgMain = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.line03 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.line02 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.line01 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.hyhExtraColors = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.picET_Row09_1 = New System.Windows.Forms.PictureBox()
        Me.picET_Row09_2 = New System.Windows.Forms.PictureBox()
        Me.picET_Row09_3 = New System.Windows.Forms.PictureBox()
        Me.cmdApply = New DevExpress.XtraEditors.SimpleButton()
        Me.picET_Row09_4 = New System.Windows.Forms.PictureBox()
        Me.picET_Row09_5 = New System.Windows.Forms.PictureBox()
        Me.picET_Row09_6 = New System.Windows.Forms.PictureBox()
        Me.cmdCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.picET_Row08_1 = New System.Windows.Forms.PictureBox()
        Me.picET_Row08_2 = New System.Windows.Forms.PictureBox()
        Me.picET_Row08_3 = New System.Windows.Forms.PictureBox()
        Me.lilOwnColor = New System.Windows.Forms.LinkLabel()
        Me.picET_Row08_4 = New System.Windows.Forms.PictureBox()
        Me.picET_Row08_5 = New System.Windows.Forms.PictureBox()
        Me.picET_Row08_6 = New System.Windows.Forms.PictureBox()
        Me.picET_Row07_1 = New System.Windows.Forms.PictureBox()
        Me.picET_Row07_2 = New System.Windows.Forms.PictureBox()
        Me.picET_Row07_3 = New System.Windows.Forms.PictureBox()
        Me.picET_Row07_4 = New System.Windows.Forms.PictureBox()
        Me.picET_Row07_5 = New System.Windows.Forms.PictureBox()
        Me.picET_Row07_6 = New System.Windows.Forms.PictureBox()
        Me.picET_Row06_1 = New System.Windows.Forms.PictureBox()
        Me.picET_Row06_2 = New System.Windows.Forms.PictureBox()
        Me.picET_Row06_3 = New System.Windows.Forms.PictureBox()
        Me.picET_Row06_4 = New System.Windows.Forms.PictureBox()
        Me.picET_Row06_5 = New System.Windows.Forms.PictureBox()
        Me.picET_Row06_6 = New System.Windows.Forms.PictureBox()
        Me.picET_Row05_1 = New System.Windows.Forms.PictureBox()
        Me.picET_Row05_2 = New System.Windows.Forms.PictureBox()
        Me.picET_Row05_3 = New System.Windows.Forms.PictureBox()
        Me.picET_Row05_4 = New System.Windows.Forms.PictureBox()
        Me.picET_Row05_5 = New System.Windows.Forms.PictureBox()
        Me.picET_Row05_6 = New System.Windows.Forms.PictureBox()
        Me.picET_Row04_1 = New System.Windows.Forms.PictureBox()
        Me.picET_Row04_2 = New System.Windows.Forms.PictureBox()
        Me.picET_Row04_3 = New System.Windows.Forms.PictureBox()
        Me.picET_Row04_4 = New System.Windows.Forms.PictureBox()
        Me.picET_Row04_5 = New System.Windows.Forms.PictureBox()
        Me.picET_Row04_6 = New System.Windows.Forms.PictureBox()
        Me.picET_Row03_1 = New System.Windows.Forms.PictureBox()
        Me.picET_Row03_2 = New System.Windows.Forms.PictureBox()
        Me.picET_Row03_3 = New System.Windows.Forms.PictureBox()
        Me.picET_Row03_4 = New System.Windows.Forms.PictureBox()
        Me.picET_Row03_5 = New System.Windows.Forms.PictureBox()
        Me.picET_Row03_6 = New System.Windows.Forms.PictureBox()
        Me.picET_Row02_1 = New System.Windows.Forms.PictureBox()
        Me.picET_Row02_2 = New System.Windows.Forms.PictureBox()
        Me.picET_Row02_3 = New System.Windows.Forms.PictureBox()
        Me.picET_Row02_4 = New System.Windows.Forms.PictureBox()
        Me.picET_Row02_5 = New System.Windows.Forms.PictureBox()
        Me.picET_Row02_6 = New System.Windows.Forms.PictureBox()
        Me.picET_Row01_1 = New System.Windows.Forms.PictureBox()
        Me.picET_Row01_2 = New System.Windows.Forms.PictureBox()
        Me.picET_Row01_3 = New System.Windows.Forms.PictureBox()
        Me.picET_Row01_4 = New System.Windows.Forms.PictureBox()
        Me.picET_Row01_5 = New System.Windows.Forms.PictureBox()
        Me.picET_Row01_6 = New System.Windows.Forms.PictureBox()
        Me.picSD_Lime = New System.Windows.Forms.PictureBox()
        Me.picSD_DarkBlue = New System.Windows.Forms.PictureBox()
        Me.picSD_Orange = New System.Windows.Forms.PictureBox()
        Me.picSD_Yellow = New System.Windows.Forms.PictureBox()
        Me.picSD_Blue = New System.Windows.Forms.PictureBox()
        Me.picSD_Green = New System.Windows.Forms.PictureBox()
        Me.picSD_Red = New System.Windows.Forms.PictureBox()
        Me.picSD_Gray = New System.Windows.Forms.PictureBox()
        Me.picSD_Black = New System.Windows.Forms.PictureBox()
        Me.picSD_White = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip.SuspendLayout()
        CType(Me.khgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.khgMain.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.khgMain.Panel.SuspendLayout()
        Me.khgMain.SuspendLayout()
        CType(Me.line03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.line02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.line01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hyhExtraColors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row09_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row09_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row09_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row09_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row09_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row09_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row08_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row08_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row08_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row08_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row08_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row08_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row07_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row07_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row07_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row07_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row07_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row07_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row06_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row06_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row06_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row06_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row06_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row06_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row05_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row05_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row05_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row05_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row05_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row05_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row04_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row04_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row04_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row04_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row04_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row04_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row03_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row03_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row03_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row03_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row03_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row03_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row02_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row02_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row02_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row02_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row02_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row02_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row01_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row01_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row01_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row01_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row01_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picET_Row01_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSD_Lime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSD_DarkBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSD_Orange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSD_Yellow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSD_Blue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSD_Green, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSD_Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSD_Gray, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSD_Black, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSD_White, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip
        '
        Me.ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RGBCodeInZwischenablageKopierenToolStripMenuItem, Me.HTMLCodeInZwischenablageKopierenToolStripMenuItem})
        Me.ContextMenuStrip.Name = "ContextMenuStrip"
        Me.ContextMenuStrip.Size = New System.Drawing.Size(275, 48)
        '
        'RGBCodeInZwischenablageKopierenToolStripMenuItem
        '
        Me.RGBCodeInZwischenablageKopierenToolStripMenuItem.Name = "RGBCodeInZwischenablageKopierenToolStripMenuItem"
        Me.RGBCodeInZwischenablageKopierenToolStripMenuItem.Size = New System.Drawing.Size(274, 22)
        Me.RGBCodeInZwischenablageKopierenToolStripMenuItem.Text = "RGB-Code in Zwischenablage kopieren"
        '
        'HTMLCodeInZwischenablageKopierenToolStripMenuItem
        '
        Me.HTMLCodeInZwischenablageKopierenToolStripMenuItem.Name = "HTMLCodeInZwischenablageKopierenToolStripMenuItem"
        Me.HTMLCodeInZwischenablageKopierenToolStripMenuItem.Size = New System.Drawing.Size(274, 22)
        Me.HTMLCodeInZwischenablageKopierenToolStripMenuItem.Text = "HTML-Code in Zwischenablage kopieren"
        '
        'txtColorCode
        '
        Me.txtColorCode.BackColor = System.Drawing.Color.White
        Me.txtColorCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtColorCode.ContextMenuStrip = Me.ContextMenuStrip
        Me.txtColorCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColorCode.Location = New System.Drawing.Point(3, 167)
        Me.txtColorCode.Name = "txtColorCode"
        Me.txtColorCode.ReadOnly = True
        Me.txtColorCode.Size = New System.Drawing.Size(176, 20)
        Me.txtColorCode.TabIndex = 79
        Me.txtColorCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtActualColor
        '
        Me.txtActualColor.BackColor = System.Drawing.Color.White
        Me.txtActualColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtActualColor.ContextMenuStrip = Me.ContextMenuStrip
        Me.txtActualColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtActualColor.Location = New System.Drawing.Point(3, 142)
        Me.txtActualColor.Name = "txtActualColor"
        Me.txtActualColor.ReadOnly = True
        Me.txtActualColor.Size = New System.Drawing.Size(176, 20)
        Me.txtActualColor.TabIndex = 80
        '
        'khgMain
        '
        Me.khgMain.DirtyPaletteCounter = 17
        Me.khgMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.khgMain.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.khgMain.HeaderVisibleSecondary = False
        Me.khgMain.Location = New System.Drawing.Point(0, 0)
        Me.khgMain.Name = "khgMain"
        '
        'khgMain.Panel
        '
        Me.khgMain.Panel.Controls.Add(Me.line03)
        Me.khgMain.Panel.Controls.Add(Me.line02)
        Me.khgMain.Panel.Controls.Add(Me.line01)
        Me.khgMain.Panel.Controls.Add(Me.hyhExtraColors)
        Me.khgMain.Size = New System.Drawing.Size(182, 220)
        Me.khgMain.TabIndex = 81
        Me.khgMain.ValuesPrimary.Heading = "Standard Farben"
        Me.khgMain.ValuesPrimary.Image = Nothing
        '
        'line03
        '
        Me.line03.DirtyPaletteCounter = 17
        Me.line03.Location = New System.Drawing.Point(-1, 168)
        Me.line03.Name = "line03"
        Me.line03.Size = New System.Drawing.Size(182, 1)
        Me.line03.TabIndex = 3
        Me.line03.Text = "KryptonBorderEdge3"
        '
        'line02
        '
        Me.line02.DirtyPaletteCounter = 17
        Me.line02.Location = New System.Drawing.Point(-1, 143)
        Me.line02.Name = "line02"
        Me.line02.Size = New System.Drawing.Size(182, 1)
        Me.line02.TabIndex = 2
        Me.line02.Text = "KryptonBorderEdge2"
        '
        'line01
        '
        Me.line01.DirtyPaletteCounter = 16
        Me.line01.Location = New System.Drawing.Point(-1, 118)
        Me.line01.Name = "line01"
        Me.line01.Size = New System.Drawing.Size(182, 1)
        Me.line01.TabIndex = 1
        Me.line01.Text = "KryptonBorderEdge1"
        '
        'hyhExtraColors
        '
        Me.hyhExtraColors.AutoSize = False
        Me.hyhExtraColors.DirtyPaletteCounter = 16
        Me.hyhExtraColors.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.hyhExtraColors.Location = New System.Drawing.Point(-1, 18)
        Me.hyhExtraColors.Name = "hyhExtraColors"
        Me.hyhExtraColors.Size = New System.Drawing.Size(182, 21)
        Me.hyhExtraColors.TabIndex = 0
        Me.hyhExtraColors.Values.Description = ""
        Me.hyhExtraColors.Values.Heading = "Erweiterte Farbpalette"
        Me.hyhExtraColors.Values.Image = Nothing
        '
        'picET_Row09_1
        '
        Me.picET_Row09_1.BackColor = System.Drawing.Color.DarkSalmon
        Me.picET_Row09_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row09_1.Location = New System.Drawing.Point(164, 66)
        Me.picET_Row09_1.Name = "picET_Row09_1"
        Me.picET_Row09_1.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row09_1.TabIndex = 73
        Me.picET_Row09_1.TabStop = False
        '
        'picET_Row09_2
        '
        Me.picET_Row09_2.BackColor = System.Drawing.Color.NavajoWhite
        Me.picET_Row09_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row09_2.Location = New System.Drawing.Point(164, 77)
        Me.picET_Row09_2.Name = "picET_Row09_2"
        Me.picET_Row09_2.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row09_2.TabIndex = 72
        Me.picET_Row09_2.TabStop = False
        '
        'picET_Row09_3
        '
        Me.picET_Row09_3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.picET_Row09_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row09_3.Location = New System.Drawing.Point(164, 88)
        Me.picET_Row09_3.Name = "picET_Row09_3"
        Me.picET_Row09_3.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row09_3.TabIndex = 71
        Me.picET_Row09_3.TabStop = False
        '
        'cmdApply
        '
        Me.cmdApply.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdApply.Image = CType(resources.GetObject("cmdApply.Image"), System.Drawing.Image)
        Me.cmdApply.Location = New System.Drawing.Point(125, 193)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(24, 22)
        Me.cmdApply.TabIndex = 77
        '
        'picET_Row09_4
        '
        Me.picET_Row09_4.BackColor = System.Drawing.Color.SpringGreen
        Me.picET_Row09_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row09_4.Location = New System.Drawing.Point(164, 99)
        Me.picET_Row09_4.Name = "picET_Row09_4"
        Me.picET_Row09_4.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row09_4.TabIndex = 70
        Me.picET_Row09_4.TabStop = False
        '
        'picET_Row09_5
        '
        Me.picET_Row09_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.picET_Row09_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row09_5.Location = New System.Drawing.Point(164, 109)
        Me.picET_Row09_5.Name = "picET_Row09_5"
        Me.picET_Row09_5.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row09_5.TabIndex = 69
        Me.picET_Row09_5.TabStop = False
        '
        'picET_Row09_6
        '
        Me.picET_Row09_6.BackColor = System.Drawing.Color.Pink
        Me.picET_Row09_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row09_6.Location = New System.Drawing.Point(164, 121)
        Me.picET_Row09_6.Name = "picET_Row09_6"
        Me.picET_Row09_6.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row09_6.TabIndex = 68
        Me.picET_Row09_6.TabStop = False
        '
        'cmdCancel
        '
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.Location = New System.Drawing.Point(155, 193)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(24, 22)
        Me.cmdCancel.TabIndex = 76
        '
        'picET_Row08_1
        '
        Me.picET_Row08_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picET_Row08_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row08_1.Location = New System.Drawing.Point(130, 66)
        Me.picET_Row08_1.Name = "picET_Row08_1"
        Me.picET_Row08_1.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row08_1.TabIndex = 61
        Me.picET_Row08_1.TabStop = False
        '
        'picET_Row08_2
        '
        Me.picET_Row08_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picET_Row08_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row08_2.Location = New System.Drawing.Point(130, 77)
        Me.picET_Row08_2.Name = "picET_Row08_2"
        Me.picET_Row08_2.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row08_2.TabIndex = 60
        Me.picET_Row08_2.TabStop = False
        '
        'picET_Row08_3
        '
        Me.picET_Row08_3.BackColor = System.Drawing.Color.Fuchsia
        Me.picET_Row08_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row08_3.Location = New System.Drawing.Point(130, 88)
        Me.picET_Row08_3.Name = "picET_Row08_3"
        Me.picET_Row08_3.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row08_3.TabIndex = 59
        Me.picET_Row08_3.TabStop = False
        '
        'lilOwnColor
        '
        Me.lilOwnColor.ActiveLinkColor = System.Drawing.Color.Black
        Me.lilOwnColor.AutoSize = True
        Me.lilOwnColor.BackColor = System.Drawing.Color.Transparent
        Me.lilOwnColor.Image = CType(resources.GetObject("lilOwnColor.Image"), System.Drawing.Image)
        Me.lilOwnColor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lilOwnColor.Location = New System.Drawing.Point(3, 197)
        Me.lilOwnColor.Name = "lilOwnColor"
        Me.lilOwnColor.Size = New System.Drawing.Size(97, 13)
        Me.lilOwnColor.TabIndex = 63
        Me.lilOwnColor.TabStop = True
        Me.lilOwnColor.Text = "      Eigene Farbe..."
        Me.lilOwnColor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picET_Row08_4
        '
        Me.picET_Row08_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picET_Row08_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row08_4.Location = New System.Drawing.Point(130, 99)
        Me.picET_Row08_4.Name = "picET_Row08_4"
        Me.picET_Row08_4.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row08_4.TabIndex = 58
        Me.picET_Row08_4.TabStop = False
        '
        'picET_Row08_5
        '
        Me.picET_Row08_5.BackColor = System.Drawing.Color.Purple
        Me.picET_Row08_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row08_5.Location = New System.Drawing.Point(130, 109)
        Me.picET_Row08_5.Name = "picET_Row08_5"
        Me.picET_Row08_5.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row08_5.TabIndex = 57
        Me.picET_Row08_5.TabStop = False
        '
        'picET_Row08_6
        '
        Me.picET_Row08_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picET_Row08_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row08_6.Location = New System.Drawing.Point(130, 121)
        Me.picET_Row08_6.Name = "picET_Row08_6"
        Me.picET_Row08_6.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row08_6.TabIndex = 56
        Me.picET_Row08_6.TabStop = False
        '
        'picET_Row07_1
        '
        Me.picET_Row07_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picET_Row07_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row07_1.Location = New System.Drawing.Point(112, 66)
        Me.picET_Row07_1.Name = "picET_Row07_1"
        Me.picET_Row07_1.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row07_1.TabIndex = 55
        Me.picET_Row07_1.TabStop = False
        '
        'picET_Row07_2
        '
        Me.picET_Row07_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picET_Row07_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row07_2.Location = New System.Drawing.Point(112, 77)
        Me.picET_Row07_2.Name = "picET_Row07_2"
        Me.picET_Row07_2.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row07_2.TabIndex = 54
        Me.picET_Row07_2.TabStop = False
        '
        'picET_Row07_3
        '
        Me.picET_Row07_3.BackColor = System.Drawing.Color.Blue
        Me.picET_Row07_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row07_3.Location = New System.Drawing.Point(112, 88)
        Me.picET_Row07_3.Name = "picET_Row07_3"
        Me.picET_Row07_3.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row07_3.TabIndex = 53
        Me.picET_Row07_3.TabStop = False
        '
        'picET_Row07_4
        '
        Me.picET_Row07_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picET_Row07_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row07_4.Location = New System.Drawing.Point(112, 99)
        Me.picET_Row07_4.Name = "picET_Row07_4"
        Me.picET_Row07_4.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row07_4.TabIndex = 52
        Me.picET_Row07_4.TabStop = False
        '
        'picET_Row07_5
        '
        Me.picET_Row07_5.BackColor = System.Drawing.Color.Navy
        Me.picET_Row07_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row07_5.Location = New System.Drawing.Point(112, 109)
        Me.picET_Row07_5.Name = "picET_Row07_5"
        Me.picET_Row07_5.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row07_5.TabIndex = 51
        Me.picET_Row07_5.TabStop = False
        '
        'picET_Row07_6
        '
        Me.picET_Row07_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picET_Row07_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row07_6.Location = New System.Drawing.Point(112, 121)
        Me.picET_Row07_6.Name = "picET_Row07_6"
        Me.picET_Row07_6.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row07_6.TabIndex = 50
        Me.picET_Row07_6.TabStop = False
        '
        'picET_Row06_1
        '
        Me.picET_Row06_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picET_Row06_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row06_1.Location = New System.Drawing.Point(94, 66)
        Me.picET_Row06_1.Name = "picET_Row06_1"
        Me.picET_Row06_1.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row06_1.TabIndex = 49
        Me.picET_Row06_1.TabStop = False
        '
        'picET_Row06_2
        '
        Me.picET_Row06_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picET_Row06_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row06_2.Location = New System.Drawing.Point(94, 77)
        Me.picET_Row06_2.Name = "picET_Row06_2"
        Me.picET_Row06_2.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row06_2.TabIndex = 48
        Me.picET_Row06_2.TabStop = False
        '
        'picET_Row06_3
        '
        Me.picET_Row06_3.BackColor = System.Drawing.Color.Cyan
        Me.picET_Row06_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row06_3.Location = New System.Drawing.Point(94, 88)
        Me.picET_Row06_3.Name = "picET_Row06_3"
        Me.picET_Row06_3.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row06_3.TabIndex = 47
        Me.picET_Row06_3.TabStop = False
        '
        'picET_Row06_4
        '
        Me.picET_Row06_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picET_Row06_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row06_4.Location = New System.Drawing.Point(94, 99)
        Me.picET_Row06_4.Name = "picET_Row06_4"
        Me.picET_Row06_4.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row06_4.TabIndex = 46
        Me.picET_Row06_4.TabStop = False
        '
        'picET_Row06_5
        '
        Me.picET_Row06_5.BackColor = System.Drawing.Color.Teal
        Me.picET_Row06_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row06_5.Location = New System.Drawing.Point(94, 109)
        Me.picET_Row06_5.Name = "picET_Row06_5"
        Me.picET_Row06_5.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row06_5.TabIndex = 45
        Me.picET_Row06_5.TabStop = False
        '
        'picET_Row06_6
        '
        Me.picET_Row06_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picET_Row06_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row06_6.Location = New System.Drawing.Point(94, 121)
        Me.picET_Row06_6.Name = "picET_Row06_6"
        Me.picET_Row06_6.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row06_6.TabIndex = 44
        Me.picET_Row06_6.TabStop = False
        '
        'picET_Row05_1
        '
        Me.picET_Row05_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picET_Row05_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row05_1.Location = New System.Drawing.Point(76, 66)
        Me.picET_Row05_1.Name = "picET_Row05_1"
        Me.picET_Row05_1.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row05_1.TabIndex = 43
        Me.picET_Row05_1.TabStop = False
        '
        'picET_Row05_2
        '
        Me.picET_Row05_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.picET_Row05_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row05_2.Location = New System.Drawing.Point(76, 77)
        Me.picET_Row05_2.Name = "picET_Row05_2"
        Me.picET_Row05_2.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row05_2.TabIndex = 42
        Me.picET_Row05_2.TabStop = False
        '
        'picET_Row05_3
        '
        Me.picET_Row05_3.BackColor = System.Drawing.Color.Lime
        Me.picET_Row05_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row05_3.Location = New System.Drawing.Point(76, 88)
        Me.picET_Row05_3.Name = "picET_Row05_3"
        Me.picET_Row05_3.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row05_3.TabIndex = 41
        Me.picET_Row05_3.TabStop = False
        '
        'picET_Row05_4
        '
        Me.picET_Row05_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picET_Row05_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row05_4.Location = New System.Drawing.Point(76, 99)
        Me.picET_Row05_4.Name = "picET_Row05_4"
        Me.picET_Row05_4.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row05_4.TabIndex = 40
        Me.picET_Row05_4.TabStop = False
        '
        'picET_Row05_5
        '
        Me.picET_Row05_5.BackColor = System.Drawing.Color.Green
        Me.picET_Row05_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row05_5.Location = New System.Drawing.Point(76, 109)
        Me.picET_Row05_5.Name = "picET_Row05_5"
        Me.picET_Row05_5.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row05_5.TabIndex = 39
        Me.picET_Row05_5.TabStop = False
        '
        'picET_Row05_6
        '
        Me.picET_Row05_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picET_Row05_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row05_6.Location = New System.Drawing.Point(76, 121)
        Me.picET_Row05_6.Name = "picET_Row05_6"
        Me.picET_Row05_6.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row05_6.TabIndex = 38
        Me.picET_Row05_6.TabStop = False
        '
        'picET_Row04_1
        '
        Me.picET_Row04_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picET_Row04_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row04_1.Location = New System.Drawing.Point(58, 66)
        Me.picET_Row04_1.Name = "picET_Row04_1"
        Me.picET_Row04_1.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row04_1.TabIndex = 37
        Me.picET_Row04_1.TabStop = False
        '
        'picET_Row04_2
        '
        Me.picET_Row04_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.picET_Row04_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row04_2.Location = New System.Drawing.Point(58, 77)
        Me.picET_Row04_2.Name = "picET_Row04_2"
        Me.picET_Row04_2.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row04_2.TabIndex = 36
        Me.picET_Row04_2.TabStop = False
        '
        'picET_Row04_3
        '
        Me.picET_Row04_3.BackColor = System.Drawing.Color.Yellow
        Me.picET_Row04_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row04_3.Location = New System.Drawing.Point(58, 88)
        Me.picET_Row04_3.Name = "picET_Row04_3"
        Me.picET_Row04_3.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row04_3.TabIndex = 35
        Me.picET_Row04_3.TabStop = False
        '
        'picET_Row04_4
        '
        Me.picET_Row04_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picET_Row04_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row04_4.Location = New System.Drawing.Point(58, 99)
        Me.picET_Row04_4.Name = "picET_Row04_4"
        Me.picET_Row04_4.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row04_4.TabIndex = 34
        Me.picET_Row04_4.TabStop = False
        '
        'picET_Row04_5
        '
        Me.picET_Row04_5.BackColor = System.Drawing.Color.Olive
        Me.picET_Row04_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row04_5.Location = New System.Drawing.Point(58, 109)
        Me.picET_Row04_5.Name = "picET_Row04_5"
        Me.picET_Row04_5.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row04_5.TabIndex = 33
        Me.picET_Row04_5.TabStop = False
        '
        'picET_Row04_6
        '
        Me.picET_Row04_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picET_Row04_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row04_6.Location = New System.Drawing.Point(58, 121)
        Me.picET_Row04_6.Name = "picET_Row04_6"
        Me.picET_Row04_6.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row04_6.TabIndex = 32
        Me.picET_Row04_6.TabStop = False
        '
        'picET_Row03_1
        '
        Me.picET_Row03_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picET_Row03_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row03_1.Location = New System.Drawing.Point(40, 66)
        Me.picET_Row03_1.Name = "picET_Row03_1"
        Me.picET_Row03_1.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row03_1.TabIndex = 31
        Me.picET_Row03_1.TabStop = False
        '
        'picET_Row03_2
        '
        Me.picET_Row03_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.picET_Row03_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row03_2.Location = New System.Drawing.Point(40, 77)
        Me.picET_Row03_2.Name = "picET_Row03_2"
        Me.picET_Row03_2.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row03_2.TabIndex = 30
        Me.picET_Row03_2.TabStop = False
        '
        'picET_Row03_3
        '
        Me.picET_Row03_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picET_Row03_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row03_3.Location = New System.Drawing.Point(40, 88)
        Me.picET_Row03_3.Name = "picET_Row03_3"
        Me.picET_Row03_3.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row03_3.TabIndex = 29
        Me.picET_Row03_3.TabStop = False
        '
        'picET_Row03_4
        '
        Me.picET_Row03_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picET_Row03_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row03_4.Location = New System.Drawing.Point(40, 99)
        Me.picET_Row03_4.Name = "picET_Row03_4"
        Me.picET_Row03_4.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row03_4.TabIndex = 28
        Me.picET_Row03_4.TabStop = False
        '
        'picET_Row03_5
        '
        Me.picET_Row03_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picET_Row03_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row03_5.Location = New System.Drawing.Point(40, 109)
        Me.picET_Row03_5.Name = "picET_Row03_5"
        Me.picET_Row03_5.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row03_5.TabIndex = 27
        Me.picET_Row03_5.TabStop = False
        '
        'picET_Row03_6
        '
        Me.picET_Row03_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picET_Row03_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row03_6.Location = New System.Drawing.Point(40, 121)
        Me.picET_Row03_6.Name = "picET_Row03_6"
        Me.picET_Row03_6.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row03_6.TabIndex = 26
        Me.picET_Row03_6.TabStop = False
        '
        'picET_Row02_1
        '
        Me.picET_Row02_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picET_Row02_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row02_1.Location = New System.Drawing.Point(22, 66)
        Me.picET_Row02_1.Name = "picET_Row02_1"
        Me.picET_Row02_1.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row02_1.TabIndex = 25
        Me.picET_Row02_1.TabStop = False
        '
        'picET_Row02_2
        '
        Me.picET_Row02_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.picET_Row02_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row02_2.Location = New System.Drawing.Point(22, 77)
        Me.picET_Row02_2.Name = "picET_Row02_2"
        Me.picET_Row02_2.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row02_2.TabIndex = 24
        Me.picET_Row02_2.TabStop = False
        '
        'picET_Row02_3
        '
        Me.picET_Row02_3.BackColor = System.Drawing.Color.Red
        Me.picET_Row02_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row02_3.Location = New System.Drawing.Point(22, 88)
        Me.picET_Row02_3.Name = "picET_Row02_3"
        Me.picET_Row02_3.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row02_3.TabIndex = 23
        Me.picET_Row02_3.TabStop = False
        '
        'picET_Row02_4
        '
        Me.picET_Row02_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picET_Row02_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row02_4.Location = New System.Drawing.Point(22, 99)
        Me.picET_Row02_4.Name = "picET_Row02_4"
        Me.picET_Row02_4.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row02_4.TabIndex = 22
        Me.picET_Row02_4.TabStop = False
        '
        'picET_Row02_5
        '
        Me.picET_Row02_5.BackColor = System.Drawing.Color.Maroon
        Me.picET_Row02_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row02_5.Location = New System.Drawing.Point(22, 109)
        Me.picET_Row02_5.Name = "picET_Row02_5"
        Me.picET_Row02_5.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row02_5.TabIndex = 21
        Me.picET_Row02_5.TabStop = False
        '
        'picET_Row02_6
        '
        Me.picET_Row02_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picET_Row02_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row02_6.Location = New System.Drawing.Point(22, 121)
        Me.picET_Row02_6.Name = "picET_Row02_6"
        Me.picET_Row02_6.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row02_6.TabIndex = 20
        Me.picET_Row02_6.TabStop = False
        '
        'picET_Row01_1
        '
        Me.picET_Row01_1.BackColor = System.Drawing.Color.White
        Me.picET_Row01_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row01_1.Location = New System.Drawing.Point(4, 66)
        Me.picET_Row01_1.Name = "picET_Row01_1"
        Me.picET_Row01_1.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row01_1.TabIndex = 19
        Me.picET_Row01_1.TabStop = False
        '
        'picET_Row01_2
        '
        Me.picET_Row01_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picET_Row01_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row01_2.Location = New System.Drawing.Point(4, 77)
        Me.picET_Row01_2.Name = "picET_Row01_2"
        Me.picET_Row01_2.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row01_2.TabIndex = 18
        Me.picET_Row01_2.TabStop = False
        '
        'picET_Row01_3
        '
        Me.picET_Row01_3.BackColor = System.Drawing.Color.Silver
        Me.picET_Row01_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row01_3.Location = New System.Drawing.Point(4, 88)
        Me.picET_Row01_3.Name = "picET_Row01_3"
        Me.picET_Row01_3.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row01_3.TabIndex = 17
        Me.picET_Row01_3.TabStop = False
        '
        'picET_Row01_4
        '
        Me.picET_Row01_4.BackColor = System.Drawing.Color.Gray
        Me.picET_Row01_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row01_4.Location = New System.Drawing.Point(4, 99)
        Me.picET_Row01_4.Name = "picET_Row01_4"
        Me.picET_Row01_4.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row01_4.TabIndex = 16
        Me.picET_Row01_4.TabStop = False
        '
        'picET_Row01_5
        '
        Me.picET_Row01_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picET_Row01_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row01_5.Location = New System.Drawing.Point(4, 109)
        Me.picET_Row01_5.Name = "picET_Row01_5"
        Me.picET_Row01_5.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row01_5.TabIndex = 15
        Me.picET_Row01_5.TabStop = False
        '
        'picET_Row01_6
        '
        Me.picET_Row01_6.BackColor = System.Drawing.Color.Black
        Me.picET_Row01_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picET_Row01_6.Location = New System.Drawing.Point(4, 121)
        Me.picET_Row01_6.Name = "picET_Row01_6"
        Me.picET_Row01_6.Size = New System.Drawing.Size(12, 12)
        Me.picET_Row01_6.TabIndex = 14
        Me.picET_Row01_6.TabStop = False
        '
        'picSD_Lime
        '
        Me.picSD_Lime.BackColor = System.Drawing.Color.Lime
        Me.picSD_Lime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSD_Lime.Location = New System.Drawing.Point(112, 24)
        Me.picSD_Lime.Name = "picSD_Lime"
        Me.picSD_Lime.Size = New System.Drawing.Size(12, 12)
        Me.picSD_Lime.TabIndex = 10
        Me.picSD_Lime.TabStop = False
        '
        'picSD_DarkBlue
        '
        Me.picSD_DarkBlue.BackColor = System.Drawing.Color.DarkBlue
        Me.picSD_DarkBlue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSD_DarkBlue.Location = New System.Drawing.Point(58, 24)
        Me.picSD_DarkBlue.Name = "picSD_DarkBlue"
        Me.picSD_DarkBlue.Size = New System.Drawing.Size(12, 12)
        Me.picSD_DarkBlue.TabIndex = 9
        Me.picSD_DarkBlue.TabStop = False
        '
        'picSD_Orange
        '
        Me.picSD_Orange.BackColor = System.Drawing.Color.Orange
        Me.picSD_Orange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSD_Orange.Location = New System.Drawing.Point(148, 24)
        Me.picSD_Orange.Name = "picSD_Orange"
        Me.picSD_Orange.Size = New System.Drawing.Size(12, 12)
        Me.picSD_Orange.TabIndex = 8
        Me.picSD_Orange.TabStop = False
        '
        'picSD_Yellow
        '
        Me.picSD_Yellow.BackColor = System.Drawing.Color.Yellow
        Me.picSD_Yellow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSD_Yellow.Location = New System.Drawing.Point(166, 24)
        Me.picSD_Yellow.Name = "picSD_Yellow"
        Me.picSD_Yellow.Size = New System.Drawing.Size(12, 12)
        Me.picSD_Yellow.TabIndex = 7
        Me.picSD_Yellow.TabStop = False
        '
        'picSD_Blue
        '
        Me.picSD_Blue.BackColor = System.Drawing.Color.Blue
        Me.picSD_Blue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSD_Blue.Location = New System.Drawing.Point(76, 24)
        Me.picSD_Blue.Name = "picSD_Blue"
        Me.picSD_Blue.Size = New System.Drawing.Size(12, 12)
        Me.picSD_Blue.TabIndex = 6
        Me.picSD_Blue.TabStop = False
        '
        'picSD_Green
        '
        Me.picSD_Green.BackColor = System.Drawing.Color.Green
        Me.picSD_Green.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSD_Green.Location = New System.Drawing.Point(94, 24)
        Me.picSD_Green.Name = "picSD_Green"
        Me.picSD_Green.Size = New System.Drawing.Size(12, 12)
        Me.picSD_Green.TabIndex = 5
        Me.picSD_Green.TabStop = False
        '
        'picSD_Red
        '
        Me.picSD_Red.BackColor = System.Drawing.Color.Red
        Me.picSD_Red.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSD_Red.Location = New System.Drawing.Point(130, 24)
        Me.picSD_Red.Name = "picSD_Red"
        Me.picSD_Red.Size = New System.Drawing.Size(12, 12)
        Me.picSD_Red.TabIndex = 4
        Me.picSD_Red.TabStop = False
        '
        'picSD_Gray
        '
        Me.picSD_Gray.BackColor = System.Drawing.Color.Gray
        Me.picSD_Gray.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSD_Gray.Location = New System.Drawing.Point(22, 24)
        Me.picSD_Gray.Name = "picSD_Gray"
        Me.picSD_Gray.Size = New System.Drawing.Size(12, 12)
        Me.picSD_Gray.TabIndex = 3
        Me.picSD_Gray.TabStop = False
        '
        'picSD_Black
        '
        Me.picSD_Black.BackColor = System.Drawing.Color.Black
        Me.picSD_Black.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSD_Black.Location = New System.Drawing.Point(40, 24)
        Me.picSD_Black.Name = "picSD_Black"
        Me.picSD_Black.Size = New System.Drawing.Size(12, 12)
        Me.picSD_Black.TabIndex = 2
        Me.picSD_Black.TabStop = False
        '
        'picSD_White
        '
        Me.picSD_White.BackColor = System.Drawing.Color.White
        Me.picSD_White.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSD_White.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSD_White.Location = New System.Drawing.Point(4, 24)
        Me.picSD_White.Name = "picSD_White"
        Me.picSD_White.Size = New System.Drawing.Size(12, 12)
        Me.picSD_White.TabIndex = 1
        Me.picSD_White.TabStop = False
        '
        'RECoreAdvancedColorPicker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.txtActualColor)
        Me.Controls.Add(Me.txtColorCode)
        Me.Controls.Add(Me.picET_Row09_1)
        Me.Controls.Add(Me.picET_Row09_2)
        Me.Controls.Add(Me.picET_Row09_3)
        Me.Controls.Add(Me.cmdApply)
        Me.Controls.Add(Me.picET_Row09_4)
        Me.Controls.Add(Me.picET_Row09_5)
        Me.Controls.Add(Me.picET_Row09_6)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.picET_Row08_1)
        Me.Controls.Add(Me.picET_Row08_2)
        Me.Controls.Add(Me.picET_Row08_3)
        Me.Controls.Add(Me.lilOwnColor)
        Me.Controls.Add(Me.picET_Row08_4)
        Me.Controls.Add(Me.picET_Row08_5)
        Me.Controls.Add(Me.picET_Row08_6)
        Me.Controls.Add(Me.picET_Row07_1)
        Me.Controls.Add(Me.picET_Row07_2)
        Me.Controls.Add(Me.picET_Row07_3)
        Me.Controls.Add(Me.picET_Row07_4)
        Me.Controls.Add(Me.picET_Row07_5)
        Me.Controls.Add(Me.picET_Row07_6)
        Me.Controls.Add(Me.picET_Row06_1)
        Me.Controls.Add(Me.picET_Row06_2)
        Me.Controls.Add(Me.picET_Row06_3)
        Me.Controls.Add(Me.picET_Row06_4)
        Me.Controls.Add(Me.picET_Row06_5)
        Me.Controls.Add(Me.picET_Row06_6)
        Me.Controls.Add(Me.picET_Row05_1)
        Me.Controls.Add(Me.picET_Row05_2)
        Me.Controls.Add(Me.picET_Row05_3)
        Me.Controls.Add(Me.picET_Row05_4)
        Me.Controls.Add(Me.picET_Row05_5)
        Me.Controls.Add(Me.picET_Row05_6)
        Me.Controls.Add(Me.picET_Row04_1)
        Me.Controls.Add(Me.picET_Row04_2)
        Me.Controls.Add(Me.picET_Row04_3)
        Me.Controls.Add(Me.picET_Row04_4)
        Me.Controls.Add(Me.picET_Row04_5)
        Me.Controls.Add(Me.picET_Row04_6)
        Me.Controls.Add(Me.picET_Row03_1)
        Me.Controls.Add(Me.picET_Row03_2)
        Me.Controls.Add(Me.picET_Row03_3)
        Me.Controls.Add(Me.picET_Row03_4)
        Me.Controls.Add(Me.picET_Row03_5)
        Me.Controls.Add(Me.picET_Row03_6)
        Me.Controls.Add(Me.picET_Row02_1)
        Me.Controls.Add(Me.picET_Row02_2)
        Me.Controls.Add(Me.picET_Row02_3)
        Me.Controls.Add(Me.picET_Row02_4)
        Me.Controls.Add(Me.picET_Row02_5)
        Me.Controls.Add(Me.picET_Row02_6)
        Me.Controls.Add(Me.picET_Row01_1)
        Me.Controls.Add(Me.picET_Row01_2)
        Me.Controls.Add(Me.picET_Row01_3)
        Me.Controls.Add(Me.picET_Row01_4)
        Me.Controls.Add(Me.picET_Row01_5)
        Me.Controls.Add(Me.picET_Row01_6)
        Me.Controls.Add(Me.picSD_Lime)
        Me.Controls.Add(Me.picSD_DarkBlue)
        Me.Controls.Add(Me.picSD_Orange)
        Me.Controls.Add(Me.picSD_Yellow)
        Me.Controls.Add(Me.picSD_Blue)
        Me.Controls.Add(Me.picSD_Green)
        Me.Controls.Add(Me.picSD_Red)
        Me.Controls.Add(Me.picSD_Gray)
        Me.Controls.Add(Me.picSD_Black)
        Me.Controls.Add(Me.picSD_White)
        Me.Controls.Add(Me.khgMain)
        Me.DoubleBuffered = True
        Me.MinimumSize = New System.Drawing.Size(182, 192)
        Me.Name = "RECoreAdvancedColorPicker"
        Me.Size = New System.Drawing.Size(182, 220)
        Me.ContextMenuStrip.ResumeLayout(False)
        CType(Me.khgMain.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.khgMain.Panel.ResumeLayout(False)
        Me.khgMain.Panel.PerformLayout()
        CType(Me.khgMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.khgMain.ResumeLayout(False)
        CType(Me.line03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.line02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.line01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hyhExtraColors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row09_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row09_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row09_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row09_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row09_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row09_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row08_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row08_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row08_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row08_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row08_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row08_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row07_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row07_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row07_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row07_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row07_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row07_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row06_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row06_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row06_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row06_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row06_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row06_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row05_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row05_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row05_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row05_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row05_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row05_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row04_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row04_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row04_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row04_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row04_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row04_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row03_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row03_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row03_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row03_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row03_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row03_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row02_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row02_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row02_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row02_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row02_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row02_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row01_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row01_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row01_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row01_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row01_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picET_Row01_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSD_Lime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSD_DarkBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSD_Orange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSD_Yellow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSD_Blue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSD_Green, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSD_Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSD_Gray, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSD_Black, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSD_White, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picSD_White As System.Windows.Forms.PictureBox
    Friend WithEvents picSD_Black As System.Windows.Forms.PictureBox
    Friend WithEvents picSD_Gray As System.Windows.Forms.PictureBox
    Friend WithEvents picSD_Red As System.Windows.Forms.PictureBox
    Friend WithEvents picSD_Green As System.Windows.Forms.PictureBox
    Friend WithEvents picSD_Blue As System.Windows.Forms.PictureBox
    Friend WithEvents picSD_Yellow As System.Windows.Forms.PictureBox
    Friend WithEvents picSD_Orange As System.Windows.Forms.PictureBox
    Friend WithEvents picSD_DarkBlue As System.Windows.Forms.PictureBox
    Friend WithEvents picSD_Lime As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row01_6 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row01_5 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row01_3 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row01_4 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row01_1 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row01_2 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row02_1 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row02_2 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row02_3 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row02_4 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row02_5 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row02_6 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row03_1 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row03_2 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row03_3 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row03_4 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row03_5 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row03_6 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row04_1 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row04_2 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row04_3 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row04_4 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row04_5 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row04_6 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row05_1 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row05_2 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row05_3 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row05_4 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row05_5 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row05_6 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row06_1 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row06_2 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row06_3 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row06_4 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row06_5 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row06_6 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row07_1 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row07_2 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row07_3 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row07_4 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row07_5 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row07_6 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row08_1 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row08_2 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row08_3 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row08_4 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row08_5 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row08_6 As System.Windows.Forms.PictureBox
    Friend WithEvents lilOwnColor As System.Windows.Forms.LinkLabel
    Friend WithEvents picET_Row09_1 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row09_2 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row09_3 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row09_4 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row09_5 As System.Windows.Forms.PictureBox
    Friend WithEvents picET_Row09_6 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RGBCodeInZwischenablageKopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HTMLCodeInZwischenablageKopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdApply As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtColorCode As System.Windows.Forms.TextBox
    Friend WithEvents txtActualColor As System.Windows.Forms.TextBox
    Friend WithEvents khgMain As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents hyhExtraColors As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents line03 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents line02 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents line01 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge

End Class
