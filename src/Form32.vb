''' <summary>
''' Declares the form class with an empty body and no handlers.
''' </summary>
Public Class Form32

End Class
