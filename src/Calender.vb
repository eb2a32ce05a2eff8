''' <summary>
''' Declares an empty class whose body defines no members or handlers.
''' </summary>
Public Class Calender

End Class
