''' <summary>
''' Declares a form with no handlers or state of its own.
''' </summary>
Public Class Form2

End Class
