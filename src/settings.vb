''' <summary>
''' Declares the settings class, which holds no members, state or logic.
''' </summary>
Public Class settings

End Class
