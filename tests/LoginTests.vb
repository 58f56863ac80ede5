Imports MIBENIA.My

Public Class LoginTests
    <Fact>
    Public Sub AdministradorEntraYClaveErradaSeRechaza()
        Pantalla.Preparar()
        Dim login As MIBENIA.Form1 = MyProject.Forms.Form1
        login.Show()
        Pantalla.Esperar()
        login.CboUsuario.SelectedValue = "1"
        login.TxtClave.Text = "otra"
        login.BtnEntrar.PerformClick()
        Pantalla.Esperar()
        Assert.Contains("Usuario o clave incorrecta.", Pantalla.Mensajes)
        Assert.True(login.Visible)

        login.TxtClave.Text = "admin"
        login.BtnEntrar.PerformClick()
        Pantalla.Esperar()
        Assert.False(login.Visible)
        Assert.Equal("1", login.CboUsuario.SelectedValue.ToString)
    End Sub
End Class
