''' <summary>
''' Form15 declares a form class that adds no members or handlers.
''' </summary>
Public Class Form15

End Class
