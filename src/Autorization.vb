Public Class Autorization
    Inherits Form
    Public _UserValidate As Boolean
End Class
