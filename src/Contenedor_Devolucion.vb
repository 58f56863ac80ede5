Public Class Contenedor_Devolucion
    Inherits Form
    Public Sub New(ByVal nShipper As String)
    End Sub
End Class
