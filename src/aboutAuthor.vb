''' <summary>
''' Empty class declaration with no fields, methods or handlers of its own.
''' </summary>
Public Class aboutAuthor

End Class
