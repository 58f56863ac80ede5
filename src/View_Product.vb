Public Class View_Product
    Inherits UserControl
    Public Shared _codigoProducto As String
End Class
