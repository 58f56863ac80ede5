' Lists product categories (Family_Part rows joined to their Business short name) in a Telerik
' grid, then opens a Family_Tor control in the DisplayWindows panel to add a category or edit the
' selected one. The form's Load event and a refresh menu item both rerun the same query.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Public Class View_Family
    Dim dt As New DataTable
    Dim dtGroup As New DataTable
    Private MSG As New My_Data
    Private SQL As New My_Data
    Private Opcion As Integer
    Private Ingreso As Boolean
    Private fmrFamily As New Family_Tor
    Private Sub LoadFormAddoredit(Optional ByVal ID As Integer = 0)
        Try
            Dim frmDispla As New Title_Name
            ' ID stays 0 when adding; the edit menu passes the selected row's Id instead.
            Dim frmOrderPurchase As New Family_Tor With {.ID = ID}
            frmDispla.LblTituloVenta.Text = "Registro de Tipos de Productos"
            ' DisplayWindows is sized to the Family_Tor control before the control is placed in
            ' the panel and shown.
            DisplayWindows.Width = frmOrderPurchase.Width
            DisplayWindows.Height = frmOrderPurchase.Height
            DisplayWindows.AbrirControlUserInPanel(frmOrderPurchase)
            DisplayWindows.Show()
        Catch ex As Exception

        End Try
    End Sub

    Public Sub laod()
        Try

            ' The select list puts Id first, so it becomes column 0 of the grid.
            dt = SQL.Conect.SQLDataTable("select f.Id,Categoria=Descripcion,Empresa=b.ShortName from Family_Part f join Business b on f.IDBussines=b.ID")
            RadGridView1.DataSource = dt
            ' Id is hidden but stays in the grid, because the edit handler reads it from Cells(0).
            RadGridView1.Columns(0).IsVisible = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        LoadFormAddoredit()
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        laod()
    End Sub

    Private Sub View_Family_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        laod()
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        ' With no selected row, the edit menu opens nothing.
        If RadGridView1.CurrentRow Is Nothing Then Return
        LoadFormAddoredit(Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value))
    End Sub
End Class
