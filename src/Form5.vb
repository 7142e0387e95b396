''' <summary>
''' Declares an empty form class that adds no members or behaviour.
''' </summary>
Public Class Form5

End Class
