Imports MIBENIA

''' <summary>
''' Checks which menu groups and report entries the main window Form1 builds after login, for the
''' administrator and for users the tests create.
''' </summary>
Public Class MenuTests
    ''' <summary>
    ''' Top-level menu texts in display order; the Cast fails if any top item is not a
    ''' ToolStripMenuItem.
    ''' </summary>
    Private Shared Function Grupos(ByVal Principal As Form1) As List(Of String)
        Return Principal.MenuPrincipal.Items.Cast(Of ToolStripMenuItem).Select(Function(i) i.Text).ToList
    End Function

    <Fact>
    Public Sub AdministradorVeTodosLosGruposYReportes()
        ' With no arguments Entrar logs in as user 1 with password admin, or reuses this thread's
        ' Form1 when it is already logged in.
        Dim Principal = Pantalla.Entrar()
        ' Order counts: the array is compared item by item with the nine group texts.
        Assert.Equal({"Seguridad", "Empresa", "Clientes", "Proveedores", "Inventario", "Compras", "Ventas", "Caja", "Transferencias"}, Grupos(Principal))
        Assert.Equal(14, Principal.BarManager1.Items.Count)
        Assert.Contains(Principal.BarManager1.Items, Function(i) i.Name = "BarButtonItem020")
    End Sub

    <Fact>
    Public Sub UsuarioVeSoloLaOpcionQueSuRolConcede()
        ' Logging in first runs Preparar, which points the program's settings at the tests'
        ' database before the SQL below.
        Pantalla.Entrar()
        ' IsFirtsTime is 0 for this user, unlike the first-login test below, which sets 1 and
        ' expects the password change window.
        Pantalla.Sql("insert into Employe (Cod_Empleoye, Name, LastName, Status) values (500, 'Vendedor', 'Uno', 0)
                      insert into Users (Users, Password, NextChangePaswords, Status, IsFirtsTime) values ('500', '" & New SQLOperations.My_Data.Encrypt().encryptMe("clave5") & "', DATEADD(dd,30,GETDATE()), 0, 0)")
        Using Host As New Form, Opciones As New AddOpciones(1)
            Host.Controls.Add(Opciones)
            Host.Show()
            Pantalla.Esperar()
            Opciones.ComboBox3.SelectedValue = 500
            Opciones.ComboBox1.SelectedValue = 3
            ' The option is looked up by its friendly name with Opcion=3, the same value chosen in
            ' ComboBox1, instead of a fixed id.
            Opciones.ComboBox2.SelectedValue = CInt(Pantalla.Sql("select idnumber from Menu_Acceso where Nombre_Amigable='Clientes' and Opcion=3").Rows(0)(0))
            Opciones.RadMenuItem3.PerformClick()
            Pantalla.Esperar()
        End Using
        ' The confirmation text was recorded by Pantalla's timer, which answered the message box
        ' with OK.
        Assert.Contains("Opcion agregada a Rol, satisfactoriamente", Pantalla.Mensajes)

        ' A new thread has its own default Form1, not yet logged in, so Entrar really logs in as
        ' 500.
        Pantalla.EnHilo(Sub()
                            Dim Principal = Pantalla.Entrar("500", "clave5")
                            Assert.Equal({"Clientes"}, Grupos(Principal))
                            Assert.Equal({"Clientes"}, CType(Principal.MenuPrincipal.Items(0), ToolStripMenuItem).DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text))
                            Assert.Empty(Principal.BarManager1.Items)
                        End Sub)
    End Sub

    <Fact>
    Public Sub PrimerIngresoCambiaLaClaveYLaNuevaSirve()
        Pantalla.Entrar()
        Dim Inicial As String = New SQLOperations.My_Data.Encrypt().encryptMe("inicial")
        ' IsFirtsTime 1 makes this a first-time login, for which the change window is expected to
        ' open.
        Pantalla.Sql("insert into Employe (Cod_Empleoye, Name, LastName, Status) values (501, 'Nuevo', 'Usuario', 0)
                      insert into Users (Users, Password, NextChangePaswords, Status, IsFirtsTime) values ('501', '" & Inicial & "', DATEADD(dd,30,GETDATE()), 0, 1)")
        Pantalla.EnHilo(Sub()
                            Pantalla.Preparar()
                            ' Registered before logging in, since the window opens during Entrar;
                            ' the timer runs the action once and then removes it.
                            Pantalla.AlAbrir("Change_Password", Sub(f)
                                                                    Dim Cambio = CType(f, Change_Password)
                                                                    ' The field gets the stored encrypted value, not the
                                                                    ' plain one; the second session types the plain new
                                                                    ' password instead.
                                                                    Cambio.RadTextBox1.Text = Inicial
                                                                    Pantalla.Tecla(Cambio.RadTextBox1, Keys.Enter)
                                                                    Cambio.Nueva.Text = "nueva1"
                                                                    Cambio.Confirmar.Text = "nueva1"
                                                                    Cambio.RadButton1.PerformClick()
                                                                End Sub)
                            Dim Principal = Pantalla.Entrar("501", "inicial")
                            Assert.Contains("Cambio de contraseña efectuado", Pantalla.Mensajes)
                            Assert.True(Principal.MenuPrincipal.Visible)
                        End Sub)
        Pantalla.EnHilo(Sub()
                            Dim Principal = Pantalla.Entrar("501", "nueva1")
                            Assert.True(Principal.MenuPrincipal.Visible)
                            ' No message box at all: the new password logs in without any notice.
                            Assert.Empty(Pantalla.Mensajes)
                            ' The current password, typed as it is, also opens the change fields.
                            Dim Cambio = MIBENIA.My.MyProject.Forms.Change_Password
                            Cambio.Show()
                            Cambio.RadTextBox1.Text = "nueva1"
                            Pantalla.Tecla(Cambio.RadTextBox1, Keys.Enter)
                            Assert.True(Cambio.Nueva.Enabled)
                            Cambio.Close()
                        End Sub)
    End Sub
End Class
