''' <summary>
''' Declares the form class; its body holds no code at all.
''' </summary>
Public Class Form24

End Class
