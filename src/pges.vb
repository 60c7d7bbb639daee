''' <summary>
''' Declares the pges class; this declaration adds no members or handlers.
''' </summary>
Public Class pges

End Class
