Public Class Add_Transfers
    Inherits UserControl
    Public Shared _codigoProducto As String
    Public Sub New(ByVal Parameter As String)
    End Sub
End Class
