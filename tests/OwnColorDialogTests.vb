''' <summary>
''' The own-colour dialog, opened from the advanced picker's link as a user opens it.
''' </summary>
Public Class OwnColorDialogTests
    ''' <summary>
    ''' Clicks the link as its window would, then waits for the modal frmOwnColor. It sets the three
    ''' sliders and records the preview colour, the RGB box and the HTML box before pressing the
    ''' given button. seen stays Nothing if the dialog never opens.
    ''' </summary>
    Private Shared Function OpenAndMoveSliders(ByVal picker As Control, ByVal button As String) As String()
        Dim seen() As String = Nothing
        Dim link As LinkLabel = TestHost.Find(Of LinkLabel)(picker, "lilOwnColor")
        TestHost.WhileModal(Sub() TestHost.Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0))), "frmOwnColor",
            Sub(dialog)
                ' Setting Value raises the TrackBar's ValueChanged, and the values read below rely
                ' on the dialog updating preview and text boxes from it.
                TestHost.Find(Of TrackBar)(dialog, "tbeRed").Value = 18
                TestHost.Find(Of TrackBar)(dialog, "tbeGreen").Value = 200
                TestHost.Find(Of TrackBar)(dialog, "tbeBlue").Value = 255
                Dim preview As Color = TestHost.Find(Of Label)(dialog, "picPreview").BackColor
                seen = New String() {preview.R & "," & preview.G & "," & preview.B, TestHost.Find(Of TextBox)(dialog, "mtxRGBCode").Text, TestHost.Find(Of TextBox)(dialog, "txtHTML").Text}
                TestHost.Find(Of Button)(dialog, button).PerformClick()
            End Sub)
        Return seen
    End Function

    <Fact>
    Public Sub SlidersSetThePreviewAndOkHandsItBack()
        Dim picker As New RECore.RE_Controls.RE_RECoreAdvancedColorPicker
        Using TestHost.Show(picker)
            Dim seen() As String = OpenAndMoveSliders(picker, "OK_Button")

            ' 18, 200 and 255 are 12, C8 and FF in hex, giving #12C8FF. After OK, the picker's box
            ' shows "R,G,B - #HTML".
            Assert.Equal(New String() {"18,200,255", "18,200,255", "#12C8FF"}, seen)
            Assert.Equal("18,200,255 - #12C8FF", TestHost.Find(Of TextBox)(picker, "txtColorCode").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancelKeepsThePickersColour()
        Dim picker As New RECore.RE_Controls.RE_RECoreAdvancedColorPicker
        Using TestHost.Show(picker)
            Dim seen() As String = OpenAndMoveSliders(picker, "Cancel_Button")

            Assert.Equal("18,200,255", seen(1))
            ' Cancel leaves the picker at its starting white even though the dialog had shown the
            ' new colour.
            Assert.Equal("255,255,255 - #FFFFFF", TestHost.Find(Of TextBox)(picker, "txtColorCode").Text)
        End Using
    End Sub
End Class
