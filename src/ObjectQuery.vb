Public Class ObjectQuery
    Inherits UserControl
End Class
