''' <summary>
''' Lets the user pick a color inside a hosting form and hands it back as decimal R,G,B text. Every
''' way of choosing a color writes txtActualColor.BackColor, which is the only color state: the ten
''' quick-pick swatches, the 54 extended swatches and the custom-color dialog. Its BackColorChanged
''' handler refreshes the code display and, when CloseAfterSelect is set, disposes the control.
''' Apply writes the color into the parent form's Name and closes that form, while Cancel sets a
''' flag first. The Disposed handler then stores the color in PickedColor unless that flag is set,
''' so callers should read PickedColor only after the control is disposed.
''' </summary>
Public Class RECoreAdvancedColorPicker

    ''' <summary>
    ''' Holds "R,G,B" text with no alpha part. It is set by the Disposed handler or by a caller
    ''' through PickedColor, and stays Nothing if neither has run.
    ''' </summary>
    Private mPickedColor As String
    ''' <summary>
    ''' Backing field for CloseAfterSelect. It defaults to False, so the control stays open after
    ''' each pick.
    ''' </summary>
    Private mCloseAfterSelect As Boolean
    ''' <summary>
    ''' Set only by the Cancel button, so that the Disposed handler leaves PickedColor unchanged.
    ''' </summary>
    Private Cancel As Boolean = False
    ''' <summary>
    ''' True only while the custom color dialog is open, and reset to False whichever button closes
    ''' it.
    ''' </summary>
    Private OwnColor As Boolean = False

#Region " Windows-API "

    ''' <summary>
    ''' Win32 call that hides a window's blinking text caret, so the color swatch text box shows no
    ''' insertion cursor.
    ''' </summary>
    Private Declare Function HideCaret Lib "user32" (ByVal hwnd As Integer) As Integer

#End Region

