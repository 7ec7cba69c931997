''' <summary>
''' Declares a user control class with no members or behaviour in this code.
''' </summary>
Public Class UserControl1

End Class
