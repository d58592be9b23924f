''' <summary>
''' An empty form class: nothing is declared inside its body here.
''' </summary>
Public Class Form33

End Class