#Region " Controls "

    ''' <summary>
    ''' Hands the result to the host through the parent form's Name as "R,G,B,255", e.g.
    ''' "255,165,0,255" for orange.
    ''' </summary>
    Private Sub cmdApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdApply.Click
        ' The Name is written before Close and Dispose because a disposed control is removed from
        ' its parent, after which ParentForm no longer reaches the form.
        Me.ParentForm.Name = txtActualColor.BackColor.R & "," & txtActualColor.BackColor.G & "," & txtActualColor.BackColor.B & ",255"
        Me.ParentForm.Close()
        ' Disposing runs the Disposed handler, which also fills PickedColor (without the alpha
        ' part) because Cancel is still False.
        Me.Dispose()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Must be set before Dispose so the Disposed handler skips recording the color. The parent
        ' form's Name is left as it was.
        Cancel = True
        Me.ParentForm.Close()
        Me.Dispose()
    End Sub

    Private Sub RGBCodeInZwischenablageKopierenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RGBCodeInZwischenablageKopierenToolStripMenuItem.Click
        ' Same "R,G,B,255" text that Apply writes, with the alpha always 255 whatever the color's
        ' own alpha is.
        Clipboard.SetText(txtActualColor.BackColor.R & "," & txtActualColor.BackColor.G & "," & txtActualColor.BackColor.B & ",255")
    End Sub

    Private Sub HTMLCodeInZwischenablageKopierenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HTMLCodeInZwischenablageKopierenToolStripMenuItem.Click
        ' Copies the "#RRGGBB" form built by GetHTML, e.g. "#FFA500".
        Clipboard.SetText(GetHTML(txtActualColor.BackColor))
    End Sub

    ''' <summary>
    ''' Opens the custom color dialog seeded with the current color in its preview, its three
    ''' sliders and its code field.
    ''' </summary>
    Private Sub lilOwnColor_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lilOwnColor.LinkClicked
        Dim m As New frmOwnColor
        OwnColor = True
        m.picPreview.BackColor = txtActualColor.BackColor
        m.tbeRed.Value = txtActualColor.BackColor.R
        m.tbeGreen.Value = txtActualColor.BackColor.G
        m.tbeBlue.Value = txtActualColor.BackColor.B
        ' The dialog's code field gets "R,G,B" with no alpha, unlike the Apply and clipboard
        ' format.
        m.mtxRGBCode.Text = txtActualColor.BackColor.R & "," & txtActualColor.BackColor.G & "," & txtActualColor.BackColor.B
        ' Only an OK result copies the preview color back; any other result keeps the old color.
        If m.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' This assignment runs the BackColorChanged handler like a swatch click does, so
            ' CloseAfterSelect also applies to custom colors.
            txtActualColor.BackColor = m.picPreview.BackColor
            OwnColor = False
        Else
            OwnColor = False
        End If
        ' ShowDialog does not dispose the form when it closes, so it is released here.
        m.Dispose()
    End Sub

    ''' <summary>
    ''' Every color change passes through here and shows both formats, e.g. "255,165,0 - #FFA500".
    ''' </summary>
    Private Sub txtActualColor_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtActualColor.BackColorChanged
        txtColorCode.Text = txtActualColor.BackColor.R & "," & txtActualColor.BackColor.G & "," & txtActualColor.BackColor.B & " - " & GetHTML(txtActualColor.BackColor)
        ' With CloseAfterSelect set, the first change disposes the control and the Disposed
        ' handler records that color. The parent form itself is not closed here.
        If CloseAfterSelect Then Me.Dispose()
    End Sub

#End Region

#Region " Form "

    ''' <summary>
    ''' Last step of every way out of the picker, including Apply, CloseAfterSelect and any outside
    ''' disposal. Cancel is the only path that skips it.
    ''' </summary>
    Private Sub RE_RGSSColorPicker_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        If Not Cancel Then
            ' Stored without the ",255" alpha suffix that Apply puts into the parent form's Name.
            PickedColor = txtActualColor.BackColor.R & "," & txtActualColor.BackColor.G & "," & txtActualColor.BackColor.B
        End If
    End Sub

    Private Sub RE_RGSSColorPicker_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Needs the text box handle, so it runs at Load. GotFocus repeats the call because the
        ' caret can reappear when the box regains focus.
        HideCaret(txtActualColor.Handle.ToInt32)
        ' Mono gives every text box a built-in edit menu that opens ahead of the ContextMenuStrip,
        ' so it is removed here. On Windows ContextMenu is already Nothing.
        txtActualColor.ContextMenu = Nothing
        txtColorCode.ContextMenu = Nothing
        ' German tooltip labels for the apply and cancel buttons.
        ToolTip.SetToolTip(cmdApply, "Übernehmen")
        ToolTip.SetToolTip(cmdCancel, "Abbrechen")
        ' Load does not raise BackColorChanged, so the code display is filled here for the
        ' starting color.
        txtColorCode.Text = txtActualColor.BackColor.R & "," & txtActualColor.BackColor.G & "," & txtActualColor.BackColor.B & " - " & GetHTML(txtActualColor.BackColor)
    End Sub

    Private Sub txtActualColor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtActualColor.MouseMove
        ' Rebuilt on every mouse move so the tooltip always describes the color currently shown,
        ' in R/G/B and HTML form.
        ToolTip.SetToolTip(txtActualColor, "Aktuelle Farbe: R " & txtActualColor.BackColor.R & "/G " & txtActualColor.BackColor.G & "/B " & txtActualColor.BackColor.B & vbNewLine & "HTML: " & GetHTML(txtActualColor.BackColor))
    End Sub

    Private Sub txtActualColor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtActualColor.MouseDown
        ' A right click opens the context menu, so the tooltip is hidden to keep it from covering
        ' the menu.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ToolTip.Hide(txtActualColor)
        End If
    End Sub

    Private Sub txtActualColor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtActualColor.GotFocus
        HideCaret(txtActualColor.Handle.ToInt32)
    End Sub

    ''' <summary>
    ''' ColorTranslator.ToWin32 packs the color as 0x00BBGGRR and ignores alpha, so its hex digits
    ''' come out in blue-green-red order and are swapped back below. For R=255, G=165, B=0: ToWin32
    ''' gives &amp;HA5FF, Hex gives "A5FF", padding gives "00A5FF", and the result is "#FFA500".
    ''' Letters are uppercase as Hex returns them.
    ''' </summary>
    Public Function GetHTML(ByVal cColor As Color) As String
        Dim rot, grün, blau As String
        rot = Hex(ColorTranslator.ToWin32(cColor))
        ' Hex drops leading zeros, so any color whose blue value is below 16 yields fewer than six
        ' digits. Zeros are prepended until the fixed positions below line up; black gives "0",
        ' padded to "000000".
        Do While Len(rot) <> 6
            ' The numeric 0 is concatenated as the text "0".
            rot = 0 & rot
        Loop
        ' Mid is 1-based, so digits 1–2 are blue, 3–4 green and 5–6 red.
        blau = Mid(rot, 1, 2)
        grün = Mid(rot, 3, 2)
        rot = Mid(rot, 5, 2)
        Return "#" & rot & grün & blau
    End Function

#End Region

#Region " Properties "

    ''' <summary>
    ''' Meaningful only once the control is disposed. A value preset by a caller survives a cancel,
    ''' because the Disposed handler then leaves it alone.
    ''' </summary>
    <System.ComponentModel.Category("Color")> _
    <System.ComponentModel.Description("Gets and sets the picked color.")> _
    Public Property PickedColor() As String
        Get
            Return mPickedColor
        End Get
        Set(ByVal value As String)
            mPickedColor = value
        End Set
    End Property

    ''' <summary>
    ''' When True, the first color change disposes the control through the BackColorChanged handler.
    ''' </summary>
    <System.ComponentModel.Description("Gets and sets if the control is disposed after color selection.")> _
    <System.ComponentModel.Category("Color")> _
    Public Property CloseAfterSelect() As Boolean
        Get
            Return mCloseAfterSelect
        End Get
        Set(ByVal value As Boolean)
            mCloseAfterSelect = value
        End Set
    End Property

