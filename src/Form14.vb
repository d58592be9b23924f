''' <summary>
''' Declares the form and gives it no code of its own.
''' </summary>
Public Class Form14

End Class
