''' <summary>
''' Drives RE_RECoreAdvancedColorPicker on a shown host form through its named child controls.
''' Swatch clicks are raised through OnClick, buttons are pressed with PerformClick, and results are
''' read from the colour-code box, PickedColor, the clipboard and the host form's Name. The tests
''' pin down several rules. Apply writes the colour into the parent form's Name, hides the form and
''' disposes the picker. Cancel leaves PickedColor Nothing. CloseAfterSelect closes on a swatch
''' click. They also fix how GetHTML formats a colour.
''' </summary>
Public Class AdvancedColorPickerTests
    Private Shared Sub ClickSwatch(ByVal picker As Control, ByVal name As String)
        ' Swatches are PictureBoxes, which have no PerformClick, so the protected OnClick is
        ' raised by name.
        TestHost.Raise(TestHost.Find(Of PictureBox)(picker, name), "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Function ColorCode(ByVal picker As Control) As String
        Return TestHost.Find(Of TextBox)(picker, "txtColorCode").Text
    End Function

    <Fact>
    Public Sub SwatchThenApplyHandsTheColourToTheParentForm()
        Dim picker As New RECore.RE_Controls.RE_RECoreAdvancedColorPicker
        Dim host As Form = TestHost.Show(picker)
        ' A fresh picker starts on white, shown as "R,G,B - #RRGGBB".
        Assert.Equal("255,255,255 - #FFFFFF", ColorCode(picker))

        ClickSwatch(picker, "picSD_Orange")
        Dim orange As Color = TestHost.Find(Of PictureBox)(picker, "picSD_Orange").BackColor
        ' The expected text is built from the swatch's own BackColor, so the test does not depend
        ' on which orange the swatch holds.
        Dim rgb As String = orange.R & "," & orange.G & "," & orange.B
        Assert.Equal(rgb & " - " & picker.GetHTML(orange), ColorCode(picker))

        TestHost.Find(Of DevExpress.XtraEditors.SimpleButton)(picker, "cmdApply").PerformClick()

        ' PickedColor holds "R,G,B", while the host's Name gets the alpha appended, for example
        ' "255,128,0,255".
        Assert.Equal(rgb & ",255", host.Name)
        Assert.False(host.Visible)
        Assert.True(picker.IsDisposed)
        Assert.Equal(rgb, picker.PickedColor)
    End Sub

    <Fact>
    Public Sub CancelLeavesPickedColorAsItWas()
        Dim picker As New RECore.RE_Controls.RE_RECoreAdvancedColorPicker
        Dim host As Form = TestHost.Show(picker)
        ClickSwatch(picker, "picSD_Red")

        TestHost.Find(Of DevExpress.XtraEditors.SimpleButton)(picker, "cmdCancel").PerformClick()

        Assert.False(host.Visible)
        Assert.True(picker.IsDisposed)
        Assert.Null(picker.PickedColor)
        ' Cancel leaves the host's Name as TestHost created it, empty.
        Assert.Equal("", host.Name)
    End Sub

    <Fact>
    Public Sub CloseAfterSelectDisposesOnAPick()
        Dim picker As New RECore.RE_Controls.RE_RECoreAdvancedColorPicker With {.CloseAfterSelect = True}
        Using TestHost.Show(picker)
            ClickSwatch(picker, "picSD_Black")
            Assert.True(picker.IsDisposed)
            Assert.Equal("0,0,0", picker.PickedColor)
        End Using
    End Sub

    <Fact>
    Public Sub CopyMenuPutsTheCodesOnTheClipboard()
        Dim picker As New RECore.RE_Controls.RE_RECoreAdvancedColorPicker
        Using TestHost.Show(picker)
            Dim box As TextBox = TestHost.Find(Of TextBox)(picker, "txtActualColor")
            ' Mono keeps its built-in edit menu, which a right click opens ahead of the strip, in
            ' Control.context_menu; the ContextMenu property hides it.
            Dim builtInMenu = GetType(Control).GetField("context_menu", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            ' The built-in menu must be gone, or a right click would open it instead of the
            ' picker's ContextMenuStrip.
            Assert.Null(builtInMenu.GetValue(box))
            Assert.Null(builtInMenu.GetValue(TestHost.Find(Of TextBox)(picker, "txtColorCode")))

            ClickSwatch(picker, "picSD_Red")
            box.ContextMenuStrip.Items("RGBCodeInZwischenablageKopierenToolStripMenuItem").PerformClick()
            ' The RGB copy carries the alpha too, whereas the HTML copy below has no alpha.
            Assert.Equal("255,0,0,255", Clipboard.GetText())

            ClickSwatch(picker, "picSD_Blue")
            box.ContextMenuStrip.Items("HTMLCodeInZwischenablageKopierenToolStripMenuItem").PerformClick()
            Assert.Equal("#0000FF", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub GetHTMLPadsColoursWithoutBlue()
        Dim picker As New RECore.RE_Controls.RE_RECoreAdvancedColorPicker
        ' 255, 128 and 0 become FF, 80 and 00. A zero channel is still padded to two digits, as
        ' Black's "#000000" shows.
        Assert.Equal("#FF8000", picker.GetHTML(Color.FromArgb(255, 128, 0)))
        Assert.Equal("#000000", picker.GetHTML(Color.Black))
    End Sub
End Class
