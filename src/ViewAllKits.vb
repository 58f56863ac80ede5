''' <summary>
''' Fills the View_All_Kits_Products table in the form's dataset through its table adapter when the
''' form loads.
''' </summary>
Public Class ViewAllKits
    Dim _SQL As New My_Data
    Dim _MSG As New My_Data
    Dim dt As New DataTable
    Public x As String = ""
    Private Sub ViewAllKits_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.View_All_Kits_ProductsTableAdapter.FillViewAllKits(Me.DsConection.View_All_Kits_Products)
    End Sub

End Class
