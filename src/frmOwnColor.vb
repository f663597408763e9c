' A color-picker dialog keeps red, green and blue sliders, a preview box, an "R,G,B" text field
' and an HTML hex field in step. The sliders and the known-color dropdown set the preview's
' background, and its BackColorChanged handler then rewrites both text fields. OK and Cancel set
' DialogResult before closing.
Imports System.Drawing
Friend Class frmOwnColor

    Private Sub picPreview_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPreview.BackColorChanged
        mtxRGBCode.Text = picPreview.BackColor.R & "," & picPreview.BackColor.G & "," & picPreview.BackColor.B
        Me.txtHTML.Text = GetHTML(picPreview.BackColor)
    End Sub

    Public Function GetHTML(ByVal cColor As Color) As String
        Dim sHex As String
        Dim HC1 As String
        Dim HC2 As String
        Dim HC3 As String
        ' ToWin32 packs the color as blue, green, red from high to low byte, and Hex drops leading
        ' zeros. Padding to six digits and reversing the byte pairs gives RRGGBB: red (255,0,0)
        ' becomes "FF", then "0000FF", then "#FF0000".
        sHex = Hex(ColorTranslator.ToWin32(cColor))
        Do Until Len(sHex) = 6
            sHex = 0 & sHex
        Loop
        HC1 = Mid(sHex, 1, 2)
        HC2 = Mid(sHex, 3, 2)
        HC3 = Mid(sHex, 5, 2)
        GetHTML = "#" & HC3 & HC2 & HC1
    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub tbeRed_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbeRed.ValueChanged
        ' Each slider handler rebuilds the color from all three sliders, with alpha fixed at 255.
        picPreview.BackColor = Color.FromArgb(255, tbeRed.Value, tbeGreen.Value, tbeBlue.Value)
    End Sub

    Private Sub tbeGreen_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbeGreen.ValueChanged
        picPreview.BackColor = Color.FromArgb(255, tbeRed.Value, tbeGreen.Value, tbeBlue.Value)
    End Sub

    Private Sub tbeBlue_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbeBlue.ValueChanged
        picPreview.BackColor = Color.FromArgb(255, tbeRed.Value, tbeGreen.Value, tbeBlue.Value)
    End Sub

    Private Sub frmOwnColor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This starts the dropdown on the preview's initial color.
        Me.clrKnownColors.Color = picPreview.BackColor
    End Sub

    Private Sub clrKnownColors_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles clrKnownColors.Closed
        Me.picPreview.BackColor = Color.FromArgb(clrKnownColors.Color.R, clrKnownColors.Color.G, clrKnownColors.Color.B)
        ' Each slider assignment fires its ValueChanged handler, which rebuilds the preview. The
        ' color passes through mixes of new and old components until blue is set.
        Me.tbeRed.Value = clrKnownColors.Color.R
        Me.tbeGreen.Value = clrKnownColors.Color.G
        Me.tbeBlue.Value = clrKnownColors.Color.B
    End Sub

End Class
