Public Class Receiving_Production
    Inherits UserControl
    Public Shared _codigoProducto As String
End Class
