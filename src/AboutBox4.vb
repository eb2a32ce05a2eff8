''' <summary>
''' Declares a class whose body holds no members or handlers at all.
''' </summary>
Public Class AboutBox4

End Class
