''' <summary>
''' An empty form class, with no handlers, fields or methods here.
''' </summary>
Public Class Form9

End Class
