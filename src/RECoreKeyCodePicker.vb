''' <summary>
''' Shows the numeric key code and a German label for each key pressed while its text box has focus,
''' with the text box's caret hidden so it acts as a display. KeyDown first writes a generic line
''' from the Keys value. A chain of independent If tests then overwrites that line with a friendlier
''' name for digits, OEM keys, navigation and modifier keys. Focus given to the control, and its
''' back color, are passed on to the text box. A close button closes the hosting form, and a timer
''' and a lost-focus handler clear tooltips.
''' </summary>
<System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
Public Class RECoreKeyCodePicker

#Region " Konstruktor "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()

        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

#End Region

#Region " Deklarationen "

    ''' <summary>
    ''' Hides the caret of the window with the given handle; the text box creates its caret again
    ''' whenever it gains focus, so the call is repeated on each GotFocus.
    ''' </summary>
    Private Declare Function HideCaret Lib "user32" (ByVal hWnd As Integer) As Integer 'ermöglicht das Verbergen der Caret von einer TextBox.

#End Region

#Region " Subs "

    Private Sub txtKeyCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKeyCode.GotFocus
        HideCaret(txtKeyCode.Handle.ToInt32)
    End Sub

    Private Sub txtKeyCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKeyCode.KeyDown
        ' The & operator converts the Keys value to its number, so pressing A shows "Tastencode:
        ' 65 | Taste: A"; any matching test below overwrites this text.
        txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: " & e.KeyCode.ToString
        If e.KeyCode >= Keys.D0 AndAlso e.KeyCode <= Keys.D9 Then
            ' Digit keys are named D0 to D9, so removing "D" turns Keys.D7 into "7".
            txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: " & e.KeyCode.ToString.Replace("D", "")
        End If
        ' Setting SuppressKeyPress also marks the event handled, so F10 goes no further than this
        ' handler.
        If e.KeyCode = Keys.F10 Then e.SuppressKeyPress = True
        ' Alt is marked handled and the text box reselected so focus stays here; its label is
        ' written further down by a second Keys.Menu test.
        If e.KeyCode = Keys.Menu Then
            txtKeyCode.Select()
            e.Handled = True
        End If
        ' The OEM keys are labelled with the characters they carry on a German keyboard layout,
        ' for example OemOpenBrackets as ß.
        If e.KeyCode = Keys.OemOpenBrackets Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: ß"
        If e.KeyCode = Keys.OemQuestion Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Raute [#]"
        If e.KeyCode = Keys.OemMinus Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Minus [-]"
        If e.KeyCode = Keys.Oemplus Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Plus [+]"
        If e.KeyCode = Keys.OemPeriod Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Punkt [.]"
        If e.KeyCode = Keys.Oemcomma Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Komma [,]"
        If e.KeyCode = Keys.OemSemicolon Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Ü"
        If e.KeyCode = Keys.OemQuotes Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Ä"
        If e.KeyCode = Keys.Oemtilde Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Ö"
        If e.KeyCode = Keys.OemCloseBrackets Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Accent Egue [´]"
        If e.KeyCode = Keys.OemBackslash Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Größer/ Kleiner [<>]"
        If e.KeyCode = Keys.OemPipe Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Dach [^]"
        If e.KeyCode = Keys.Up Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Pfeiltaste Hoch"
        If e.KeyCode = Keys.Down Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Pfeiltaste Runter"
        If e.KeyCode = Keys.Left Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Pfeiltaste Links"
        If e.KeyCode = Keys.Right Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Pfeiltaste Rechts"
        If e.KeyCode = Keys.Return Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Enter"
        If e.KeyCode = Keys.Back Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Rücktaste"
        If e.KeyCode = Keys.Space Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Leertaste"
        If e.KeyCode = Keys.ShiftKey Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Shift"
        If e.KeyCode = Keys.Capital Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Feststelltaste"
        If e.KeyCode = Keys.ControlKey Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Strg"
        If e.KeyCode = Keys.Menu Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Alt"
        If e.KeyCode = Keys.Insert Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Einfügen"
        If e.KeyCode = Keys.Delete Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Entfernen"
        If e.KeyCode = Keys.Home Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Pos1-Taste"
        If e.KeyCode = Keys.End Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Ende"
        If e.KeyCode = Keys.Prior Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Bild Auf"
        If e.KeyCode = Keys.Next Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Bild Ab"
        If e.KeyCode = Keys.Scroll Then txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Rollen"
        ' Tab re-focuses the text box before its label is written, so the picker keeps the focus.
        If e.KeyCode = Keys.Tab Then
            txtKeyCode.Focus()
            txtKeyCode.Text = "Tastencode: " & e.KeyCode & "  |   Taste: Tab"
        End If
    End Sub

    Private Sub RE_RGSSKeyCodePicker_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.BackColorChanged
        ' Keeps the text box blending into the control's background.
        txtKeyCode.BackColor = Me.BackColor
    End Sub

    Private Sub RE_RGSSKeyCodePicker_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        ' Forwards focus to the text box so key presses reach the KeyDown handler.
        txtKeyCode.Select()
    End Sub

    Private Sub RE_RGSSKeyCodePicker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtKeyCode.Select()
        ' Select gives the text box focus and therefore a caret, so the caret is hidden right
        ' after.
        HideCaret(txtKeyCode.Handle.ToInt32)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Closes the form hosting this control, so the button only works while the control sits on
        ' a form.
        Me.ParentForm.Close()
    End Sub

    Private Sub cmdHelp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Hides the tooltip shown on the text box, clears all tooltips and stops the timer so its
        ' Tick does not run afterwards.
        ToolTip.Hide(txtKeyCode)
        ToolTip.RemoveAll()
        tmrRemoveToolTip.Enabled = False
    End Sub

    Private Sub tmrRemoveToolTip_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRemoveToolTip.Tick
        ' Disabling the timer in its own Tick makes each enabling a one-shot removal of the
        ' tooltips.
        ToolTip.RemoveAll()
        tmrRemoveToolTip.Enabled = False
    End Sub

#End Region

End Class