#End Region

#Region " Schnellwahl "

    ''' <summary>
    ''' Each quick-pick swatch copies its own BackColor into the current-color box. The assignment
    ''' raises BackColorChanged, which updates the display and may dispose the control.
    ''' </summary>
    Private Sub picSD_White_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSD_White.Click
        txtActualColor.BackColor = picSD_White.BackColor
    End Sub

    Private Sub picSD_Gray_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSD_Gray.Click
        txtActualColor.BackColor = picSD_Gray.BackColor
    End Sub

    Private Sub picSD_Black_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSD_Black.Click
        txtActualColor.BackColor = picSD_Black.BackColor
    End Sub

    Private Sub picSD_DarkBlue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSD_DarkBlue.Click
        txtActualColor.BackColor = picSD_DarkBlue.BackColor
    End Sub

    Private Sub picSD_Blue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSD_Blue.Click
        txtActualColor.BackColor = picSD_Blue.BackColor
    End Sub

    Private Sub picSD_Green_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSD_Green.Click
        txtActualColor.BackColor = picSD_Green.BackColor
    End Sub

    Private Sub picSD_Lime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSD_Lime.Click
        txtActualColor.BackColor = picSD_Lime.BackColor
    End Sub

    Private Sub picSD_Red_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSD_Red.Click
        txtActualColor.BackColor = picSD_Red.BackColor
    End Sub

    Private Sub picSD_Orange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSD_Orange.Click
        txtActualColor.BackColor = picSD_Orange.BackColor
    End Sub

    ''' <summary>
    ''' The palette colors live in the swatch controls' BackColor, so changing a quick-pick color
    ''' means changing the swatch, not this handler.
    ''' </summary>
    Private Sub picSD_Yellow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSD_Yellow.Click
        txtActualColor.BackColor = picSD_Yellow.BackColor
    End Sub

#End Region

