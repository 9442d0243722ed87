''' <summary>
''' An empty form class with no members or handlers of its own.
''' </summary>
Public Class Form4

End Class
