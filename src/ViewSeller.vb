''' <summary>
''' Lists employee accounts in a grid and opens windows for working with them. On load and from a
''' refresh menu item, LoadData queries the employe table and binds the result to RadGridView1. The
''' first grid column holds the employee code, which the edit and warehouse menu items read from the
''' current row. The add and edit items both host a new AddSeller in DisplayWindows; edit also
''' presets the employee code.
''' </summary>
Public Class ViewSeller
    Dim _SQL As New My_Data
    Dim _MSG As New My_Data
    Dim _Encry As New My_Data.Encrypt
    Dim Ingreso As Boolean
    Dim _EmployeCod As Integer
    Dim dtSexo As New DataTable
    Dim dtSangre As New DataTable
    Dim dtStatus As New DataTable
    Dim dtCodEmpl As New DataTable
    Dim dtGridData As New DataTable
    Dim dtUserLevel As New DataTable

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        LoadData()
    End Sub
    Private Sub RadMenuItem4_Click(sender As Object, e As EventArgs) Handles RadMenuItem4.Click
        ' With no selected row there is no code to pass, so the warehouse view is not opened.
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim _View As New VendedorABodega(Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value()))

        ' Container takes the view's size before the view is placed in its panel and shown
        ' centered.
        My.Forms.Container.Width = _View.Width
        My.Forms.Container.Height = _View.Height

        My.Forms.Container.AbrirControlUserInPanel(_View)
        My.Forms.Container.StartPosition = FormStartPosition.CenterScreen
        My.Forms.Container.Show()

    End Sub
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) _
                Handles RadMenuItem1.Click

        Try
            Dim _Titulo As New Title_Name
            Dim _view As New AddSeller()

            _Titulo.LblTituloVenta.Text = "Registro de Datos Generales para Empresas"
            DisplayWindows.Width = _view.Width
            DisplayWindows.Height = _view.Height
            DisplayWindows.AbrirControlUserInPanel(_view)

            DisplayWindows.Show()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub ViewSeller_Load(sender As Object, e As EventArgs) _
                Handles Me.Load

        Title_Name1.LblTituloVenta.Text = "Cuentas de Usuario"

        LoadData()
    End Sub
    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) _
              Handles RadMenuItem2.Click
        Try
            Dim _Titulo As New Title_Name
            Dim _view As New AddSeller()
            ' Setting the code from cell 0 of the current row is what turns the AddSeller form
            ' into an edit of that employee.
            _view._EmployeCod = RadGridView1.CurrentRow.Cells(0).Value
            _Titulo.LblTituloVenta.Text = "Registro de Datos Generales para Empresas"
            DisplayWindows.Width = _view.Width
            DisplayWindows.Height = _view.Height
            DisplayWindows.AbrirControlUserInPanel(_view)
            DisplayWindows.Show()
        Catch ex As Exception

        End Try


    End Sub
    Sub LoadData()

        ' Codigo is the first column, so it is the cell 0 the menu handlers read. A Status of 0
        ' shows as Activo and any other value as Inactivo.
        dtGridData = _SQL.Conect.SQLDataTable("Select Codigo=Cod_Empleoye,Nombre=Name+' '+LastName,[Fecha Registro]=Date_Register,[Correo Electronico]=E.Email,
                                                      Status=case when E.Status=0 then 'Activo' else 'Inactivo' end
                                               from employe E")
        ' Each call binds a freshly queried table, replacing the rows shown before.
        RadGridView1.DataSource = dtGridData

    End Sub
End Class
