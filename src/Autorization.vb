''' <summary>
''' Discount approval: a user of the Administrador role confirms with their password.
''' _UserValidate is True once approved; every showing starts unapproved.
''' </summary>
Partial Public Class Autorization
    Dim _SQL As New My_Data
    Dim _Encry As New My_Data.Encrypt
    Public _UserValidate As Boolean

    ''' <summary>
    ''' Everything resets each time the window becomes visible, so a new request never inherits an
    ''' earlier approval.
    ''' </summary>
    Private Sub Autorization_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Title_Name1.LblTituloVenta.Text = "Autorizar Descuento"
        _UserValidate = False
        Clave.Text = ""
        ' Lists active users holding the Administrador role, with the stored password kept in the
        ' hidden column.
        Usuario.DataSource = _SQL.Conect.SQLDataTable("Select U.Users, Nombre=E.Name+' '+isnull(E.LastName,''), U.Password from Users U join Employe E on E.Cod_Empleoye=U.Users
                                    where U.Status=0 and U.Users in (Select cast(R.Users as varchar(10)) from Rol_a_Menu_Acceso R join Roles O on O.idnumber=R.idRol where O.Roles='Administrador')")
        Usuario.DisplayMember = "Nombre"
        Usuario.ValueMember = "Users"
    End Sub

    Private Sub RadButton1_Click(sender As Object, e As EventArgs) Handles RadButton1.Click
        Dim Fila = TryCast(Usuario.SelectedItem, DataRowView)
        ' The typed key, trimmed and passed through encryptMe, must equal the selected user's
        ' stored password; no selection is refused.
        If Fila Is Nothing OrElse Fila("Password").ToString <> _Encry.encryptMe(Clave.Text.Trim) Then
            MsgBox("Usuario o clave incorrecta, descuento no autorizado.", MsgBoxStyle.Information, "POSTrax")
            Exit Sub
        End If
        _UserValidate = True
        Close()
    End Sub

    Private Sub RadButton2_Click(sender As Object, e As EventArgs) Handles RadButton2.Click
        ' Cancelling leaves _UserValidate False.
        Close()
    End Sub
End Class