#Region " Erweiterte Farben "

    ''' <summary>
    ''' The extended palette is a grid of 9 rows by 6 columns, and its handlers work exactly like
    ''' the quick-pick ones.
    ''' </summary>
    Private Sub picET_Row01_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row01_1.Click
        txtActualColor.BackColor = picET_Row01_1.BackColor
    End Sub

    Private Sub picET_Row01_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row01_2.Click
        txtActualColor.BackColor = picET_Row01_2.BackColor
    End Sub

    Private Sub picET_Row01_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row01_3.Click
        txtActualColor.BackColor = picET_Row01_3.BackColor
    End Sub

    Private Sub picET_Row01_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row01_4.Click
        txtActualColor.BackColor = picET_Row01_4.BackColor
    End Sub

    Private Sub picET_Row01_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row01_5.Click
        txtActualColor.BackColor = picET_Row01_5.BackColor
    End Sub

    Private Sub picET_Row01_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row01_6.Click
        txtActualColor.BackColor = picET_Row01_6.BackColor
    End Sub

    Private Sub picET_Row02_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row02_1.Click
        txtActualColor.BackColor = picET_Row02_1.BackColor
    End Sub

    Private Sub picET_Row02_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row02_2.Click
        txtActualColor.BackColor = picET_Row02_2.BackColor
    End Sub

    Private Sub picET_Row02_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row02_3.Click
        txtActualColor.BackColor = picET_Row02_3.BackColor
    End Sub

    Private Sub picET_Row02_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row02_4.Click
        txtActualColor.BackColor = picET_Row02_4.BackColor
    End Sub

    Private Sub picET_Row02_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row02_5.Click
        txtActualColor.BackColor = picET_Row02_5.BackColor
    End Sub

    Private Sub picET_Row02_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row02_6.Click
        txtActualColor.BackColor = picET_Row02_6.BackColor
    End Sub

    Private Sub picET_Row03_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row03_1.Click
        txtActualColor.BackColor = picET_Row03_1.BackColor
    End Sub

    Private Sub picET_Row03_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row03_2.Click
        txtActualColor.BackColor = picET_Row03_2.BackColor
    End Sub

    Private Sub picET_Row03_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row03_3.Click
        txtActualColor.BackColor = picET_Row03_3.BackColor
    End Sub

    Private Sub picET_Row03_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row03_4.Click
        txtActualColor.BackColor = picET_Row03_4.BackColor
    End Sub

    Private Sub picET_Row03_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row03_5.Click
        txtActualColor.BackColor = picET_Row03_5.BackColor
    End Sub

    Private Sub picET_Row03_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row03_6.Click
        txtActualColor.BackColor = picET_Row03_6.BackColor
    End Sub

    Private Sub picET_Row04_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row04_1.Click
        txtActualColor.BackColor = picET_Row04_1.BackColor
    End Sub

    Private Sub picET_Row04_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row04_2.Click
        txtActualColor.BackColor = picET_Row04_2.BackColor
    End Sub

    Private Sub picET_Row04_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row04_3.Click
        txtActualColor.BackColor = picET_Row04_3.BackColor
    End Sub

    Private Sub picET_Row04_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row04_4.Click
        txtActualColor.BackColor = picET_Row04_4.BackColor
    End Sub

    Private Sub picET_Row04_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row04_5.Click
        txtActualColor.BackColor = picET_Row04_5.BackColor
    End Sub

    Private Sub picET_Row04_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row04_6.Click
        txtActualColor.BackColor = picET_Row04_6.BackColor
    End Sub

    Private Sub picET_Row05_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row05_1.Click
        txtActualColor.BackColor = picET_Row05_1.BackColor
    End Sub

    Private Sub picET_Row05_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row05_2.Click
        txtActualColor.BackColor = picET_Row05_2.BackColor
    End Sub

    Private Sub picET_Row05_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row05_3.Click
        txtActualColor.BackColor = picET_Row05_3.BackColor
    End Sub

    Private Sub picET_Row05_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row05_4.Click
        txtActualColor.BackColor = picET_Row05_4.BackColor
    End Sub

    Private Sub picET_Row05_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row05_5.Click
        txtActualColor.BackColor = picET_Row05_5.BackColor
    End Sub

    Private Sub picET_Row05_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row05_6.Click
        txtActualColor.BackColor = picET_Row05_6.BackColor
    End Sub

    Private Sub picET_Row06_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row06_1.Click
        txtActualColor.BackColor = picET_Row06_1.BackColor
    End Sub

    Private Sub picET_Row06_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row06_2.Click
        txtActualColor.BackColor = picET_Row06_2.BackColor
    End Sub

    Private Sub picET_Row06_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row06_3.Click
        txtActualColor.BackColor = picET_Row06_3.BackColor
    End Sub

    Private Sub picET_Row06_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row06_4.Click
        txtActualColor.BackColor = picET_Row06_4.BackColor
    End Sub

    Private Sub picET_Row06_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row06_5.Click
        txtActualColor.BackColor = picET_Row06_5.BackColor
    End Sub

    Private Sub picET_Row06_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row06_6.Click
        txtActualColor.BackColor = picET_Row06_6.BackColor
    End Sub

    Private Sub picET_Row07_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row07_1.Click
        txtActualColor.BackColor = picET_Row07_1.BackColor
    End Sub

    Private Sub picET_Row07_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row07_2.Click
        txtActualColor.BackColor = picET_Row07_2.BackColor
    End Sub

    Private Sub picET_Row07_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row07_3.Click
        txtActualColor.BackColor = picET_Row07_3.BackColor
    End Sub

    Private Sub picET_Row07_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row07_4.Click
        txtActualColor.BackColor = picET_Row07_4.BackColor
    End Sub

    Private Sub picET_Row07_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row07_5.Click
        txtActualColor.BackColor = picET_Row07_5.BackColor
    End Sub

    Private Sub picET_Row07_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row07_6.Click
        txtActualColor.BackColor = picET_Row07_6.BackColor
    End Sub

    Private Sub picET_Row08_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row08_1.Click
        txtActualColor.BackColor = picET_Row08_1.BackColor
    End Sub

    Private Sub picET_Row08_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row08_2.Click
        txtActualColor.BackColor = picET_Row08_2.BackColor
    End Sub

    Private Sub picET_Row08_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row08_3.Click
        txtActualColor.BackColor = picET_Row08_3.BackColor
    End Sub

    Private Sub picET_Row08_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row08_4.Click
        txtActualColor.BackColor = picET_Row08_4.BackColor
    End Sub

    Private Sub picET_Row08_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row08_5.Click
        txtActualColor.BackColor = picET_Row08_5.BackColor
    End Sub

    Private Sub picET_Row08_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row08_6.Click
        txtActualColor.BackColor = picET_Row08_6.BackColor
    End Sub

    Private Sub picET_Row09_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row09_1.Click
        txtActualColor.BackColor = picET_Row09_1.BackColor
    End Sub

    Private Sub picET_Row09_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row09_2.Click
        txtActualColor.BackColor = picET_Row09_2.BackColor
    End Sub

    Private Sub picET_Row09_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row09_3.Click
        txtActualColor.BackColor = picET_Row09_3.BackColor
    End Sub

    Private Sub picET_Row09_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row09_4.Click
        txtActualColor.BackColor = picET_Row09_4.BackColor
    End Sub

    Private Sub picET_Row09_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row09_5.Click
        txtActualColor.BackColor = picET_Row09_5.BackColor
    End Sub

    ''' <summary>
    ''' Each swatch is wired to its own handler through Handles, so adding a grid cell needs both a
    ''' new swatch control and a handler like these.
    ''' </summary>
    Private Sub picET_Row09_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picET_Row09_6.Click
        txtActualColor.BackColor = picET_Row09_6.BackColor
    End Sub

#End Region

End Class
