Public Class Add_Provider
    Inherits UserControl
    Public _ISViewProvider As Integer
    Public _iDProveedor As Integer
End Class
