''' <summary>
''' An empty form class, with no members or event handlers here.
''' </summary>
Public Class Form30

End Class
