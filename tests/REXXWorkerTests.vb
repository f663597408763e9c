''' <summary>
''' Feeds the to-do list worker in-memory XPath documents: a header with name, version and type,
''' then entry elements whose child values become list-view sub-items. Only version 0.1 with type
''' tdl is read; other headers give Nothing. Missing input makes the worker throw its own messages.
''' </summary>
Public Class REXXWorkerTests
    ''' <summary>
    ''' The first entry has three children and the second two, so items need not share a sub-item
    ''' count.
    ''' </summary>
    Private Shared Function Document(ByVal version As String, ByVal type As String) As XPathDocument
        Dim xml As String = "<rexx><header><name>Aufgaben</name><version>" & version & "</version><type>" & type & "</type></header>" &
            "<entry><task>Karte zeichnen</task><priority>hoch</priority><due>20.12.2026</due></entry>" &
            "<entry><task>Skript testen</task><priority>niedrig</priority></entry></rexx>"
        Return New XPathDocument(New IO.StringReader(xml))
    End Function

    <Fact>
    Public Sub ReadAllGivesOneItemPerEntry()
        Dim worker As New REREXXWorker.TodoListWorker With {.Document = Document("0.1", "tdl")}
        Dim items() As ListViewItem = worker.ReadAll()

        Assert.Equal(2, items.Length)
        ' Sub-item texts follow child order (task, priority, due date). The second item has no due
        ' sub-item at all rather than an empty one.
        Assert.Equal(New String() {"Karte zeichnen", "hoch", "20.12.2026"}, items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray)
        Assert.Equal(New String() {"Skript testen", "niedrig"}, items(1).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray)

        Dim empty As New XPathDocument(New IO.StringReader("<rexx><header><name>Leer</name><version>0.1</version><type>tdl</type></header></rexx>"))
        ' A document holding only a header gives an empty array, not Nothing, which keeps it apart
        ' from a rejected header.
        Assert.Empty(New REREXXWorker.TodoListWorker With {.Document = empty}.ReadAll())
    End Sub

    <Fact>
    Public Sub WrongVersionOrTypeGivesNothing()
        Assert.Null(New REREXXWorker.TodoListWorker With {.Document = Document("0.2", "tdl")}.ReadAll())
        Assert.Null(New REREXXWorker.TodoListWorker With {.Document = Document("0.1", "note")}.ReadAll())
    End Sub

    <Fact>
    Public Sub UnreadableDocumentThrowsTheWorkersMessages()
        ' With no document given, both calls throw a plain Exception whose message names the
        ' failing step, reading or validating.
        Assert.Equal("Could not read REXX-File", Assert.Throws(Of Exception)(Function() New REREXXWorker().ValidateInterpreter(Nothing)).Message)
        Assert.Equal("Could not validate REXX-File", Assert.Throws(Of Exception)(Function() New REREXXWorker.TodoListWorker().ValidateFile()).Message)
    End Sub
End Class
