''' <summary>
''' Form1 is first a login screen and then the program's main window. Load lists the active users.
''' BtnEntrar compares the SHA-256 hex of the typed password with the stored one, and forces a
''' password change on a first login or after expiry. AbrirMenuPrincipal then hides the login
''' controls and builds two things from the user's roles: a menu of screens and a DevExpress bar of
''' reports. Menu clicks are routed by their text in Opcion_Click, either to the shared Container
''' form or to PreviewDatavb. The value selected in CboUsuario stays the current user for the whole
''' session, and other screens read Form1.CboUsuario.SelectedValue.
''' </summary>
Public Class Form1
    Dim _SQL As New My_Data
    Dim _Encry As New My_Data.Encrypt
    ' The report options of the menu and the names of their bar items, as ReportsParameters reads them.
    Private ReadOnly Reportes As New Dictionary(Of String, String) From {
        {"Top Ventas", "BarButtonItem2"}, {"Costo Detalle", "BarButtonItem4"}, {"Ingreso de Inventario", "BarButtonItem5"},
        {"Ventas por Cliente", "BarButtonItem7"}, {"Catalogo", "BarButtonItem8"}, {"Ventas por Empleado", "BarButtonItem9"},
        {"Cuentas por Cobrar", "BarButtonItem10"}, {"Ventas al Contado", "BarButtonItem11"}, {"Venta Semanal", "BarButtonItem12"},
        {"Lista de Precios", "BarButtonItem13"}, {"Inventario por Ubicacion", "BarButtonItem14"}, {"Costo Mayoreo", "BarButtonItem17"},
        {"Factura Contable", "BarButtonItem20"}, {"Ventas por Producto", "BarButtonItem020"}}

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only users whose Users and Employe rows both have Status=0 are listed. A missing last
        ' name becomes empty text so the concatenated name is not NULL. SQLDataTable shows a
        ' message and returns an empty table on error.
        CboUsuario.DataSource = _SQL.Conect.SQLDataTable("Select U.Users, Nombre=E.Name+' '+isnull(E.LastName,'') from Users U inner join Employe E on E.Cod_Empleoye=U.Users where U.Status=0 and E.Status=0 order by E.Name")
        CboUsuario.DisplayMember = "Nombre"
        ' The user key becomes SelectedValue. AbrirMenuPrincipal converts it with CInt, so it must
        ' be numeric text.
        CboUsuario.ValueMember = "Users"
    End Sub

    Private Sub BtnEntrar_Click(sender As Object, e As EventArgs) Handles BtnEntrar.Click
        ' An empty user list leaves nothing selected, and the click is ignored.
        If CboUsuario.SelectedValue Is Nothing Then Exit Sub
        Dim Usuario As DataRow = LeerUsuario(CboUsuario.SelectedValue.ToString)
        ' An unknown or inactive user and a wrong password give the same message. The typed text
        ' is trimmed before hashing. encryptMe yields uppercase hex, so the stored Password must
        ' match that exactly.
        If Usuario Is Nothing OrElse Usuario("Password").ToString <> _Encry.encryptMe(TxtClave.Text.Trim) Then
            _SQL.SetMessage("Usuario o clave incorrecta.", True, "MIBENIA")
            TxtClave.Clear()
            Exit Sub
        End If
        TxtClave.Clear()
        ' A first login, or a password whose time has passed, changes the password before the menu.
        If CBool(Usuario("IsFirtsTime")) OrElse (Not IsDBNull(Usuario("NextChangePaswords")) AndAlso CDate(Usuario("NextChangePaswords")) < Now) Then
            ' A NULL NextChangePaswords never expires, so only IsFirtsTime can force this dialog
            ' for such a user.
            Change_Password.ShowDialog()
            ' The row is read again after the dialog closes. If the stored hash is unchanged, no
            ' new password was saved, and the menu stays closed.
            If LeerUsuario(CboUsuario.SelectedValue.ToString)("Password").ToString = Usuario("Password").ToString Then Exit Sub
            ' This clears the first-time flag and sets the next expiry to 30 days after the
            ' server's current time.
            _SQL.Conect.Consultar("Update Users set IsFirtsTime=0, NextChangePaswords=DATEADD(dd,30,GETDATE()) where Users=@p0", CboUsuario.SelectedValue.ToString)
        End If
        AbrirMenuPrincipal()
    End Sub

    Private Sub TxtClave_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtClave.KeyDown
        If e.KeyCode = Keys.Enter Then BtnEntrar.PerformClick()
    End Sub

    Private Function LeerUsuario(ByVal Users As String) As DataRow
        ' Only active users (Status=0) are found. If several rows match, the first is used.
        Dim dt As DataTable = _SQL.Conect.Consultar("Select Password, IsFirtsTime, NextChangePaswords from Users where Users=@p0 and Status=0", Users)
        Return If(dt.Rows.Count > 0, dt.Rows(0), Nothing)
    End Function

    ''' <summary>
    ''' After the login Form1 becomes the main window: a menu of the options the user's roles grant
    ''' (Rol_a_Menu_Acceso), grouped as Menu_Acceso says, and a bar with the granted reports.
    ''' </summary>
    Private Sub AbrirMenuPrincipal()
        ' Rows with Opcion=0 are groups, and every other row names its group's idnumber in Opcion.
        ' distinct drops the repeats that arise when several of the user's roles grant the same
        ' option.
        Dim dt As DataTable = _SQL.Conect.Consultar("Select distinct M.idnumber, M.Nombre_Amigable, M.Opcion from Menu_Acceso M inner join Rol_a_Menu_Acceso R on R.idMenu=M.idnumber where R.Users=@p0 order by M.idnumber", CInt(CboUsuario.SelectedValue))
        ' The same form is reused as the main window, so the login controls are only hidden.
        For Each c As Control In New Control() {Label1, CboUsuario, Label2, TxtClave, BtnEntrar}
            c.Visible = False
        Next
        Dim Barra As New DevExpress.XtraBars.Bar With {.BarName = "Reportes", .Text = "Reportes", .DockStyle = DevExpress.XtraBars.BarDockStyle.Top}
        For Each Grupo As DataRow In dt.Select("Opcion=0")
            Dim Item As New ToolStripMenuItem(Grupo("Nombre_Amigable").ToString)
            ' Children of a group are the rows whose Opcion equals the group's idnumber. For
            ' example, group 3 collects the rows with Opcion=3.
            For Each Opcion As DataRow In dt.Select("Opcion=" & Grupo("idnumber").ToString)
                Dim Nombre As String = Opcion("Nombre_Amigable").ToString
                ' An option named like a key of Reportes becomes a bar button instead of a menu
                ' entry. For example, "Top Ventas" gives a button named BarButtonItem2 with that
                ' caption.
                If Reportes.ContainsKey(Nombre) Then
                    Dim Boton As New DevExpress.XtraBars.BarButtonItem With {.Name = Reportes(Nombre), .Caption = Nombre}
                    AddHandler Boton.ItemClick, AddressOf Reporte_ItemClick
                    BarManager1.Items.Add(Boton)
                    Barra.LinksPersistInfo.Add(New DevExpress.XtraBars.LinkPersistInfo(Boton))
                Else
                    ' The entry's text is the option name, and Opcion_Click dispatches on it. A
                    ' Menu_Acceso name must therefore equal a Case label exactly.
                    Item.DropDownItems.Add(Nombre, Nothing, AddressOf Opcion_Click)
                End If
            Next
            ' A group with no non-report options is left out of the menu, even if it contributed
            ' report buttons.
            If Item.DropDownItems.Count > 0 Then MenuPrincipal.Items.Add(Item)
        Next
        BarManager1.Bars.Add(Barra)
        BarManager1.Form = Me
        BarManager1.EndInit()
        MenuPrincipal.Visible = True
        ' SendToBack puts the menu first in docking order, so it takes the outer top edge before
        ' other docked controls.
        MenuPrincipal.SendToBack()
        Me.Text = "MIBENIA - " & CboUsuario.Text
        Me.FormBorderStyle = FormBorderStyle.Sizable
        Me.MaximizeBox = True
        ' The size is set before maximizing, so 1000x650, centered, is the window's restored size.
        Me.Size = New Size(1000, 650)
        Me.CenterToScreen()
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Reporte_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' ReportsParameters receives the bar item name, such as BarButtonItem2, not the caption.
        Dim Reporte As New ReportsParameters(e.Item.Name)
        Reporte.Show()
    End Sub

    Private Sub AbrirEnContainer(ByVal Pantalla As UserControl)
        ' Every screen is shown in the same default Container form, which is resized to each
        ' control before it is hosted.
        My.Forms.Container.Width = Pantalla.Width
        My.Forms.Container.Height = Pantalla.Height
        My.Forms.Container.AbrirControlUserInPanel(Pantalla)
        My.Forms.Container.StartPosition = FormStartPosition.CenterScreen
        My.Forms.Container.Show()
    End Sub

    Private Sub AbrirVista(ByVal Vista As String)
        Dim Preview As New PreviewDatavb(Vista)
        Preview.Show()
    End Sub

    Private Sub Opcion_Click(sender As Object, e As EventArgs)
        ' Text with no matching Case does nothing. Here Change_Password opens modeless, unlike the
        ' modal dialog used at login.
        Select Case CType(sender, ToolStripItem).Text
            Case "Usuarios" : AbrirEnContainer(New ViewSeller)
            Case "Roles y Accesos" : AbrirEnContainer(New View_Access)
            Case "Cambiar Clave" : Change_Password.Show()
            Case "Empresas" : AbrirEnContainer(New View_Business)
            Case "Informacion CAI" : AbrirEnContainer(New ViewSARInfo)
            Case "Parametros" : AbrirEnContainer(New ParametersDefinition)
            Case "Ciudades" : AbrirEnContainer(New AddCitys)
            Case "Ubicaciones" : AbrirEnContainer(New Location)
            Case "Familias" : AbrirEnContainer(New View_Family)
            Case "Clientes" : AbrirVista("Clientes")
            Case "Proveedores" : AbrirEnContainer(New ViewAllProvider)
            Case "Productos" : AbrirEnContainer(New View_Product)
            Case "Ver Inventario" : AbrirVista("VerInventario")
            Case "Ajustar Inventario" : AbrirEnContainer(New Adjust_Inventory)
            Case "Cambiar Inventario" : AbrirEnContainer(New CambiarInventario)
            Case "Generar Kits" : AbrirEnContainer(New GenerateKit)
            Case "Recibir Productos" : AbrirEnContainer(New Receiving_Production)
            Case "Precios Mayoristas" : AbrirEnContainer(New AddDetailMayoreo)
            Case "Ordenes de Compra" : Ver_LogPurchase.Show()
            Case "Comprobante de Entrega" : AbrirEnContainer(New Comprobante_Entrega)
            Case "Comprobantes por Factura" : AbrirEnContainer(New List_ComprobanteEntrega)
            Case "Cotizaciones de Proveedor" : AbrirEnContainer(New QuotationforProvider)
            Case "Envios" : AbrirEnContainer(New ListViewShipper)
            Case "Cotizaciones" : AbrirVista("Cotizacion")
            Case "Facturas" : AbrirVista("Facturas")
            Case "Facturas Anuladas" : AbrirVista("FAnuladas")
            Case "Devoluciones" : AbrirVista("FDevoluciones")
            Case "Proformas" : AbrirEnContainer(New ViewProformas)
            Case "Cotizacion Rapida" : AbrirEnContainer(New Create_Quotation)
            Case "Facturacion Directa" : AbrirEnContainer(New CreateShipper)
            Case "Registro de Caja" : AbrirEnContainer(New RegistroCaja)
            Case "Consulta de Anuladas" : AbrirEnContainer(New VerFact_Anuladas)
            Case "Caja" : AbrirEnContainer(New ViewAll_CashBack)
            Case "Historico de Cierres" : Historico_Cierre.Show()
            Case "Ordenes de Transferencia" : AbrirEnContainer(New LogTransfers)
            Case "Transferencias Pendientes" : AbrirEnContainer(New Transferencias_Proceso)
            Case "Completar Transferencias" : AbrirEnContainer(New Transfercias_Proceso_Completar)
        End Select
    End Sub
End Class
