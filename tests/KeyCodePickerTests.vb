''' <summary>
''' Drives the key code picker through its text box: each key-down writes the numeric key code and a
''' key name in a fixed German format, Tab included. The close button must dispose the form that
''' hosts the picker.
''' </summary>
Public Class KeyCodePickerTests
    <Fact>
    Public Sub KeyPressesShowCodeAndName()
        Dim picker As New RECore.RE_Controls.RE_RECoreKeyCodePicker
        Using TestHost.Show(picker)
            Dim box As TextBox = TestHost.Find(Of TextBox)(picker, "txtKeyCode")
            ' press raises OnKeyDown directly and returns the box text, so each assertion sees
            ' only the latest key; e.g. Keys.D5 is code 53 and is shown as "5".
            Dim press = Function(key As Keys)
                            TestHost.Raise(box, "OnKeyDown", New KeyEventArgs(key))
                            Return box.Text
                        End Function

            Assert.Equal("Tastencode: 65  |   Taste: A", press(Keys.A))
            Assert.Equal("Tastencode: 53  |   Taste: 5", press(Keys.D5))
            ' Code 219 is shown as "ß", not as the Keys enum name of this key, so the picker does
            ' not take this name from Keys.ToString.
            Assert.Equal("Tastencode: 219  |   Taste: ß", press(Keys.OemOpenBrackets))
        End Using
    End Sub

    <Fact>
    Public Sub TabReachesKeyDownOfTheShownBox()
        Dim picker As New RECore.RE_Controls.RE_RECoreKeyCodePicker
        Using TestHost.Show(picker)
            Dim box As TextBox = TestHost.Find(Of TextBox)(picker, "txtKeyCode")
            ' Raising OnKeyDown skips the routing that lets Tab reach KeyDown only as an input key.
            Dim isInputKey = GetType(TextBox).GetMethod("IsInputKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Assert.True(CBool(isInputKey.Invoke(box, New Object() {Keys.Tab})))
            TestHost.Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Tab))
            Assert.Equal("Tastencode: 9  |   Taste: Tab", box.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim picker As New RECore.RE_Controls.RE_RECoreKeyCodePicker
        Dim host As Form = TestHost.Show(picker)
        TestHost.Find(Of Button)(picker, "cmdClose").PerformClick()
        ' No Using here: the close button itself must dispose the host form, and IsDisposed proves
        ' it did.
        Assert.True(host.IsDisposed)
    End Sub
End Class
