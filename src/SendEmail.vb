Public Class SendEmail
    Inherits Form
    Public CodProvider As String
End Class
