Public Class AddClient
    Inherits UserControl
    Public _ViewAddClient As Boolean
    Public _CodCliente As String
    Public IDCliente As Integer
End Class
