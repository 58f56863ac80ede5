Public Class Ver_LogPurchase
    Inherits Form
    Public Valor As Integer
End Class
