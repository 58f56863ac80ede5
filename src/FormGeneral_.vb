Public Class FormGeneral_
    Inherits Form
End Class
