''' <summary>
''' Declares the form, with no members or event handlers here.
''' </summary>
Public Class Form13

End Class
