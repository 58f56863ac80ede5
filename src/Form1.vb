Imports System.Data.SqlClient

Public Class Form1
    Dim _SQL As New My_Data
    Dim _Encry As New My_Data.Encrypt

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CboUsuario.DataSource = _SQL.Conect.SQLDataTable("Select U.Users, Nombre=E.Name+' '+isnull(E.LastName,'') from Users U inner join Employe E on E.Cod_Empleoye=U.Users where U.Status=0 and E.Status=0 order by E.Name")
        CboUsuario.DisplayMember = "Nombre"
        CboUsuario.ValueMember = "Users"
    End Sub

    Private Sub BtnEntrar_Click(sender As Object, e As EventArgs) Handles BtnEntrar.Click
        If CboUsuario.SelectedValue Is Nothing Then Exit Sub
        Dim Usuario As DataRow = LeerUsuario(CboUsuario.SelectedValue.ToString)
        If Usuario Is Nothing OrElse Usuario("Password").ToString <> _Encry.encryptMe(TxtClave.Text.Trim) Then
            _SQL.SetMessage("Usuario o clave incorrecta.", True, "MIBENIA")
            TxtClave.Clear()
            Exit Sub
        End If
        TxtClave.Clear()
        Me.Hide()
        AbrirMenuPrincipal(Usuario)
    End Sub

    Private Sub TxtClave_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtClave.KeyDown
        If e.KeyCode = Keys.Enter Then BtnEntrar.PerformClick()
    End Sub

    Private Function LeerUsuario(ByVal Users As String) As DataRow
        Dim dt As New DataTable
        Using cn As New SqlConnection(_SQL.OldDataConnect), da As New SqlDataAdapter("Select Password, IsFirtsTime, NextChangePaswords from Users where Users=@Users and Status=0", cn)
            da.SelectCommand.Parameters.AddWithValue("@Users", Users)
            da.Fill(dt)
        End Using
        Return If(dt.Rows.Count > 0, dt.Rows(0), Nothing)
    End Function

    ''' <summary>
    ''' What opens after a good login.
    ''' </summary>
    Private Sub AbrirMenuPrincipal(ByVal Usuario As DataRow)
    End Sub
End Class
