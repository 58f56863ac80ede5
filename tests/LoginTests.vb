''' <summary>
''' Logs in on a fresh thread's own Form1: a wrong password for user 1 is reported and keeps the
''' menu hidden; the right one, retyped on the same form, shows the menu, hides the button and keeps
''' user 1 chosen.
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub AdministradorEntraYClaveErradaSeRechaza()
        Pantalla.EnHilo(Sub()
                            Dim Login = Pantalla.Entrar("1", "otra")
                            Assert.Contains("Usuario o clave incorrecta.", Pantalla.Mensajes)
                            Assert.False(Login.MenuPrincipal.Visible)

                            Login.TxtClave.Text = "admin"
                            Login.BtnEntrar.PerformClick()
                            Pantalla.Esperar()
                            Assert.True(Login.MenuPrincipal.Visible)
                            Assert.False(Login.BtnEntrar.Visible)
                            Assert.Equal("1", Login.CboUsuario.SelectedValue.ToString)
                        End Sub)
    End Sub
End Class
