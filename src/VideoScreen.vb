''' <summary>
''' Declares the public VideoScreen class; this declaration adds no members.
''' </summary>
Public Class VideoScreen

End Class
