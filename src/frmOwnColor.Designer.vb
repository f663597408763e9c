<System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOwnColor
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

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
        Me.tlpButtons = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New DevExpress.XtraEditors.SimpleButton
        Me.Cancel_Button = New DevExpress.XtraEditors.SimpleButton
        Me.trbBlue = New System.Windows.Forms.TrackBar
        Me.trbGreen = New System.Windows.Forms.TrackBar
        Me.trbRed = New System.Windows.Forms.TrackBar
        Me.fraRGB = New DevExpress.XtraEditors.GroupControl
        Me.tbeBlue = New DevExpress.XtraEditors.TrackBarControl
        Me.tbeGreen = New DevExpress.XtraEditors.TrackBarControl
        Me.tbeRed = New DevExpress.XtraEditors.TrackBarControl
        Me.fraRGBCode = New DevExpress.XtraEditors.GroupControl
        Me.lblCHTML = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblCRGB = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txtHTML = New DevExpress.XtraEditors.TextEdit
        Me.mtxRGBCode = New DevExpress.XtraEditors.TextEdit
        Me.fraPreview = New DevExpress.XtraEditors.GroupControl
        Me.picPreview = New System.Windows.Forms.Label
        Me.fraKnownColors = New DevExpress.XtraEditors.GroupControl
        Me.clrKnownColors = New DevExpress.XtraEditors.ColorEdit
        Me.tlpButtons.SuspendLayout()
        CType(Me.trbBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraRGB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraRGB.SuspendLayout()
        CType(Me.tbeBlue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbeGreen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbeRed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraRGBCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraRGBCode.SuspendLayout()
        CType(Me.lblCHTML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCRGB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHTML.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mtxRGBCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPreview.SuspendLayout()
        CType(Me.fraKnownColors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraKnownColors.SuspendLayout()
        CType(Me.clrKnownColors.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpButtons
        '
        Me.tlpButtons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpButtons.ColumnCount = 2
        Me.tlpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpButtons.Controls.Add(Me.OK_Button, 0, 0)
        Me.tlpButtons.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.tlpButtons.Location = New System.Drawing.Point(180, 234)
        Me.tlpButtons.Name = "tlpButtons"
        Me.tlpButtons.RowCount = 1
        Me.tlpButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpButtons.Size = New System.Drawing.Size(146, 29)
        Me.tlpButtons.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Abbrechen"
        '
        'trbBlue
        '
        Me.trbBlue.Location = New System.Drawing.Point(108, 19)
        Me.trbBlue.Maximum = 255
        Me.trbBlue.Name = "trbBlue"
        Me.trbBlue.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trbBlue.Size = New System.Drawing.Size(45, 226)
        Me.trbBlue.TabIndex = 1
        Me.trbBlue.TickFrequency = 10
        Me.trbBlue.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'trbGreen
        '
        Me.trbGreen.Location = New System.Drawing.Point(57, 19)
        Me.trbGreen.Maximum = 255
        Me.trbGreen.Name = "trbGreen"
        Me.trbGreen.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trbGreen.Size = New System.Drawing.Size(45, 226)
        Me.trbGreen.TabIndex = 2
        Me.trbGreen.TickFrequency = 10
        Me.trbGreen.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'trbRed
        '
        Me.trbRed.Location = New System.Drawing.Point(6, 19)
        Me.trbRed.Maximum = 255
        Me.trbRed.Name = "trbRed"
        Me.trbRed.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trbRed.Size = New System.Drawing.Size(45, 226)
        Me.trbRed.TabIndex = 3
        Me.trbRed.TickFrequency = 10
        Me.trbRed.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'fraRGB
        '
        Me.fraRGB.Controls.Add(Me.tbeBlue)
        Me.fraRGB.Controls.Add(Me.tbeGreen)
        Me.fraRGB.Controls.Add(Me.tbeRed)
        Me.fraRGB.Controls.Add(Me.trbBlue)
        Me.fraRGB.Controls.Add(Me.trbGreen)
        Me.fraRGB.Controls.Add(Me.trbRed)
        Me.fraRGB.Location = New System.Drawing.Point(12, 9)
        Me.fraRGB.Name = "fraRGB"
        Me.fraRGB.Size = New System.Drawing.Size(162, 251)
        Me.fraRGB.TabIndex = 5
        Me.fraRGB.Text = "Rot\Grün\Blau"
        '
        'tbeBlue
        '
        Me.tbeBlue.EditValue = Nothing
        Me.tbeBlue.Location = New System.Drawing.Point(108, 19)
        Me.tbeBlue.Name = "tbeBlue"
        Me.tbeBlue.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbeBlue.Properties.Appearance.Options.UseBackColor = True
        Me.tbeBlue.Properties.LookAndFeel.SkinName = "Blue"
        Me.tbeBlue.Properties.Maximum = 255
        Me.tbeBlue.Properties.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbeBlue.Properties.TickFrequency = 10
        Me.tbeBlue.Properties.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.tbeBlue.Size = New System.Drawing.Size(45, 226)
        Me.tbeBlue.TabIndex = 6
        '
        'tbeGreen
        '
        Me.tbeGreen.EditValue = Nothing
        Me.tbeGreen.Location = New System.Drawing.Point(57, 19)
        Me.tbeGreen.Name = "tbeGreen"
        Me.tbeGreen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbeGreen.Properties.Appearance.Options.UseBackColor = True
        Me.tbeGreen.Properties.LookAndFeel.SkinName = "Blue"
        Me.tbeGreen.Properties.Maximum = 255
        Me.tbeGreen.Properties.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbeGreen.Properties.TickFrequency = 10
        Me.tbeGreen.Properties.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.tbeGreen.Size = New System.Drawing.Size(45, 226)
        Me.tbeGreen.TabIndex = 5
        '
        'tbeRed
        '
        Me.tbeRed.EditValue = Nothing
        Me.tbeRed.Location = New System.Drawing.Point(6, 19)
        Me.tbeRed.Name = "tbeRed"
        Me.tbeRed.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbeRed.Properties.Appearance.Options.UseBackColor = True
        Me.tbeRed.Properties.LookAndFeel.SkinName = "Blue"
        Me.tbeRed.Properties.Maximum = 255
        Me.tbeRed.Properties.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbeRed.Properties.TickFrequency = 10
        Me.tbeRed.Properties.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.tbeRed.Size = New System.Drawing.Size(45, 226)
        Me.tbeRed.TabIndex = 4
        '
        'fraRGBCode
        '
        Me.fraRGBCode.Controls.Add(Me.lblCHTML)
        Me.fraRGBCode.Controls.Add(Me.lblCRGB)
        Me.fraRGBCode.Controls.Add(Me.txtHTML)
        Me.fraRGBCode.Controls.Add(Me.mtxRGBCode)
        Me.fraRGBCode.Location = New System.Drawing.Point(180, 159)
        Me.fraRGBCode.Name = "fraRGBCode"
        Me.fraRGBCode.Size = New System.Drawing.Size(146, 71)
        Me.fraRGBCode.TabIndex = 7
        Me.fraRGBCode.Text = "Farbcodes"
        '
        'lblCHTML
        '
        Me.lblCHTML.DirtyPaletteCounter = 14
        Me.lblCHTML.Location = New System.Drawing.Point(6, 47)
        Me.lblCHTML.Name = "lblCHTML"
        Me.lblCHTML.Size = New System.Drawing.Size(40, 19)
        Me.lblCHTML.TabIndex = 2
        Me.lblCHTML.Values.Text = "HTML"
        '
        'lblCRGB
        '
        Me.lblCRGB.DirtyPaletteCounter = 14
        Me.lblCRGB.Location = New System.Drawing.Point(6, 21)
        Me.lblCRGB.Name = "lblCRGB"
        Me.lblCRGB.Size = New System.Drawing.Size(31, 19)
        Me.lblCRGB.TabIndex = 1
        Me.lblCRGB.Values.Text = "RGB"
        '
        'txtHTML
        '
        Me.txtHTML.EditValue = "#000000"
        Me.txtHTML.Location = New System.Drawing.Point(49, 47)
        Me.txtHTML.Name = "txtHTML"
        Me.txtHTML.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHTML.Properties.Appearance.Options.UseFont = True
        Me.txtHTML.Properties.Appearance.Options.UseTextOptions = True
        Me.txtHTML.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtHTML.Properties.ReadOnly = True
        Me.txtHTML.Size = New System.Drawing.Size(89, 19)
        Me.txtHTML.TabIndex = 0
        '
        'mtxRGBCode
        '
        Me.mtxRGBCode.EditValue = "0,0,0"
        Me.mtxRGBCode.Location = New System.Drawing.Point(49, 21)
        Me.mtxRGBCode.Name = "mtxRGBCode"
        Me.mtxRGBCode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtxRGBCode.Properties.Appearance.Options.UseFont = True
        Me.mtxRGBCode.Properties.Appearance.Options.UseTextOptions = True
        Me.mtxRGBCode.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.mtxRGBCode.Properties.ReadOnly = True
        Me.mtxRGBCode.Size = New System.Drawing.Size(89, 19)
        Me.mtxRGBCode.TabIndex = 0
        '
        'fraPreview
        '
        Me.fraPreview.Controls.Add(Me.picPreview)
        Me.fraPreview.Location = New System.Drawing.Point(180, 9)
        Me.fraPreview.Name = "fraPreview"
        Me.fraPreview.Size = New System.Drawing.Size(146, 90)
        Me.fraPreview.TabIndex = 8
        Me.fraPreview.Text = "Vorschau"
        '
        'picPreview
        '
        Me.picPreview.BackColor = System.Drawing.Color.White
        Me.picPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picPreview.Location = New System.Drawing.Point(6, 21)
        Me.picPreview.Name = "picPreview"
        Me.picPreview.Size = New System.Drawing.Size(134, 66)
        Me.picPreview.TabIndex = 10
        '
        'fraKnownColors
        '
        Me.fraKnownColors.Controls.Add(Me.clrKnownColors)
        Me.fraKnownColors.Location = New System.Drawing.Point(180, 106)
        Me.fraKnownColors.Name = "fraKnownColors"
        Me.fraKnownColors.Size = New System.Drawing.Size(146, 45)
        Me.fraKnownColors.TabIndex = 3
        Me.fraKnownColors.Text = "Bekannte Farben"
        '
        'clrKnownColors
        '
        Me.clrKnownColors.EditValue = System.Drawing.Color.White
        Me.clrKnownColors.Location = New System.Drawing.Point(6, 20)
        Me.clrKnownColors.Name = "clrKnownColors"
        Me.clrKnownColors.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.clrKnownColors.Properties.LookAndFeel.SkinName = "Blue"
        Me.clrKnownColors.Size = New System.Drawing.Size(131, 20)
        Me.clrKnownColors.TabIndex = 7
        '
        'frmOwnColor
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(330, 275)
        Me.Controls.Add(Me.fraKnownColors)
        Me.Controls.Add(Me.fraPreview)
        Me.Controls.Add(Me.fraRGBCode)
        Me.Controls.Add(Me.fraRGB)
        Me.Controls.Add(Me.tlpButtons)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOwnColor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Eigene Farbe"
        Me.tlpButtons.ResumeLayout(False)
        CType(Me.trbBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraRGB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraRGB.ResumeLayout(False)
        Me.fraRGB.PerformLayout()
        CType(Me.tbeBlue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbeGreen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbeRed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraRGBCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraRGBCode.ResumeLayout(False)
        Me.fraRGBCode.PerformLayout()
        CType(Me.lblCHTML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCRGB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHTML.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mtxRGBCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPreview.ResumeLayout(False)
        CType(Me.fraKnownColors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraKnownColors.ResumeLayout(False)
        CType(Me.clrKnownColors.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpButtons As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents trbBlue As System.Windows.Forms.TrackBar
    Friend WithEvents trbGreen As System.Windows.Forms.TrackBar
    Friend WithEvents trbRed As System.Windows.Forms.TrackBar
    Friend WithEvents fraRGB As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraRGBCode As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraPreview As DevExpress.XtraEditors.GroupControl
    Friend WithEvents picPreview As System.Windows.Forms.Label
    Friend WithEvents mtxRGBCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtHTML As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCHTML As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblCRGB As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents fraKnownColors As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbeRed As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents tbeBlue As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents tbeGreen As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents clrKnownColors As DevExpress.XtraEditors.ColorEdit

End Class
