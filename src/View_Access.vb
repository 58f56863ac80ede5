''' <summary>
''' Lists the roles in a grid and opens editors for them in DisplayWindows, sized to each editor.
''' LoadRol queries the Roles table into the grid. The form's Load handler and the third menu item
''' both call it, and AddRoles calls it back after a save. The add and edit menus open AddRoles with
''' either 0 or the selected row's id. A double-click passes that id to AddOpciones instead.
''' </summary>
Public Class View_Access
    Private _data As New My_Data
    Private dt As DataTable = New DataTable
    Public Sub LoadRol()
        ' The Roles column is aliased to a display caption. Column 0, idnumber, is hidden but
        ' still holds the key that the edit and double-click handlers read from the current row.
        dt = _data.Conect.SQLDataTable("Select idnumber,[Nombre de Rol]=Roles from Roles")
        RadGridView1.DataSource = dt
        RadGridView1.Columns(0).IsVisible = False
    End Sub

    Private Sub View_Access_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Roles"
        LoadRol()
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Try
            ' Id 0 makes AddRoles start empty and insert on save.
            Dim f = New AddRoles(Convert.ToInt32(0))
            DisplayWindows.Width = f.Width
            DisplayWindows.Height = f.Height
            DisplayWindows.AbrirControlUserInPanel(f)
            DisplayWindows.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        ' Without a selected row there is no id to edit, so nothing opens.
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim f = New AddRoles(Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value))
        DisplayWindows.Width = f.Width
        DisplayWindows.Height = f.Height
        DisplayWindows.AbrirControlUserInPanel(f)
        DisplayWindows.Show()
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        Title_Name1.LblTituloVenta.Text = "Listado de Accesos o Roles"
        LoadRol()
    End Sub

    Private Sub RadGridView1_CellDoubleClick(sender As Object, e As Telerik.WinControls.UI.GridViewCellEventArgs) Handles RadGridView1.CellDoubleClick
        ' Whatever row is current when a cell is double-clicked supplies the id.
        Dim f = New AddOpciones(Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value))
        DisplayWindows.Width = f.Width
        DisplayWindows.Height = f.Height
        DisplayWindows.AbrirControlUserInPanel(f)
        DisplayWindows.Show()
    End Sub
End Class
