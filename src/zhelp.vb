''' <summary>
''' Defines no members or handlers, so the class body is empty.
''' </summary>
Public Class zhelp

End Class
