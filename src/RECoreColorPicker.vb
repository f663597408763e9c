' Wraps a ComboBox that lists every KnownColor name and paints each entry as a color swatch beside
' its name. On Load the list is rebuilt from the KnownColor enumeration, and the current
' SelectedColor is selected by the name taken from its ToString text. Choosing an entry, by the
' user or through the SelectedColor setter, runs the SelectedIndexChanged handler. That handler
' turns the name back into a Color, copies it to the optional back and fore friend controls and
' raises ColorChanged. strColor holds the names in the same order as the combo items, so the draw
' code can look them up by index.
Imports System.Windows.Forms.ComboBox
Imports System.Drawing

<System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
Public Class RECoreColorPicker

#Region "constructor"

    Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich
        InitializeComponent()

    End Sub

#End Region

#Region "events and declartions"
    ''' <summary>
    ''' Last color chosen; it is written both by the SelectedColor setter and by the selection
    ''' handler.
    ''' </summary>
    Private mSelectedColor As Color
    Private mFriendCTRL_Back As Control
    Private mFriendCTRL_Fore As Control
    Dim strColor() As String
    Dim strAbout As String = "Read the description"
    ''' <summary>
    ''' Scratch array for pulling the bracketed color name out of Color.ToString in the
    ''' SelectedColor setter.
    ''' </summary>
    Dim txtColor() As String
    ''' <summary>
    ''' Raised after each selection change, once the friend controls have been given the new color.
    ''' </summary>
    Public Event ColorChanged(ByVal col As System.Drawing.Color)

#End Region

#Region "properties"

    <ComponentModel.Description("This is a simple combobox colorpicker by !Obvivan!. You can use it freely in your applications but I would appreciate some credits. Special thanks to www.vbarchiv.net .")> _
    <ComponentModel.Category("About")> _
    Public ReadOnly Property About() As String
        Get
            Return strAbout
        End Get
    End Property
    <ComponentModel.Description("Gets and sets the selected color.")> _
    <ComponentModel.Category("Color")> _
    Public Property SelectedColor() As Color
        Get
            Return mSelectedColor
        End Get
        Set(ByVal value As Color)
            mSelectedColor = value
            ' Color.ToString gives text like "Color [Red]"; splitting at "[" and then at "]"
            ' leaves "Red" in the first element.
            txtColor = Split(mSelectedColor.ToString, "[")
            txtColor = Split(txtColor(1), "]")
            ' SelectedIndexChanged fires only when the index actually changes, so assigning the
            ' color that is already selected raises no ColorChanged.
            Me.cmbColor.SelectedItem = txtColor(0)
        End Set
    End Property

    <ComponentModel.Description("Gets and sets a Friendcontrols backcolor.")> _
    <ComponentModel.Category("Color")> _
    Public Property FndCTRL_Back() As Control
        Get
            Return mFriendCTRL_Back
        End Get
        Set(ByVal value As Control)
            ' The control is only stored here; its BackColor, like the fore control's ForeColor,
            ' is set on the next selection change, not immediately.
            mFriendCTRL_Back = value
        End Set
    End Property
    <ComponentModel.Description("Gets and sets a Friendcontrols forecolor.")> _
    <ComponentModel.Category("Color")> _
    Public Property FndCTRL_Fore() As Control
        Get
            Return mFriendCTRL_Fore
        End Get
        Set(ByVal value As Control)
            mFriendCTRL_Fore = value
        End Set
    End Property

#End Region

#Region "functions"
    Private Sub GetKnownColor()
        Dim i As Integer
        ' strColor must stay index-aligned with the combo items, because ColorItem looks names up
        ' by item index.
        strColor = System.Enum.GetNames(GetType(KnownColor))
        For i = 0 To strColor.GetUpperBound(0)
            Me.cmbColor.Items.Add(strColor(i))
        Next
    End Sub

    Private Sub ColorItem(ByVal ItemGraphics As Graphics, ByVal ItemRectangle As Rectangle, ByVal ItemIndex As Integer)
        ' ItemIndex must be a valid combo index, which holds because strColor is filled together
        ' with the items.
        Dim myColorName As String = strColor(ItemIndex)
        Dim myBackBrush As New SolidBrush(Color.FromName(myColorName))
        Dim myForePen As New Pen(Color.Black, 1)
        Dim myForeBrush As New SolidBrush(Color.FromKnownColor(KnownColor.MenuText))

        With ItemGraphics
            ' The swatch is 20 pixels wide, inset 2 pixels from the item's corner and 4 pixels
            ' shorter than the item, and the frame drawn next sits one pixel further out so it
            ' surrounds the fill.
            .FillRectangle(myBackBrush, ItemRectangle.Left + 2, ItemRectangle.Top + 2, 20, ItemRectangle.Height - 4)
            .DrawRectangle(myForePen, New Rectangle(ItemRectangle.Left + 1, ItemRectangle.Top + 1, 21, ItemRectangle.Height - 3))
            ' The name starts 28 pixels in, past the swatch, and is centred vertically: for a
            ' 16-pixel item and a 13-pixel font the top offset is (16 - 13) / 2 = 1.5.
            .DrawString(myColorName, Me.cmbColor.Font, myForeBrush, ItemRectangle.Left + 28, ItemRectangle.Top + (ItemRectangle.Height - Me.cmbColor.Font.GetHeight) / 2)
        End With

        ' The brushes and pen hold GDI resources, so they are released on every draw call instead
        ' of waiting for garbage collection.
        myForeBrush.Dispose()
        myBackBrush.Dispose()
        myForePen.Dispose()
    End Sub
#End Region

#Region "Handles"
    Private Sub cmbColor_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles cmbColor.DrawItem
        ' An index of -1 arrives when there is no item to paint and would index outside strColor.
        If e.Index <> -1 Then
            ColorItem(e.Graphics, e.Bounds, e.Index)
        End If
    End Sub
    Private Sub cmbColor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbColor.SelectedIndexChanged
        ' SelectedItem is one of the name strings added in GetKnownColor, and Color.FromName turns
        ' it back into that known color.
        mSelectedColor = Color.FromName(Me.cmbColor.SelectedItem)
        If mFriendCTRL_Back IsNot Nothing Then
            mFriendCTRL_Back.BackColor = mSelectedColor
        End If
        If mFriendCTRL_Fore IsNot Nothing Then
            mFriendCTRL_Fore.ForeColor = mSelectedColor
        End If
        RaiseEvent ColorChanged(mSelectedColor)
    End Sub

    Private Sub cbo_ColorPicker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Me.cmbColor
            ' Clearing before refilling keeps the item list matching strColor index for index.
            .Items.Clear()
            GetKnownColor()
            Dim SPL() As String
            ' Same bracket parsing as the SelectedColor setter; when the name is in the list,
            ' selecting it triggers SelectedIndexChanged, which updates the friend controls and
            ' raises ColorChanged.
            SPL = Split(SelectedColor.ToString, "[")
            SPL = Split(SPL(1), "]")
            .SelectedItem = SPL(0)
        End With
    End Sub

    Private Sub cbo_ColorPicker_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        With Me.cmbColor
            ' Keeps the combo covering the whole control after every resize.
            .Left = 0
            .Top = 0
            .Height = Me.Height
            .Width = Me.Width
        End With
    End Sub
#End Region
End Class
