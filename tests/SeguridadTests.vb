Imports MIBENIA
Imports Telerik.WinControls.UI

''' <summary>
''' Security and company set-up screens driven as a user does; rows stay in the shared test
''' database, so each test marks its data with S7 names and its own employee codes 700 to 702.
''' </summary>
Public Class SeguridadTests
    ''' <summary>
    ''' Stored passwords are compared with encryptMe of the plain text, so these checks rely on it
    ''' giving the same output for the same input.
    ''' </summary>
    Private Shared ReadOnly Clave As New SQLOperations.My_Data.Encrypt

    <Fact>
    Public Sub UsuarioSeCreaSeEditaYSeDaDeBaja()
        ' Abrir logs in as user 1 and clicks the Usuarios option; the list is the screen then
        ' shown in Container.
        Dim Lista = CType(Pantalla.Abrir("Usuarios"), ViewSeller)
        Lista.RadMenuItem1.PerformClick()
        ' New and edit forms show in DisplayWindows' Panel1, which Ventana reads after pumping
        ' messages.
        Dim Ficha = CType(Pantalla.Ventana(MIBENIA.My.MyProject.Forms.DisplayWindows), AddSeller)
        Ficha.Nombre.Text = "Ana" : Ficha.Apellido.Text = "Seguridad7" : Ficha.txtEmail.Text = "ana@s7.hn" : Ficha.Clave.Text = "ana123"
        ' Ticks the first company row; the check below expects access to company 1.
        Ficha.RadGridView1.Rows(0).Cells("Activo").Value = True
        Ficha.RadMenuItem1.PerformClick()
        Assert.True(MIBENIA.My.MyProject.Forms.Container.Visible)
        ' The code is given by the program, so it is found by the unique last name.
        Dim Codigo = CInt(Valor("select Cod_Empleoye from Employe where LastName='Seguridad7'"))
        Assert.Equal(Clave.encryptMe("ana123"), Valor("select Password from Users where Users='" & Codigo & "'"))
        ' A new user starts with Status false; deactivation later sets it true.
        Assert.False(CBool(Valor("select Status from Users where Users='" & Codigo & "'")))
        Assert.Equal(1, CInt(Valor("select IdBusiness from AccesoEmpresa where Users='" & Codigo & "'")))

        Lista.RadMenuItem3.PerformClick()
        ' Elegir compares trimmed cell text with Codigo.ToString, so the integer code matches the
        ' text shown.
        Elegir(Lista.RadGridView1, "Codigo", Codigo)
        Lista.RadMenuItem2.PerformClick()
        Ficha = CType(Pantalla.Ventana(MIBENIA.My.MyProject.Forms.DisplayWindows), AddSeller)
        Assert.Equal("Ana", Ficha.Nombre.Text)
        ' Only phone and password change; the name read back above shows the edit form was loaded
        ' from the chosen row.
        Ficha.Telefo.Text = "2200-7007" : Ficha.Clave.Text = "otra77"
        Ficha.RadMenuItem1.PerformClick()
        Assert.Equal("2200-7007", Valor("select Phone from Employe where Cod_Empleoye=" & Codigo))
        Assert.Equal(Clave.encryptMe("otra77"), Valor("select Password from Users where Users='" & Codigo & "'"))

        ' Answers Yes to every message box from here on, until the next Preparar resets it to OK.
        Pantalla.Respuesta = DialogResult.Yes
        Ficha.RadMenuItem2.PerformClick()
        ' Deactivation marks both the employee and its user account.
        Assert.Equal(1, CInt(Valor("select Status from Employe where Cod_Empleoye=" & Codigo)))
        Assert.True(CBool(Valor("select Status from Users where Users='" & Codigo & "'")))

        ' An employee with no user account is saved in place, not again under a new code.
        Pantalla.Sql("insert into Employe (Cod_Empleoye, Name, LastName, Email, Status) values (702, 'Luis', 'SinUsuario7', 'luis@s7.hn', 0)")
        Lista.RadMenuItem3.PerformClick()
        Elegir(Lista.RadGridView1, "Codigo", 702)
        Lista.RadMenuItem2.PerformClick()
        Ficha = CType(Pantalla.Ventana(MIBENIA.My.MyProject.Forms.DisplayWindows), AddSeller)
        Ficha.Telefo.Text = "2200-7702"
        Ficha.RadMenuItem1.PerformClick()
        Assert.Equal(1, CInt(Valor("select count(*) from Employe where LastName='SinUsuario7'")))
        Assert.Equal("2200-7702", Valor("select Phone from Employe where Cod_Empleoye=702"))
        ' A successful save hides DisplayWindows.
        Assert.False(MIBENIA.My.MyProject.Forms.DisplayWindows.Visible)
    End Sub

    <Fact>
    Public Sub VendedorRecibeSuBodegaDeVenta()
        Pantalla.Entrar()
        ' Employee 700 has no user account; the business is new, so its ID is read back after the
        ' insert.
        Pantalla.Sql("insert into Employe (Cod_Empleoye, Name, LastName, Status) values (700, 'Vendedor', 'S7', 0)
                      insert into Business (ShortName, Business_Name) values ('S7Bod', 'Bodegas S7')")
        Dim Empresa = CInt(Valor("select ID from Business where ShortName='S7Bod'"))
        ' A location of the new business for the assignment screen to offer.
        Pantalla.Sql("insert into Location (Code, Description, IDBusiness, Area) values ('97001', 'Bodega Vendedor S7', " & Empresa & ", 1)")
        Dim Lista = CType(Pantalla.Abrir("Usuarios"), ViewSeller)
        Elegir(Lista.RadGridView1, "Codigo", 700)
        ' RadMenuItem4 opens the warehouse assignment in Container itself, hence Ventana with no
        ' host.
        Lista.RadMenuItem4.PerformClick()
        Dim Asignar = CType(Pantalla.Ventana(), VendedorABodega)
        Asignar.ComboBox1.SelectedValue = Empresa
        Asignar.ComboBox2.SelectedValue = "97001"
        Asignar.RadMenuItem1.PerformClick()
        ' The assignment is stored by user and company in bodegaventa and also listed in the
        ' screen's grid.
        Assert.Equal("97001", Valor("select Locacion from bodegaventa where users=700 and empresa=" & Empresa))
        Assert.Equal("Bodega Vendedor S7", Asignar.RadGridView1.Rows(0).Cells("Descripcion").Value)
    End Sub

    <Fact>
    Public Sub RolSeCreaYSeRenombraEnLaListaAbierta()
        Dim Roles = CType(Pantalla.Abrir("Roles y Accesos"), View_Access)
        Roles.RadMenuItem1.PerformClick()
        ' AddRoles opens in DisplayWindows both for a new role and for an edit.
        Dim Alta = CType(Pantalla.Ventana(MIBENIA.My.MyProject.Forms.DisplayWindows), AddRoles)
        Alta.TextBox1.Text = "Cajero S7"
        Alta.RadMenuItem1.PerformClick()
        ' The list is not reopened: the new role must already be in the grid that stayed open.
        Elegir(Roles.RadGridView1, "Nombre de Rol", "Cajero S7")
        Roles.RadMenuItem2.PerformClick()
        Dim Cambio = CType(Pantalla.Ventana(MIBENIA.My.MyProject.Forms.DisplayWindows), AddRoles)
        Assert.Equal("Cajero S7", Cambio.TextBox1.Text)
        Cambio.TextBox1.Text = "Supervisor S7"
        Cambio.RadMenuItem1.PerformClick()
        ' Renaming replaces the old name rather than adding a second role.
        Assert.Equal(0, CInt(Valor("select count(*) from Roles where Roles='Cajero S7'")))
        Assert.Contains(Roles.RadGridView1.Rows, Function(r) r.Cells("Nombre de Rol").Value.ToString = "Supervisor S7")
    End Sub

    <Fact>
    Public Sub OpcionSeRevocaSoloAlEmpleadoElegido()
        Pantalla.Entrar()
        ' User 701 gets role 1's menus 2 and 106; the check below expects user 1's own row for
        ' menu 106 to survive.
        Pantalla.Sql("insert into Employe (Cod_Empleoye, Name, LastName, Status) values (701, 'Cajera', 'S7', 0)
                      insert into Rol_a_Menu_Acceso (idRol, idMenu, Users) values (1, 2, 701)
                      insert into Rol_a_Menu_Acceso (idRol, idMenu, Users) values (1, 106, 701)")
        Dim Roles = CType(Pantalla.Abrir("Roles y Accesos"), View_Access)
        Elegir(Roles.RadGridView1, "idnumber", 1)
        ' The RadGridView's inner DataGridView is double-clicked on the current row, which opens
        ' AddOpciones in DisplayWindows.
        Pantalla.Clic(Roles.RadGridView1.Controls.OfType(Of DataGridView).First, Roles.RadGridView1.CurrentRow.Index)
        Dim Opciones = CType(Pantalla.Ventana(MIBENIA.My.MyProject.Forms.DisplayWindows), AddOpciones)
        Opciones.ComboBox3.SelectedValue = 701
        ' The checks below take Ciudades to be menu 106.
        Elegir(Opciones.RadGridView1, "Nombre Opcion", "Ciudades")
        ' Yes answers the confirmation before revoking.
        Pantalla.Respuesta = DialogResult.Yes
        Opciones.RadMenuItem1.PerformClick()
        Assert.Equal(0, CInt(Valor("select count(*) from Rol_a_Menu_Acceso where idMenu=106 and Users=701")))
        ' Only employee 701's row goes; the same option for user 1 stays.
        Assert.Equal(1, CInt(Valor("select count(*) from Rol_a_Menu_Acceso where idMenu=106 and Users=1")))
    End Sub

    <Fact>
    Public Sub EmpresaSeAgregaYSeModifica()
        Dim Lista = CType(Pantalla.Abrir("Empresas"), View_Business)
        Lista.RadMenuItem1.PerformClick()
        Dim Ficha = CType(Pantalla.Ventana(MIBENIA.My.MyProject.Forms.DisplayWindows), Business_Empire)
        Ficha.txtShortName.Text = "S7 Norte" : Ficha.txtBusiness_Name.Text = "Norte S7 S.A." : Ficha.txtRTN.Text = "08019000000007"
        Ficha.RadMenuItem1.PerformClick()
        Assert.Equal("08019000000007", Valor("select RTN from Business where ShortName='S7 Norte'"))
        Elegir(Lista.RadGridView1, "Nombre Corto", "S7 Norte")
        Lista.RadMenuItem2.PerformClick()
        Ficha = CType(Pantalla.Ventana(MIBENIA.My.MyProject.Forms.DisplayWindows), Business_Empire)
        ' The edit form is refilled from the chosen row, so the full name shows.
        Assert.Equal("Norte S7 S.A.", Ficha.txtBusiness_Name.Text)
        Ficha.txtPhone.Text = "2550-0007"
        Ficha.RadMenuItem1.PerformClick()
        Assert.Equal("2550-0007", Valor("select Phone from Business where ShortName='S7 Norte'"))
    End Sub

    <Fact>
    Public Sub CaiSeRegistraYSeVeEnLaLista()
        Pantalla.Entrar()
        ' IDs of the CAIs active before the test, restored in Finally because adding a CAI is
        ' expected to leave only one active for the company.
        Dim Activos = Pantalla.Sql("select ID from Cai_Header where Status=1").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToList
        Dim Lista = CType(Pantalla.Abrir("Informacion CAI"), ViewSARInfo)
        Lista.RadMenuItem1.PerformClick()
        Dim Ficha = CType(Pantalla.Ventana(MIBENIA.My.MyProject.Forms.DisplayWindows), Add_InformationCai)
        Ficha.ComboBox1.SelectedValue = 1
        ' Range 1001 to 1500 inclusive holds 1500 - 1001 + 1 = 500 numbers, the Qty_Otorgada
        ' checked below.
        Ficha.txtCai.Text = "S7-CAI-0001" : Ficha.dtLimite.Value = Date.Today.AddDays(90) : Ficha.txtDesde.Text = "1001" : Ficha.txtHasta.Text = "1500"
        Ficha.RadMenuItem1.PerformClick()
        Try
            Dim Cai = CInt(Valor("select ID from Cai_Header where Cai='S7-CAI-0001' and Status=1 and ID_Empire=1"))
            Assert.Equal(500, CInt(Valor("select Qty_Otorgada from Cai_Detail where Doc_Description='Factura' and Status=1 and Cai_End=1500 and ID_Cai_Header=" & Cai)))
            ' Only the new CAI stays active for company 1.
            Assert.Equal(1, CInt(Valor("select count(*) from Cai_Header where Status=1 and ID_Empire=1")))
            Elegir(Lista.RadGridView1, "ID", Cai)
            Lista.RadMenuItem2.PerformClick()
            Ficha = CType(Pantalla.Ventana(MIBENIA.My.MyProject.Forms.DisplayWindows), Add_InformationCai)
            Assert.Equal("S7-CAI-0001", Ficha.txtCai.Text)
        Finally
            ' Other tests' CAIs stay as they were.
            Pantalla.Sql("delete from Cai_Detail where ID_Cai_Header in (select ID from Cai_Header where Cai='S7-CAI-0001') delete from Cai_Header where Cai='S7-CAI-0001'")
            ' An empty list would give the invalid SQL in (), so the update runs only when some
            ' CAI was active.
            If Activos.Count > 0 Then Pantalla.Sql("update Cai_Header set Status=1 where ID in (" & String.Join(",", Activos) & ")")
        End Try
    End Sub

    <Fact>
    Public Sub ParametroSeEditaEnLaTabla()
        Dim Pantalla_ = CType(Pantalla.Abrir("Parametros"), ParametersDefinition)
        Dim Antes = CInt(Valor("select N_Debito from Parameters"))
        ' Setting the cell value alone is expected to save it; Esperar lets the grid's handlers
        ' and the message box run.
        Pantalla_.DataGridView1.Rows(0).Cells("N_Debito").Value = Antes + 7
        Pantalla.Esperar()
        Try
            Assert.Equal(Antes + 7, CInt(Valor("select N_Debito from Parameters")))
            Assert.Contains("Parametro actualizado correctamente", Pantalla.Mensajes)
        Finally
            ' Restores the number for other tests, even when an assertion failed.
            Pantalla.Sql("update Parameters set N_Debito=" & Antes)
        End Try
    End Sub

    <Fact>
    Public Sub CiudadSeAgregaSinTocarLasOtras()
        Pantalla.Entrar()
        Pantalla.Sql("insert into Citys (Descripcion) values ('S7 Danli')")
        Dim Ciudades = CType(Pantalla.Abrir("Ciudades"), AddCitys)
        Ciudades.RadTextBox1.Text = "S7 Comayagua"
        Ciudades.RadMenuItem1.PerformClick()
        Assert.Equal(1, CInt(Valor("select count(*) from Citys where Descripcion='S7 Comayagua'")))
        Assert.Equal(1, CInt(Valor("select count(*) from Citys where Descripcion='S7 Danli'")))
        ' A ticked city is renamed, and no city is added.
        Ciudades.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) Convert.ToString(r.Cells(2).Value) = "S7 Danli").Cells(0).Value = True
        Ciudades.RadTextBox1.Text = "S7 Danli Centro"
        Ciudades.RadMenuItem1.PerformClick()
        Assert.Equal(1, CInt(Valor("select count(*) from Citys where Descripcion='S7 Danli Centro'")))
        Assert.Equal(0, CInt(Valor("select count(*) from Citys where Descripcion='S7 Danli'")))
    End Sub

    <Fact>
    Public Sub UbicacionSeAgregaYSeEdita()
        Dim Ubicaciones = CType(Pantalla.Abrir("Ubicaciones"), MIBENIA.Location)
        Ubicaciones.cboempresa.SelectedValue = 1 : Ubicaciones.cboArea.SelectedValue = 1 : Ubicaciones.Descrip.Text = "Bodega S7"
        Ubicaciones.RadMenuItem1.PerformClick()
        ' The code is assigned by the screen, so it is read back from the row just saved.
        Dim Codigo = Valor("select Code from Location where Description='Bodega S7' and IDBusiness=1 and Area=1").ToString
        Elegir(Ubicaciones.RadGridView1, "Descripcion", "Bodega S7")
        ' A double-click on the grid loads the row into the fields, Codigo included.
        Pantalla.Evento(Ubicaciones.RadGridView1, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal(Codigo, Ubicaciones.Codigo.Text)
        ' Another company's location with the same code is left as it is.
        Pantalla.Sql("insert into Location (Code, Description, IDBusiness, Area) values ('" & Codigo & "', 'Bodega S7 Otra', 2, 1)")
        Ubicaciones.Descrip.Text = "Bodega S7 Centro" : Ubicaciones.cboArea.SelectedValue = 2
        Ubicaciones.RadMenuItem1.PerformClick()
        ' The area change moves the row to area 2 under the same code.
        Assert.Equal("Bodega S7 Centro", Valor("select Description from Location where Area=2 and Code='" & Codigo & "'"))
        Assert.Equal(0, CInt(Valor("select count(*) from Location where Description='Bodega S7'")))
        Assert.Equal(1, CInt(Valor("select count(*) from Location where Description='Bodega S7 Otra' and IDBusiness=2 and Area=1")))
    End Sub

    <Fact>
    Public Sub FamiliaSeAgregaYSeEdita()
        Dim Lista = CType(Pantalla.Abrir("Familias"), View_Family)
        Lista.RadMenuItem1.PerformClick()
        Dim Ficha = CType(Pantalla.Ventana(MIBENIA.My.MyProject.Forms.DisplayWindows), Family_Tor)
        Ficha.Descrip.Text = "Llantas S7" : Ficha.ComboBox1.SelectedValue = 1
        Ficha.RadMenuItem1.PerformClick()
        ' The family is saved with company 1, as chosen in ComboBox1.
        Assert.Equal(1, CInt(Valor("select IDBussines from Family_Part where Descripcion='Llantas S7'")))
        Lista.RadMenuItem2.PerformClick()
        Elegir(Lista.RadGridView1, "Categoria", "Llantas S7")
        ' RadMenuItem3 edits the chosen row; the form is refilled from it.
        Lista.RadMenuItem3.PerformClick()
        Ficha = CType(Pantalla.Ventana(MIBENIA.My.MyProject.Forms.DisplayWindows), Family_Tor)
        Assert.Equal("Llantas S7", Ficha.Descrip.Text)
        Ficha.Descrip.Text = "Rines S7"
        Ficha.RadMenuItem1.PerformClick()
        ' The rename replaces the old description instead of adding a row.
        Assert.Equal(0, CInt(Valor("select count(*) from Family_Part where Descripcion='Llantas S7'")))
        Assert.Equal(1, CInt(Valor("select IDBussines from Family_Part where Descripcion='Rines S7'")))
        ' An edit with the description cleared is refused, as a new family is.
        Ficha.Descrip.Text = ""
        Ficha.RadMenuItem1.PerformClick()
        ' Rines S7 is still there, so the empty edit wrote nothing.
        Assert.Equal(1, CInt(Valor("select count(*) from Family_Part where Descripcion='Rines S7'")))
    End Sub
End Class
