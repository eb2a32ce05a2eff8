''' <summary>
''' An empty class declaration that adds no members or event handlers.
''' </summary>
Public Class AboutBox3

End Class
