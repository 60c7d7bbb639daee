''' <summary>
''' Declares the articleshow class; this declaration adds no members or handlers.
''' </summary>
Public Class articleshow

End Class
