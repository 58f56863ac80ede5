' Lists the business records in a grid and opens an editor for them. On load the title is set and
' RefreshData queries the Business table into the grid, hiding the ID column. RadMenuItem2 opens
' Business_Empire for the selected row's ID, RadMenuItem1 opens it without an ID, and RadMenuItem3
' reloads the grid. The editor is shown inside DisplayWindows, sized to match the editor control.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI

Public Class View_Business
    Inherits System.Windows.Forms.UserControl
    '_____Datas
    Dim _SQL As New My_Data
    Dim _MSG As New My_Data
    Dim dt As New DataTable
    Public ValueBusiness As Integer

    Sub RefreshData()
        Try
            dt = _SQL.Conect.SQLDataTable("select ID,[Nombre Corto]=ShortName,[Razon Social]=Business_Name,Correo=Email,Telefono=Phone,RTN from Business")
            ' An empty result leaves the grid's earlier data source in place.
            If dt.Rows.Count > 0 Then
                RadGridView1.DataSource = dt
                ' Column 0 is ID because of the query's column order; it stays in the grid for
                ' RadMenuItem2 to read but is hidden.
                RadGridView1.Columns(0).IsVisible = False
            End If
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio Siguiente error: " & ex.Message.ToString, True, "POSTrax")
        End Try

    End Sub
    Private Sub View_Business_Load(sender As Object, e As EventArgs) Handles Me.Load
        Title_Name1.LblTituloVenta.Text = "Empresas"
        RefreshData()
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        Try
            Dim _Title_Name As New Title_Name
            Dim dat As Business_Empire = New Business_Empire
            ' Reads the hidden ID cell (index 0) of the current row and hands it to the editor.
            dat.ValueBusines = CInt(RadGridView1.CurrentRow.Cells(0).Value)
            _Title_Name.LblTituloVenta.Text = "Registro de Datos Generales para Empresas"
            DisplayWindows.Width = dat.Width
            DisplayWindows.Height = dat.Height
            DisplayWindows.AbrirControlUserInPanel(dat)
            DisplayWindows.Show()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        RefreshData()
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Try
            Dim _Title_Name As New Title_Name
            ' Unlike RadMenuItem2, no ValueBusines is set here.
            Dim dat As Business_Empire = New Business_Empire
            _Title_Name.LblTituloVenta.Text = "Registro de Datos Generales para Empresas"
            DisplayWindows.Width = dat.Width
            DisplayWindows.Height = dat.Height
            DisplayWindows.AbrirControlUserInPanel(dat)
            DisplayWindows.Show()
        Catch ex As Exception

        End Try
    End Sub
End Class
