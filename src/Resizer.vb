''' <summary>
''' Held by the windows as their resizer; it has no members of its own.
''' </summary>
Public Class Resizer

End Class
