Public Class Contenedor_Create_Quotation_New
    Inherits Form
    Friend WithEvents RadTextBox2 As New Telerik.WinControls.UI.RadTextBox
    Friend WithEvents NCotizacion As New Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Title_Name1 As New Title_Name
    Friend WithEvents chk3Edad As New CheckBox
    Friend WithEvents txtIdentidad As New TextBox
    Public Cod_Cliente As String
    Public Id_Cliente As Integer
    Public NQuotation As Integer
    Public _OptionOperation As Integer
    Public _editarCotizacion As Integer
End Class
