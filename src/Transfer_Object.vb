Public Class Transfer_Object
    Inherits UserControl
End Class
