Public Class Form_ContainerReports
    Inherits Form
    Public Sub New(ByVal Parameter As String, ByVal NameReport As String, ByVal Parameter3 As String, ByVal Parameter4 As String, ByVal Parameter5 As String, ByVal Parameter6 As String, ByVal Parameter7 As String, ByVal Parameter8 As String, ByVal Parameter9 As String)
    End Sub
End Class
