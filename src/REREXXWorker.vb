''' <summary>
''' Checks an XML document's layout by fixed node positions and turns its to-do entries into list
''' view rows. Document must be set before ValidateFile or ReadAll runs; ReadAll reads only after
''' ValidateFile passes, and ValidateFile first needs ValidateInterpreter to find
''' InterpreterVersion. Under the root element, the first child is a header whose second child holds
''' the version and whose third holds the text "tdl". The root's remaining children are the entries.
''' </summary>
Public Class REREXXWorker
    Private Const InterpreterVersion As String = "0.1"
    'Validates the interpreter
    Public Function ValidateInterpreter(ByVal Document As System.Xml.XPath.XPathDocument) As Boolean
        Try
            Dim node As System.Xml.XPath.XPathNavigator
            node = Document.CreateNavigator()
            ' Moves to the root element, then the header, then the header's first child, and
            ' MoveToNext reaches the second child. A failed move leaves the navigator in place
            ' rather than throwing.
            node.MoveToFirstChild()
            node.MoveToFirstChild()
            node.MoveToFirstChild()
            node.MoveToNext()
            If node.Value = InterpreterVersion Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw New Exception("Could not read REXX-File")
        End Try
    End Function
    Public Class TodoListWorker
        Private m_Document As System.Xml.XPath.XPathDocument = Nothing
        Public Property Document() As System.Xml.XPath.XPathDocument
            Set(ByVal Value As System.Xml.XPath.XPathDocument)
                m_Document = Value
            End Set
            Get
                Return m_Document
            End Get
        End Property
        Public Function ReadAll() As System.Windows.Forms.ListViewItem()
            Dim node As System.Xml.XPath.XPathNavigator
            Dim item As System.Windows.Forms.ListViewItem()
            Dim currentitem As Integer
            node = Document.CreateNavigator()
            item = Nothing
            currentitem = 0
            If Me.ValidateFile = True Then
                node.MoveToFirstChild()
                node.MoveToFirstChild()
                ' Skips the header element so the loop starts at the first entry; a list without
                ' entries gives no items.
                If Not node.MoveToNext() Then Return New System.Windows.Forms.ListViewItem() {}
                Do
                    Dim Subitem As Integer = 0
                    ' The array grows by one slot per entry, so n entries cause n copies.
                    ReDim Preserve item(currentitem)
                    item(currentitem) = New System.Windows.Forms.ListViewItem()

                    'When reading a todolist entry
                    node.MoveToFirstChild()

                    Do
                        ' The first child's text becomes the row text and later children become
                        ' subitems. For children "a", "b" and "c", Text is "a" and SubItems holds
                        ' three, counting the item's own.
                        If Subitem = 0 Then
                            item(currentitem).Text = node.Value
                        Else
                            item(currentitem).SubItems.Add(node.Value)
                        End If
                        Subitem += 1
                    Loop While (node.MoveToNext())

                    node.MoveToParent()
                    currentitem += 1
                Loop While (node.MoveToNext())
                Return item
            Else
                ' Nothing here differs from the empty array returned for a header-only list.
                Return Nothing
            End If

        End Function
        Public Function ValidateFile() As Boolean
            Try

                Dim node As System.Xml.XPath.XPathNavigator
                Dim rexxWorker As New REREXXWorker
                node = Document.CreateNavigator()
                If rexxWorker.ValidateInterpreter(Document) = True Then
                    node.MoveToFirstChild()
                    node.MoveToFirstChild()
                    node.MoveToFirstChild()
                    node.MoveToNext()
                    node.MoveToNext()
                    If node.Value = "tdl" Then
                        Return True
                    Else
                        Return False
                    End If
                Else
                    ' Leaving the Try skips every Return, so the function ends with Boolean's
                    ' default, False.
                    Exit Try
                End If
            Catch ex As Exception
                ' Exceptions from ValidateInterpreter and a Nothing Document both surface as this
                ' one message.
                Throw New Exception("Could not validate REXX-File")
            End Try
        End Function
    End Class
End Class
