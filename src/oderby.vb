''' <summary>
''' Declares the oderby class; this declaration adds no members or handlers.
''' </summary>
Public Class oderby

End Class
