''' <summary>
''' Declares the flag class; this declaration adds no members or handlers.
''' </summary>
Public Class flag

End Class
