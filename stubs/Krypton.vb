' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no registry serves.
' It holds only the members that RE_Core's designer code calls, drawn with plain Windows Forms.
Namespace ComponentFactory.Krypton.Toolkit

    Public Enum HeaderStyle
        Primary
        Secondary
    End Enum

    Public Class KryptonForm
        Inherits Form
    End Class

    ''' <summary>
    ''' The texts and image of a label or header. Text is the owner's own Text; the others are
    ''' painted by the owner, so a change repaints it.
    ''' </summary>
    Public Class ContentValues
        Private ReadOnly mOwner As Control
        Private mHeading As String = ""
        Private mDescription As String = ""
        Private mImage As Image

        Public Sub New(ByVal owner As Control)
            mOwner = owner
        End Sub

        Public Property Text() As String
            Get
                Return mOwner.Text
            End Get
            Set(ByVal value As String)
                mOwner.Text = value
            End Set
        End Property

        Public Property Heading() As String
            Get
                Return mHeading
            End Get
            Set(ByVal value As String)
                mHeading = value
                mOwner.Invalidate()
            End Set
        End Property

        Public Property Description() As String
            Get
                Return mDescription
            End Get
            Set(ByVal value As String)
                mDescription = value
                mOwner.Invalidate()
            End Set
        End Property

        Public Property Image() As Image
            Get
                Return mImage
            End Get
            Set(ByVal value As Image)
                mImage = value
                mOwner.Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Draws a header strip: a coloured bar with the image, the heading in bold and the
        ''' description after it.
        ''' </summary>
        Friend Sub PaintHeader(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal style As HeaderStyle)
            Dim back As Color = If(style = HeaderStyle.Primary, Color.SteelBlue, Color.LightSteelBlue)
            Using brush As New SolidBrush(back), bold As New Font(mOwner.Font, FontStyle.Bold)
                g.FillRectangle(brush, bounds)
                Dim x As Integer = bounds.Left + 3
                If mImage IsNot Nothing Then
                    g.DrawImage(mImage, x, bounds.Top + (bounds.Height - 16) \ 2, 16, 16)
                    x += 19
                End If
                Dim text As String = Trim(mHeading & " " & mDescription)
                TextRenderer.DrawText(g, text, bold, New Rectangle(x, bounds.Top, bounds.Right - x, bounds.Height), Color.Black, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' What the Control-based parts share: the palette counter that the designer writes and the
    ''' ISupportInitialize pair, which has nothing to defer here.
    ''' </summary>
    Public MustInherit Class KryptonControlBase
        Inherits Control
        Implements ISupportInitialize

        Public Property DirtyPaletteCounter() As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonLabel
        Inherits Label
        Implements ISupportInitialize

        Private ReadOnly mValues As New ContentValues(Me)
        Public Property DirtyPaletteCounter() As Integer

        Public ReadOnly Property Values() As ContentValues
            Get
                Return mValues
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A header strip across the whole control.
    ''' </summary>
    Public Class KryptonHeader
        Inherits KryptonControlBase

        Private ReadOnly mValues As New ContentValues(Me)
        Public Property HeaderStyle() As HeaderStyle = HeaderStyle.Primary

        Public ReadOnly Property Values() As ContentValues
            Get
                Return mValues
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            mValues.PaintHeader(e.Graphics, ClientRectangle, HeaderStyle)
            MyBase.OnPaint(e)
        End Sub
    End Class

    ''' <summary>
    ''' The panel under a header group's header, which holds the group's child controls.
    ''' </summary>
    Public Class KryptonGroupPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A framed group with a primary header bar on top and a panel filling the rest. The
    ''' secondary (bottom) header is not drawn.
    ''' </summary>
    Public Class KryptonHeaderGroup
        Inherits KryptonControlBase

        Private Const HeaderHeight As Integer = 20
        Private ReadOnly mValuesPrimary As New ContentValues(Me)
        Private ReadOnly mPanel As New KryptonGroupPanel
        Public Property HeaderStylePrimary() As HeaderStyle = HeaderStyle.Primary
        Public Property HeaderVisibleSecondary() As Boolean = True

        Public Sub New()
            mPanel.BackColor = Color.White
            Controls.Add(mPanel)
        End Sub

        Public ReadOnly Property Panel() As KryptonGroupPanel
            Get
                Return mPanel
            End Get
        End Property

        Public ReadOnly Property ValuesPrimary() As ContentValues
            Get
                Return mValuesPrimary
            End Get
        End Property

        ''' <summary>
        ''' Keeps the panel filling everything under the header, inside a one-pixel frame.
        ''' </summary>
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            mPanel.SetBounds(1, HeaderHeight, Math.Max(0, Width - 2), Math.Max(0, Height - HeaderHeight - 1))
            MyBase.OnLayout(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.DrawRectangle(Pens.SteelBlue, 0, 0, Width - 1, Height - 1)
            mValuesPrimary.PaintHeader(e.Graphics, New Rectangle(1, 1, Width - 2, HeaderHeight - 1), HeaderStylePrimary)
            MyBase.OnPaint(e)
        End Sub
    End Class

    ''' <summary>
    ''' A thin separating line that fills its bounds.
    ''' </summary>
    Public Class KryptonBorderEdge
        Inherits KryptonControlBase


        Public Sub New()
            BackColor = Color.LightSteelBlue
        End Sub
    End Class

End Namespace
