''' <summary>
''' Declares a class with an empty body and no members or handlers.
''' </summary>
Public Class Page_Info

End Class
