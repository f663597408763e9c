' Downloads an RSS document over the web and turns each channel item into a NewsItem holding
' title, link, description and publication date as strings. RssManager.ProcessNewsFeed does all
' the work and returns an ArrayList of NewsItem. The list is empty when the document has no
' matching items, and network or XML errors propagate to the caller.
Imports System.IO
Imports System.Net
Imports System.Xml
Imports System.Xml.Serialization

#If RELEASE Then
<System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
#End If
Module RSSReader
    ''' <summary>
    ''' Plain data holder. The properties are typed Object but store into String fields, so assigned
    ''' values are converted to String on set.
    ''' </summary>
    Friend Class NewsItem
        Private _title As String
        Private _link As String
        Private _description As String
        Private _date As String

        Public Property Title() As Object
            Get
                Return _title
            End Get
            Set(ByVal value As Object)
                _title = value
            End Set
        End Property

        Public Property Link() As Object
            Get
                Return _link
            End Get
            Set(ByVal value As Object)
                _link = value
            End Set
        End Property

        Public Property Description() As Object
            Get
                Return _description
            End Get
            Set(ByVal value As Object)
                _description = value
            End Set
        End Property

        Public Property mdate() As Object
            Get
                Return _date
            End Get
            Set(ByVal value As Object)
                _date = value
            End Set
        End Property
    End Class

#If RELEASE Then
<System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
#End If
    Friend Class RssManager
        Public Shared Function ProcessNewsFeed(ByVal rssURL As String) As ArrayList
            'Verbindung zur Webpage herstellen
            Dim childNode As XmlNode
            Dim request As WebRequest = WebRequest.Create(rssURL)
            Dim response As WebResponse = request.GetResponse()

            Dim rssStream As Stream = response.GetResponseStream()

            Dim xmlDoc As New XmlDocument()
            ' With no resolver, external references in the document, such as a DTD, are not
            ' fetched during Load.
            xmlDoc.XmlResolver = Nothing

            ' Closing the response closes its stream and frees the connection, also when the
            ' feed can't be parsed.
            Try
                xmlDoc.Load(rssStream)
            Finally
                response.Close()
            End Try

            ' Stellt eine Liste der Nachrichteneinträge zurück
            Dim nodes As XmlNodeList = xmlDoc.SelectNodes("rss/channel/item")

            Dim objNewsItems As New ArrayList

            For Each itemNode As XmlNode In nodes

                ' Ein neues Objekt der NewsItem-Klasse erstellen und alle Einträge binden
                Dim objNewsItem As New NewsItem
                ' Each missing child element becomes an empty string, so consumers can use every
                ' field without null checks.
                childNode = itemNode.SelectSingleNode("title")

                If Not IsNothing(childNode) Then
                    ' InnerText already decodes entities, so a literal "&quot;" still present here
                    ' was double-encoded. Source text "&amp;quot;Hi&amp;quot;" reads as
                    ' "&quot;Hi&quot;" and ends up as "Hi" in double quotes.
                    objNewsItem.Title = childNode.InnerText.Replace("&quot;", """")
                Else
                    objNewsItem.Title = ""
                End If
                childNode = itemNode.SelectSingleNode("link")
                If Not IsNothing(childNode) Then
                    objNewsItem.Link = childNode.InnerText
                Else
                    objNewsItem.Link = ""
                End If

                childNode = itemNode.SelectSingleNode("description")
                If Not IsNothing(childNode) Then
                    objNewsItem.Description = childNode.InnerText
                Else
                    objNewsItem.Description = ""
                End If

                ' pubDate is kept as raw text and is not parsed as a date.
                childNode = itemNode.SelectSingleNode("pubDate")
                If Not IsNothing(childNode) Then
                    objNewsItem.mdate = childNode.InnerText
                Else
                    objNewsItem.mdate = ""
                End If
                ' Zur Arraylist hinzufügen
                objNewsItems.Add(objNewsItem)
            Next

            Return objNewsItems

        End Function
    End Class
End Module
