<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RECoreKeyCodePicker
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RECoreKeyCodePicker))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Me.lblInfo = New System.Windows.Forms.Label
        Me.txtKeyCode = New System.Windows.Forms.TextBox
        Me.lblHelpText = New System.Windows.Forms.Label
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrRemoveToolTip = New System.Windows.Forms.Timer(Me.components)
        Me.picHelp = New DevExpress.XtraEditors.PictureEdit
        CType(Me.picHelp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblInfo
        '
        resources.ApplyResources(Me.lblInfo, "lblInfo")
        Me.lblInfo.Name = "lblInfo"
        '
        'txtKeyCode
        '
        Me.txtKeyCode.AcceptsReturn = True
        Me.txtKeyCode.AcceptsTab = True
        Me.txtKeyCode.BackColor = System.Drawing.Color.White
        Me.txtKeyCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKeyCode.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.txtKeyCode, "txtKeyCode")
        Me.txtKeyCode.Name = "txtKeyCode"
        Me.txtKeyCode.ReadOnly = True
        Me.txtKeyCode.ShortcutsEnabled = False
        Me.txtKeyCode.TabStop = False
        '
        'lblHelpText
        '
        resources.ApplyResources(Me.lblHelpText, "lblHelpText")
        Me.lblHelpText.Name = "lblHelpText"
        '
        'cmdClose
        '
        resources.ApplyResources(Me.cmdClose, "cmdClose")
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.TabStop = False
        '
        'tmrRemoveToolTip
        '
        Me.tmrRemoveToolTip.Interval = 8000
        '
        'picHelp
        '
        Me.picHelp.EditValue = Global.RE_Core.My.Resources.Resources.Question
        resources.ApplyResources(Me.picHelp, "picHelp")
        Me.picHelp.Name = "picHelp"
        Me.picHelp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picHelp.Properties.ReadOnly = True
        '
        'SuperToolTip1
        '
        resources.ApplyResources(SuperToolTip1, "SuperToolTip1")
        '
        'ToolTipTitleItem1
        '
        resources.ApplyResources(ToolTipTitleItem1, "ToolTipTitleItem1")
        '
        'ToolTipItem1
        '
        ToolTipItem1.Appearance.Image = Global.RE_Core.My.Resources.Resources.KeyHelp
        ToolTipItem1.Appearance.Options.UseImage = CType(resources.GetObject("resource.UseImage"), Boolean)
        ToolTipItem1.Image = Global.RE_Core.My.Resources.Resources.KeyHelp
        resources.ApplyResources(ToolTipItem1, "ToolTipItem1")
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.picHelp.SuperTip = SuperToolTip1
        '
        'RECoreKeyCodePicker
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblHelpText)
        Me.Controls.Add(Me.txtKeyCode)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.picHelp)
        Me.Name = "RECoreKeyCodePicker"
        CType(Me.picHelp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblHelpText As System.Windows.Forms.Label
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents tmrRemoveToolTip As System.Windows.Forms.Timer
    Protected WithEvents txtKeyCode As System.Windows.Forms.TextBox
    Friend WithEvents picHelp As DevExpress.XtraEditors.PictureEdit

#End Region

End Class
