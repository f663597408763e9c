' Stand-in for Skybound VisualTips, which no registry serves. It holds only the members that
' RE_Core calls and shows a tip as a Windows Forms tooltip: the title, the text and the footer.
Namespace Skybound.VisualTips

    <Flags()> _
    Public Enum VisualTipDisplayOptions
        None = 0
    End Enum

    Public Class VisualTip
        Public Property Text() As String
        Public Property Title() As String
    End Class

    Public Class VisualTipProvider
        Inherits Component

        Private ReadOnly mTips As New Dictionary(Of Control, VisualTip)
        Private ReadOnly mToolTip As New ToolTip
        Public Property FooterText() As String = ""
        Public Property Opacity() As Double = 1
        Public Property Renderer() As Rendering.VisualTipOfficeRenderer
        Public Property TitleImage() As Image

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetVisualTip(ByVal control As Control, ByVal tip As VisualTip)
            mTips(control) = tip
        End Sub

        ''' <summary>
        ''' Shows the tip set for the control below its top left corner; a control without a tip
        ''' shows nothing.
        ''' </summary>
        Public Sub ShowTip(ByVal control As Control, ByVal options As VisualTipDisplayOptions)
            Dim tip As VisualTip = Nothing
            If Not mTips.TryGetValue(control, tip) Then Return
            If Renderer IsNot Nothing Then mToolTip.BackColor = Renderer.BackColorGradient
            mToolTip.ToolTipTitle = tip.Title
            mToolTip.Show(tip.Text & vbNewLine & vbNewLine & FooterText, control, 16, 16, 8000)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then mToolTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace Skybound.VisualTips.Rendering

    Public Class VisualTipOfficeRenderer
        Public Property BackColorGradient() As Color
    End Class

End Namespace
