Public Class VendedorABodega
    Inherits UserControl
    Public Sub New(ByVal codEmpleado As Integer)
    End Sub
End Class
