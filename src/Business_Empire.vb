Public Class Business_Empire
    Inherits UserControl
    Public ValueBusines As Integer
End Class
