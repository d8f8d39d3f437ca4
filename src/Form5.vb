''' <summary>
''' Declares Form5 with no members, handlers or state of its own.
''' </summary>
Public Class Form5

End Class
