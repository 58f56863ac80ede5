''' <summary>
''' Declares the public ShowDialoGeneral class; this declaration adds no members.
''' </summary>
Public Class ShowDialoGeneral
End Class
