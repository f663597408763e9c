''' <summary>
''' Builds a commented text header for a script from the Text of five form controls assigned through
''' the properties below. CreateInfoHeader is the only public entry point. It first requires all
''' five controls to be set, then returns either a detailed header or a shorter SDK-style one. Both
''' variants read the controls' Text at call time, so the header reflects whatever the controls hold
''' at that moment. Every line of either header starts with "#".
''' </summary>
<System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> Public Class RECoreInfoHeaderManager : Inherits System.ComponentModel.Component

    ''' <summary>
    ''' One exception instance is created with the component and thrown for any missing control, so
    ''' the message never says which control was unset.
    ''' </summary>
    Dim UnavailableBox As New Exception("One or more contentboxes are not set to an object")

#Region "Properties"
    <System.ComponentModel.Description("Gets & Sets the Textbox which contains the scripts name.")> _
    Public Property NameBox() As Windows.Forms.Control
        Get
            Return m_NameBox
        End Get
        Set(ByVal value As Windows.Forms.Control)
            m_NameBox = value
        End Set
    End Property
    ''' <summary>
    ''' Any Control type works, not just a TextBox, because only its Text is read.
    ''' </summary>
    Dim m_NameBox As Windows.Forms.Control

    <System.ComponentModel.Description("Gets & Sets the Textbox which contains the scripts version.")> _
    Public Property VersionBox() As Windows.Forms.Control
        Get
            Return m_VersionBox
        End Get
        Set(ByVal value As Windows.Forms.Control)
            m_VersionBox = value
        End Set
    End Property
    Dim m_VersionBox As Windows.Forms.Control

    <System.ComponentModel.Description("Gets & Sets the Textbox which contains the authors name.")> _
    Public Property AuthorBox() As Windows.Forms.Control
        Get
            Return m_AuthorBox
        End Get
        Set(ByVal value As Windows.Forms.Control)
            m_AuthorBox = value
        End Set
    End Property
    Dim m_AuthorBox As Windows.Forms.Control

    <System.ComponentModel.Description("Gets & Sets the Textbox which contains the scripts website URL.")> _
    Public Property WebsiteBox() As Windows.Forms.Control
        Get
            Return m_WebsiteBox
        End Get
        Set(ByVal value As Windows.Forms.Control)
            m_WebsiteBox = value
        End Set
    End Property
    Dim m_WebsiteBox As Windows.Forms.Control

    <System.ComponentModel.Description("Gets & Sets the Textbox which contains the scripts Description.")> _
    Public Property DescriptionBox() As Windows.Forms.Control
        Get
            Return m_DescriptionBox
        End Get
        Set(ByVal value As Windows.Forms.Control)
            m_DescriptionBox = value
        End Set
    End Property
    Dim m_DescriptionBox As Windows.Forms.Control

#End Region

#Region "Subs"

    ''' <summary>
    ''' All five controls must be set even for the SDK header, which ignores WebsiteBox and
    ''' DescriptionBox. If any control is Nothing, nothing is built.
    ''' </summary>
    Public Function CreateInfoHeader(ByVal IsSDKHeader As Boolean) As String
        If NameBox Is Nothing Then Throw UnavailableBox
        If VersionBox Is Nothing Then Throw UnavailableBox
        If AuthorBox Is Nothing Then Throw UnavailableBox
        If WebsiteBox Is Nothing Then Throw UnavailableBox
        If DescriptionBox Is Nothing Then Throw UnavailableBox
        ' False selects the detailed header and True selects the SDK one.
        If IsSDKHeader = False Then
            Return NormalHeader()
        Else
            Return SDKHeader()
        End If
    End Function

    ''' <summary>
    ''' With Name "Foo" and Version "1.2", the title line reads "#Foo - v.1.2". Lines are joined
    ''' with vbNewLine, and there is no trailing newline after the closing rule. Multi-line Text is
    ''' inserted as-is, so its later lines lack the "#" prefix.
    ''' </summary>
    Private Function NormalHeader() As String
        Return "#==================================================" & vbNewLine & _
        "#" & NameBox.Text & " - v." & VersionBox.Text & vbNewLine & _
         "#==================================================" & vbNewLine & _
         "#Name: " & NameBox.Text & vbNewLine & _
         "#--------------------------------------------------" & vbNewLine & _
         "#Version: " & VersionBox.Text & vbNewLine & _
         "#--------------------------------------------------" & vbNewLine & _
         "#Author: " & AuthorBox.Text & vbNewLine & _
         "#--------------------------------------------------" & vbNewLine & _
         "#Website: " & WebsiteBox.Text & vbNewLine & _
         "#--------------------------------------------------" & vbNewLine & _
         "#Description: " & DescriptionBox.Text & vbNewLine & _
         "#=================================================="
    End Function

    ''' <summary>
    ''' Only the name, author and version come from the controls. The date is today's local date,
    ''' converted to text using the current culture, so its format varies by machine.
    ''' </summary>
    Private Function SDKHeader() As String
        Return "#==============================================================================" & vbNewLine & _
               "# ** " & NameBox.Text & vbNewLine & _
               "#------------------------------------------------------------------------------" & vbNewLine & _
               "# Author: " & AuthorBox.Text & vbNewLine & _
               "# Version: " & VersionBox.Text & vbNewLine & _
               "# Date: " & My.Computer.Clock.LocalTime.Date & vbNewLine & _
               "#=============================================================================="
    End Function

#End Region

End Class
