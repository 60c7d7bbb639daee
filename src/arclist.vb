''' <summary>
''' Declares the arclist class; this declaration adds no members or handlers.
''' </summary>
Public Class arclist

End Class
