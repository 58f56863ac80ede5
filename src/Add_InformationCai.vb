Public Class Add_InformationCai
    Inherits UserControl
    Public IDCAI As Integer
End Class
