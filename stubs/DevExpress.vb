' Stand-in for DevExpress XtraEditors and DevExpress.Utils, which no registry serves. It holds
' only the members that RE_Core's designer code calls, built on the plain Windows Forms controls;
' what the designer sets through an editor's Properties takes effect on that control.
Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor() As Boolean
        Public Property UseFont() As Boolean
        Public Property UseTextOptions() As Boolean
        Public Property UseImage() As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment() As HorzAlignment
    End Class

    Public Class AppearanceObject
        Public Property BackColor() As Color
        Public Property Font() As Font
        Public Property Image() As Image
        Public ReadOnly Property Options() As New AppearanceOptions
        Public ReadOnly Property TextOptions() As New TextOptions
    End Class

    Public Class ToolTipItem
        Public Property Text() As String = ""
        Public Property Image() As Image
        Public ReadOnly Property Appearance() As New AppearanceObject
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    ''' <summary>
    ''' A tooltip made of items: the title items give its title, the others its text.
    ''' </summary>
    Public Class SuperToolTip
        Public ReadOnly Property Items() As New List(Of ToolTipItem)

        Friend Function Title() As String
            Return String.Join(" ", Items.OfType(Of ToolTipTitleItem).Select(Function(i) i.Text))
        End Function

        Friend Function Text() As String
            Return String.Join(vbNewLine, Items.Where(Function(i) Not TypeOf i Is ToolTipTitleItem).Select(Function(i) i.Text))
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
    End Enum

    Public Class EditorButton
        Public ReadOnly Kind As ButtonPredefines

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    Public Class ClosedEventArgs
        Inherits EventArgs
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Class SimpleButton
        Inherits Button
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LookAndFeel
        ''' <summary>
        ''' The skin name is only stored in this stub; nothing is drawn with it, unlike DevExpress,
        ''' which applies the named skin to the editor.
        ''' </summary>
        Public Property SkinName() As String
    End Class

    ''' <summary>
    ''' The settings behind an editor. The editor applies them when EndInit closes the designer's
    ''' initialisation.
    ''' </summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Private ReadOnly mApply As Action
        Public ReadOnly Property Appearance() As New Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel() As New LookAndFeel
        Public Property [ReadOnly]() As Boolean

        Friend Sub New(Optional ByVal apply As Action = Nothing)
            mApply = apply
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' Settings made on Properties reach the editor only when EndInit runs, so a change after
        ''' initialisation has no effect in this stub. In DevExpress, a repository item's changes
        ''' take effect on its editor at once.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If mApply IsNot Nothing Then mApply()
        End Sub
    End Class

    ''' <summary>
    ''' A text box; read-only state, font and alignment come from Properties.
    ''' </summary>
    Public Class TextEdit
        Inherits TextBox

        Private ReadOnly mProperties As New RepositoryItem(AddressOf ApplyProperties)

        Public ReadOnly Property Properties() As RepositoryItem
            Get
                Return mProperties
            End Get
        End Property

        Public Property EditValue() As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = If(value Is Nothing, "", value.ToString)
            End Set
        End Property

        Private Sub ApplyProperties()
            Dim look As Utils.AppearanceObject = mProperties.Appearance
            [ReadOnly] = mProperties.ReadOnly
            If look.Options.UseFont AndAlso look.Font IsNot Nothing Then Font = look.Font
            If look.Options.UseTextOptions Then
                Select Case look.TextOptions.HAlignment
                    Case Utils.HorzAlignment.Center : TextAlign = HorizontalAlignment.Center
                    Case Utils.HorzAlignment.Far : TextAlign = HorizontalAlignment.Right
                    Case Else : TextAlign = HorizontalAlignment.Left
                End Select
            End If
        End Sub
    End Class

    Public Class RepositoryItemTrackBar
        Inherits RepositoryItem

        Private ReadOnly mOwner As TrackBar

        Friend Sub New(ByVal owner As TrackBar)
            mOwner = owner
        End Sub

        Public Property Maximum() As Integer
            Get
                Return mOwner.Maximum
            End Get
            Set(ByVal value As Integer)
                mOwner.Maximum = value
            End Set
        End Property

        Public Property Orientation() As Orientation
            Get
                Return mOwner.Orientation
            End Get
            Set(ByVal value As Orientation)
                mOwner.Orientation = value
            End Set
        End Property

        Public Property TickFrequency() As Integer
            Get
                Return mOwner.TickFrequency
            End Get
            Set(ByVal value As Integer)
                mOwner.TickFrequency = value
            End Set
        End Property

        Public Property TickStyle() As TickStyle
            Get
                Return mOwner.TickStyle
            End Get
            Set(ByVal value As TickStyle)
                mOwner.TickStyle = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A track bar whose range and ticks are set through Properties.
    ''' </summary>
    Public Class TrackBarControl
        Inherits TrackBar

        Private ReadOnly mProperties As RepositoryItemTrackBar

        Public Sub New()
            mProperties = New RepositoryItemTrackBar(Me)
        End Sub

        Public ReadOnly Property Properties() As RepositoryItemTrackBar
            Get
                Return mProperties
            End Get
        End Property

        Public Property EditValue() As Object
            Get
                Return Value
            End Get
            Set(ByVal value As Object)
                Me.Value = If(value Is Nothing, Minimum, CInt(value))
            End Set
        End Property
    End Class

    Public Class RepositoryItemColorEdit
        Inherits RepositoryItem

        ''' <summary>
        ''' Buttons added here are only stored; this stub draws none of them. DevExpress shows the
        ''' editor's buttons, such as the combo arrow.
        ''' </summary>
        Public ReadOnly Property Buttons() As New List(Of XtraEditors.Controls.EditorButton)
    End Class

    ''' <summary>
    ''' A drop-down list of the named (non-system) colours. A pick raises Closed, as the list
    ''' closes with it; a colour without a name selects no entry but is kept.
    ''' </summary>
    Public Class ColorEdit
        Inherits ComboBox

        Private ReadOnly mProperties As New RepositoryItemColorEdit
        Private mColor As Color = Color.Empty
        Public Event Closed(ByVal sender As Object, ByVal e As XtraEditors.Controls.ClosedEventArgs)

        Public Sub New()
            ' Unlike DevExpress's ColorEdit, whose drop-down offers palettes of custom, web and
            ' system colours, this stub lists only the names of the non-system known colours.
            DropDownStyle = ComboBoxStyle.DropDownList
            For Each known As KnownColor In [Enum].GetValues(GetType(KnownColor))
                If Not Color.FromKnownColor(known).IsSystemColor Then Items.Add(known.ToString)
            Next
        End Sub

        Public ReadOnly Property Properties() As RepositoryItemColorEdit
            Get
                Return mProperties
            End Get
        End Property

        Public Property Color() As Color
            Get
                Return mColor
            End Get
            Set(ByVal value As Color)
                mColor = value
                SelectedIndex = -1
                For i As Integer = 0 To Items.Count - 1
                    If Color.FromName(Items(i)).ToArgb = value.ToArgb Then
                        SelectedIndex = i
                        Exit For
                    End If
                Next
            End Set
        End Property

        Public Property EditValue() As Object
            Get
                Return Color
            End Get
            Set(ByVal value As Object)
                Color = CType(value, Color)
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If SelectedIndex >= 0 Then mColor = Color.FromName(SelectedItem)
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnSelectionChangeCommitted(ByVal e As EventArgs)
            MyBase.OnSelectionChangeCommitted(e)
            RaiseEvent Closed(Me, New XtraEditors.Controls.ClosedEventArgs)
        End Sub
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Public Property BorderStyle() As XtraEditors.Controls.BorderStyles

        Friend Sub New(ByVal apply As Action)
            MyBase.New(apply)
        End Sub
    End Class

    ''' <summary>
    ''' A picture box showing EditValue; SuperTip shows as a tooltip while the mouse rests on it.
    ''' </summary>
    Public Class PictureEdit
        Inherits PictureBox

        Private ReadOnly mProperties As New RepositoryItemPictureEdit(AddressOf ApplyProperties)
        Private ReadOnly mToolTip As New ToolTip With {.ShowAlways = True}
        Private mSuperTip As Utils.SuperToolTip

        Public ReadOnly Property Properties() As RepositoryItemPictureEdit
            Get
                Return mProperties
            End Get
        End Property

        Public Property EditValue() As Object
            Get
                Return Image
            End Get
            Set(ByVal value As Object)
                Image = TryCast(value, Image)
            End Set
        End Property

        Public Property SuperTip() As Utils.SuperToolTip
            Get
                Return mSuperTip
            End Get
            Set(ByVal value As Utils.SuperToolTip)
                mSuperTip = value
                mToolTip.ToolTipTitle = value.Title
                mToolTip.SetToolTip(Me, value.Text)
            End Set
        End Property

        Private Sub ApplyProperties()
            BorderStyle = If(mProperties.BorderStyle = XtraEditors.Controls.BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then mToolTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
