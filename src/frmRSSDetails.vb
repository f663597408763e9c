''' <summary>
''' On load, an unchanged description placeholder is swapped for a fallback message; the link button
''' closes the form, then opens the address held in the button's Name.
''' </summary>
Friend Class frmRSSDetails

    Private Sub frmRSSDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.lblDescription.Text = "<Description>" Then Me.lblDescription.Text = "Keine nähere Beschreibung gefunden!"
    End Sub

    Private Sub cmdLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLink.Click
        Me.Close()
        On Error Resume Next
        Dim link As Uri = Nothing
        ' Only absolute http or https addresses reach Process.Start; anything else is silently
        ' ignored, and On Error Resume Next hides launch failures.
        If Uri.TryCreate(Me.cmdLink.Name, UriKind.Absolute, link) AndAlso (link.Scheme = Uri.UriSchemeHttp OrElse link.Scheme = Uri.UriSchemeHttps) Then
            Process.Start(link.AbsoluteUri)
        End If
    End Sub
End Class
