Public Class AddDetailMayoreo
    Inherits UserControl
    Public Shared _codigoProducto As String
End Class
