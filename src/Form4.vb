''' <summary>
''' Declares a form class with no members or behaviour in this code.
''' </summary>
Public Class Form4

End Class
