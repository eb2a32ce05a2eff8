''' <summary>
''' An empty class declaration with no members, fields or handlers.
''' </summary>
Public Class Facebook

End Class
