''' <summary>
''' Checks the info header text built from five text boxes. The normal header frames a "name -
''' v.version" title in rules of 50 equals signs and separates the five fields with 50-dash lines.
''' The SDK header keeps only name, author, version and today's date in a wider frame. A box left as
''' Nothing makes the manager throw.
''' </summary>
Public Class InfoHeaderTests
    ''' <summary>
    ''' Manager builds a new instance on each call, so MissingBoxThrows can clear WebsiteBox without
    ''' touching the boxes the other tests read.
    ''' </summary>
    Private Shared Function Manager() As RECore.RE_Components.RE_RECoreInfoHeaderManager
        Return New RECore.RE_Components.RE_RECoreInfoHeaderManager With {
            .NameBox = New TextBox With {.Text = "Karte"},
            .VersionBox = New TextBox With {.Text = "1.2"},
            .AuthorBox = New TextBox With {.Text = "Anna"},
            .WebsiteBox = New TextBox With {.Text = "http://anna.example"},
            .DescriptionBox = New TextBox With {.Text = "Zeigt eine Karte."}}
    End Function

    <Fact>
    Public Sub NormalHeaderFromTheFiveBoxes()
        ' Lines are joined with vbNewLine, so the manager's line ends must match it exactly; the
        ' title line is the name, " - v." and the version, e.g. "Karte - v.1.2".
        Dim expected As String = String.Join(vbNewLine, New String() {
            "#==================================================",
            "#Karte - v.1.2",
            "#==================================================",
            "#Name: Karte",
            "#--------------------------------------------------",
            "#Version: 1.2",
            "#--------------------------------------------------",
            "#Author: Anna",
            "#--------------------------------------------------",
            "#Website: http://anna.example",
            "#--------------------------------------------------",
            "#Description: Zeigt eine Karte.",
            "#=================================================="})
        Assert.Equal(expected, Manager().CreateInfoHeader(False))
    End Sub

    <Fact>
    Public Sub SDKHeaderCarriesTodaysDate()
        ' The SDK header drops website and description. Its date is CStr(Date.Today), the current
        ' culture's short date, so the manager must format the date the same way and the test must
        ' not run across midnight.
        Dim expected As String = String.Join(vbNewLine, New String() {
            "#==============================================================================",
            "# ** Karte",
            "#------------------------------------------------------------------------------",
            "# Author: Anna",
            "# Version: 1.2",
            "# Date: " & CStr(Date.Today),
            "#=============================================================================="})
        Assert.Equal(expected, Manager().CreateInfoHeader(True))
    End Sub

    <Fact>
    Public Sub MissingBoxThrows()
        Dim withoutWebsite = Manager()
        withoutWebsite.WebsiteBox = Nothing
        ' Assert.Throws(Of Exception) matches only the exact type, so the manager must throw a
        ' plain Exception and not a subclass.
        Dim ex As Exception = Assert.Throws(Of Exception)(Function() withoutWebsite.CreateInfoHeader(False))
        Assert.Equal("One or more contentboxes are not set to an object", ex.Message)
    End Sub
End Class
