''' <summary>
''' Checks RE_RECoreColorPicker. Its combo lists every KnownColor name in enum order. Setting
''' SelectedColor selects the matching name, sets the friend labels' back and fore colours, and
''' raises ColorChanged with that colour. A colour set before the picker is shown is selected once
''' it loads.
''' </summary>
Public Class ColorPickerTests
    <Fact>
    Public Sub SelectedColorSelectsNameColoursFriendsAndRaisesColorChanged()
        Dim picker As New RECore.RE_Controls.RE_RECoreColorPicker
        Dim back As New Label, fore As New Label
        Dim raised As Color = Color.Empty
        AddHandler picker.ColorChanged, Sub(col) raised = col
        picker.FndCTRL_Back = back
        picker.FndCTRL_Fore = fore
        Using TestHost.Show(picker, back, fore)
            Dim combo As ComboBox = TestHost.Find(Of ComboBox)(picker, "cmbColor")
            Assert.Equal([Enum].GetNames(GetType(KnownColor)), combo.Items.Cast(Of String).ToArray)

            picker.SelectedColor = Color.Red

            Assert.Equal("Red", combo.SelectedItem)
            Assert.Equal(Color.Red, back.BackColor)
            Assert.Equal(Color.Red, fore.ForeColor)
            Assert.Equal(Color.Red, raised)
        End Using
    End Sub

    <Fact>
    Public Sub ColorSetBeforeLoadIsSelectedAtLoad()
        Dim picker As New RECore.RE_Controls.RE_RECoreColorPicker
        ' This is set before TestHost.Show, so the picker must hold it until its combo is filled
        ' at load.
        picker.SelectedColor = Color.Navy
        Using TestHost.Show(picker)
            Assert.Equal("Navy", TestHost.Find(Of ComboBox)(picker, "cmbColor").SelectedItem)
            Assert.Equal(Color.Navy, picker.SelectedColor)
        End Using
    End Sub
End Class
