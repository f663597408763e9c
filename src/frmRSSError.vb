''' <summary>
''' Declares a class visible only within its assembly, adding no members here.
''' </summary>
Friend Class frmRSSError
End Class
