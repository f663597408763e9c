Public Class AdvancedColorPickerTests
    Private Shared Sub ClickSwatch(ByVal picker As Control, ByVal name As String)
        TestHost.Raise(TestHost.Find(Of PictureBox)(picker, name), "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Function ColorCode(ByVal picker As Control) As String
        Return TestHost.Find(Of TextBox)(picker, "txtColorCode").Text
    End Function

    <Fact>
    Public Sub SwatchThenApplyHandsTheColourToTheParentForm()
        Dim picker As New RECore.RE_Controls.RE_RECoreAdvancedColorPicker
        Dim host As Form = TestHost.Show(picker)
        Assert.Equal("255,255,255 - #FFFFFF", ColorCode(picker))

        ClickSwatch(picker, "picSD_Orange")
        Dim orange As Color = TestHost.Find(Of PictureBox)(picker, "picSD_Orange").BackColor
        Dim rgb As String = orange.R & "," & orange.G & "," & orange.B
        Assert.Equal(rgb & " - " & picker.GetHTML(orange), ColorCode(picker))

        TestHost.Find(Of DevExpress.XtraEditors.SimpleButton)(picker, "cmdApply").PerformClick()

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
    Public Sub GetHTMLPadsColoursWithoutBlue()
        Dim picker As New RECore.RE_Controls.RE_RECoreAdvancedColorPicker
        Assert.Equal("#FF8000", picker.GetHTML(Color.FromArgb(255, 128, 0)))
        Assert.Equal("#000000", picker.GetHTML(Color.Black))
    End Sub
End Class
