Imports MIBENIA

' Clients, suppliers, products, stock and kits, through the main window's options.
Public Class InventarioTests
    ''' <summary>
    ''' Binding flags used to read the private "owner" field of the folder dialog's window through
    ''' reflection.
    ''' </summary>
    Private Const Oculto = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
    <Fact>
    Public Sub AgregarEditarClienteYVerSuEstadoDeCuenta()
        Dim Lista = CType(Pantalla.Abrir("Clientes"), ViewAllClient)
        ' The client counter is read before saving. The new code is built from it, and it must go
        ' up by one afterwards.
        Dim Numero = CInt(Pantalla.Sql("select Cod_Client from Parameters").Rows(0)(0))
        Lista.RadMenuItem3.PerformClick()
        Dim Nuevo = CType(Pantalla.Ventana(), AddClient)
        Nuevo.Nombre.Text = "Cliente Prueba 8"
        Nuevo.Identidad.Text = "0801-1990-00008"
        Nuevo.Credito.Text = "5000"
        Nuevo.Formato.SelectedIndex = 1
        Nuevo.RadMenuItem1.PerformClick()
        ' The counter is padded to ten digits after "HN-", so 42 gives "HN-0000000042".
        Dim Codigo = "HN-" & Numero.ToString("0000000000")
        Dim Cliente = Pantalla.Sql("select ID, Credito, FormatPrinted, Status from Cliente where Cod_Client='" & Codigo & "'").Rows(0)
        ' Credit 5000 is saved, FormatPrinted holds the chosen index 1, and the client is stored
        ' active (Status 1).
        Assert.Equal({5000D, 1, 1}, {CDec(Cliente(1)), CDec(Cliente(2)), CDec(Cliente(3))})
        Assert.Equal(Numero + 1, CInt(Pantalla.Sql("select Cod_Client from Parameters").Rows(0)(0)))

        ' Back in the list: export it to a folder, then edit the client and the list shows the new limit.
        Lista = CType(Pantalla.Ventana(), ViewAllClient)
        Dim Carpeta = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath, "inventario8")).FullName
        Pantalla.AlAbrir("", Sub(f)
            ' The dialog's hidden owner field gives the FolderBrowserDialog, so the temp folder
            ' can be chosen without user input, and the dialog is closed with OK.
            CType(f.GetType.GetField("owner", Oculto).GetValue(f), FolderBrowserDialog).SelectedPath = Carpeta
            f.DialogResult = DialogResult.OK
        End Sub)
        Lista.RadMenuItem4.PerformClick()
        ' The export writes Producto.csv into the chosen folder, with the client's name, identity
        ' and credit as adjacent columns.
        Assert.Contains(",Cliente Prueba 8,0801-1990-00008,5000", IO.File.ReadAllText(IO.Path.Combine(Carpeta, "Producto.csv")))
        Pantalla.Elegir(Lista.RadGridView1, 1, Codigo)
        ' This handler edits the form opened by RadMenuItem6: it raises the credit to 7500 and
        ' saves.
        Pantalla.AlAbrir("", Sub(f)
            Dim Editar = CType(f.Controls(0), AddClient)
            Editar.Credito.Text = "7500"
            Editar.RadMenuItem1.PerformClick()
        End Sub)
        Lista.RadMenuItem6.PerformClick()
        ' The client is selected again after the edit, so the check reads the refreshed row, where
        ' column 4 holds the credit.
        Pantalla.Elegir(Lista.RadGridView1, 1, Codigo)
        Assert.Equal(7500D, CDec(Lista.RadGridView1.CurrentRow.Cells(4).Value))

        ' One issued invoice of 2 x 115 gives a balance of 230.
        Pantalla.Sql("insert into Part_Definition (Cod_Product, Description, UNV) values ('8801', 'Producto Cuenta', 115)
            insert into Object (Serial, Part, Location, Quantity) values (8801, '8801', 'B8', 3)
            insert into Shipper (N_Shipper, ID_Client, IdCliente, Serial_Product, Quantity, Status, Date_Shipper) values (880001, '" & Codigo & "', " & Cliente(0).ToString & ", 8801, 2, 'Emitida', GETDATE())")
        Lista.RadMenuItem7.PerformClick()
        Pantalla.Esperar()
        ' The newest statement window is taken, in case earlier tests left others open.
        Dim Estado = Application.OpenForms.OfType(Of Estado_Cuenta).Last
        Assert.Equal("Cliente Prueba 8", Estado.Detalle_Cuenta1.Client.Text)
        Assert.Equal(230D, CDec(Estado.Detalle_Cuenta1.Saldo.Text))
        Assert.Equal(1, Estado.RadGridView1.Rows.Count)
        Estado.Close()
    End Sub

    <Fact>
    Public Sub NuevoProveedorConCAIYContactos()
        Dim Lista = CType(Pantalla.Abrir("Proveedores"), ViewAllProvider)
        ' Handlers are nested: each is registered inside the outer handler just before the click
        ' that opens its window, so every window finds its handler waiting.
        Pantalla.AlAbrir("", Sub(f)
            Dim Nuevo = CType(f.Controls(0), Add_Provider)
            Nuevo.Codigo.Text = "PRV8"
            Nuevo.Empresa.Text = "Distribuidora Ocho"
            Nuevo.RadMenuItem1.PerformClick()
            Pantalla.AlAbrir("CAIProveedor", Sub(c)
                Dim Cai = CType(c, CAIProveedor)
                Cai.CAI.Text = "CAI-8-XYZ"
                Cai.NumeroDesde.Text = "100"
                Cai.NumeroHasta.Text = "900"
                Cai.RadMenuItem1.PerformClick()
            End Sub)
            Nuevo.RadMenuItem2.PerformClick()
            Pantalla.Esperar(30)
            Pantalla.AlAbrir("InfoExtraProvider", Sub(c)
                Dim Extra = CType(c, InfoExtraProvider), Celdas = CType(Extra.RadGridView1.Controls(0), DataGridView)
                Extra.RadGridView1.Rows.AddNew()
                Celdas.CurrentCell = Celdas.Rows(0).Cells(1)
                Pantalla.Escribir(Celdas, 1, "Ana Ocho")
                Pantalla.Escribir(Celdas, 2, "2222-8888")
                ' EndCurrentEdit pushes the typed contact into the bound data before saving.
                ' Without it, the row could still be in edit and be left out.
                Celdas.BindingContext(Celdas.DataSource, Celdas.DataMember).EndCurrentEdit()
                Extra.RadMenuItem1.PerformClick()
            End Sub)
            Nuevo.RadMenuItem3.PerformClick()
            Pantalla.Esperar(30)
            ' Saved again with two stored contacts, each keeps its own values.
            Pantalla.Sql("insert into Provider_DataExtra (Code_Provider, Name_Provider, Phone_Provider) values ('PRV8', 'Luis Ocho', '3333-8888')")
            ' The second save leaves the dialog unchanged. The checks below show both contacts
            ' survive once each, with nothing duplicated or overwritten.
            Pantalla.AlAbrir("InfoExtraProvider", Sub(c) CType(c, InfoExtraProvider).RadMenuItem1.PerformClick())
            Nuevo.RadMenuItem3.PerformClick()
            Pantalla.Esperar(30)
            f.Close()
        End Sub)
        Lista.RadMenuItem1.PerformClick()
        Dim Id = CInt(Pantalla.Sql("select ID from Provider where Code_Provider='PRV8'").Rows(0)(0))
        Assert.Equal("CAI-8-XYZ", Pantalla.Sql("select CAI from Provider_DataCAI where ID_Proveedor=" & Id).Rows(0)(0))
        Assert.Equal(1, Pantalla.Sql("select ID from Provider_DataExtra where Code_Provider='PRV8' and Name_Provider='Ana Ocho' and Phone_Provider='2222-8888'").Rows.Count)
        Assert.Equal(1, Pantalla.Sql("select ID from Provider_DataExtra where Code_Provider='PRV8' and Name_Provider='Luis Ocho' and Phone_Provider='3333-8888'").Rows.Count)

        ' Ver Detalle shows the saved supplier with its CAI range.
        Lista.RadMenuItem4.PerformClick()
        Pantalla.Elegir(Lista.RadGridView1, 1, "PRV8")
        Dim Visto As String = ""
        Pantalla.AlAbrir("", Sub(f)
            Dim Detalle = CType(f.Controls(0), Add_Provider)
            ' Captures the company name and the number of CAI rows, which must be the single range
            ' saved above.
            Visto = Detalle.Empresa.Text & "/" & Detalle.RadGridView1.Rows.Count
            f.Close()
        End Sub)
        Lista.RadMenuItem2.PerformClick()
        Assert.Equal("Distribuidora Ocho/1", Visto)
    End Sub

    <Fact>
    Public Sub ProductoNuevoSeBuscaYSuCostoPorProveedorSeCambia()
        Pantalla.Entrar()
        Pantalla.Sql("insert into Provider (Code_Provider, Name_Provider, Company, Type_Prov) values ('PRV81', 'Luis', 'Costos Ocho', 1)")
        Dim Productos = CType(Pantalla.Abrir("Productos"), View_Product)
        Productos.Codigo.Text = "8102"
        Productos.Descripcion.Text = "Tornillo Ocho"
        Productos.Precio.Text = "23"
        Productos.Costo.Text = "10"
        ' The supplier is picked by its company name as displayed, not by its code.
        Productos.Proveedor.SelectedIndex = Productos.Proveedor.FindStringExact("Costos Ocho")
        Productos.RadMenuItem2.PerformClick()
        ' The price typed in is stored as UNV on the active product.
        Assert.Equal(23D, CDec(Pantalla.Sql("select UNV from Part_Definition where Cod_Product='8102' and Status=1").Rows(0)(0)))

        ' Buscar: the pick of BuscarProducto comes back to this screen.
        Productos.RadMenuItem1.PerformClick()
        Pantalla.AlAbrir("BuscarProducto", Sub(f)
            Dim Buscar = CType(f, BuscarProducto)
            Buscar.TextBox1.Text = "Tornillo Ocho"
            Pantalla.Tecla(Buscar.TextBox1, Keys.Enter)
            Buscar.GridView1.FocusedRowHandle = 0
            Buscar.RadMenuItem1.PerformClick()
        End Sub)
        Productos.RadMenuItem3.PerformClick()
        ' A product loaded from the search shows its code read-only, so the key cannot be changed.
        Assert.Equal({"8102", "Tornillo Ocho", "True"}, {Productos.Codigo.Text, Productos.Descripcion.Text, Productos.Codigo.ReadOnly.ToString})

        ' Its cost from that supplier is changed in LogProvider.
        Pantalla.AlAbrir("LogProvider", Sub(f)
            Dim Costos = CType(f, LogProvider)
            ' The first cost row is selected and double-clicked to load it for editing before the
            ' new cost is typed.
            Costos.RadGridView1.CurrentRow = Costos.RadGridView1.Rows(0)
            Pantalla.Evento(Costos.RadGridView1, "OnDoubleClick", EventArgs.Empty)
            Costos.TextBox2.Text = "12.75"
            Costos.RadMenuItem1.PerformClick()
            f.Close()
        End Sub)
        Productos.RadMenuItem4.PerformClick()
        Assert.Equal(12.75D, CDec(Pantalla.Sql("select CostProduct from CostLogProvider where Part='8102'").Rows(0)(0)))
    End Sub

    ''' <summary>
    ''' Sums Quantity over every stock row of the serial, so stock split across rows or locations
    ''' counts as one total.
    ''' </summary>
    Private Shared Function Cantidad(ByVal Serial As Integer) As Integer
        Return CInt(Pantalla.Sql("select sum(Quantity) from Object where Serial=" & Serial).Rows(0)(0))
    End Function

    <Fact>
    Public Sub RebajarYSumarInventario()
        Pantalla.Entrar()
        Pantalla.Sql("insert into Object (Serial, Part, Location, Quantity) values (8201, '8201', 'B8', 10)
            insert into Audit_trial (Serial, Part, To_From, Description, Quantity, Users) values (8201, '8201', 'B8', 'Ingreso', 10, '1')")
        Dim Ajuste = CType(Pantalla.Abrir("Ajustar Inventario"), Adjust_Inventory)
        Ajuste.ComboBox1.SelectedIndex = Ajuste.ComboBox1.FindStringExact("8201")
        Ajuste.Qty.Text = "3"
        Pantalla.Tecla(Ajuste.Qty, Keys.Enter)
        Ajuste.Razon.Text = "Dañado ocho"
        Pantalla.Respuesta = DialogResult.Yes
        Ajuste.RadMenuItem1.PerformClick()
        ' Removing 3 of 10 leaves 7.
        Assert.Equal(7, Cantidad(8201))
        ' The audit row for the reason holds 7, the quantity left, not the 3 removed.
        Assert.Equal(7, CInt(Pantalla.Sql("select Quantity from Audit_trial where Serial=8201 and Description='Dañado ocho'").Rows(0)(0)))

        Ajuste.RadTextBox2.Text = "8201"
        Pantalla.Tecla(Ajuste.RadTextBox2, Keys.Enter)
        Ajuste.RadGridView1.CurrentRow = Ajuste.RadGridView1.Rows(0)
        Ajuste.RadTextBox1.Text = "5"
        Ajuste.RadMenuItem2.PerformClick()
        ' Adding 5 to the remaining 7 gives 12.
        Assert.Equal(12, Cantidad(8201))
    End Sub

    <Fact>
    Public Sub CambiarCantidadDeUnSerialConEspera()
        Pantalla.Entrar()
        Pantalla.Sql("insert into Part_Definition (Cod_Product, Description, UNV) values ('8202', 'Cable Ocho', 50)
            insert into Object (Serial, Part, Location, Description, Quantity) values (8202, '8202', 'B8', 'Cable Ocho', 9)")
        Dim Cambio = CType(Pantalla.Abrir("Cambiar Inventario"), CambiarInventario)
        ' A code typed with letters is refused with a message.
        Cambio.txtSerial.Text = "82O2"
        Pantalla.Tecla(Cambio.txtSerial, Keys.Enter)
        Assert.Contains(Pantalla.Mensajes, Function(m) m.Contains("no Existe"))
        Cambio.txtSerial.Text = "8202"
        Pantalla.Tecla(Cambio.txtSerial, Keys.Enter)
        Assert.Equal("Cable Ocho", Cambio.lblNombre.Text)
        Cambio.Quantity.Text = "40"
        Pantalla.Respuesta = DialogResult.Yes
        Cambio.RadMenuItem2.PerformClick()
        Assert.Equal(40, Cantidad(8202))
        Assert.Contains("Cambio fue aplicado, de forma exitosa.", Pantalla.Mensajes)
        ' No wait form may stay open after the change finishes.
        Assert.Empty(Application.OpenForms.OfType(Of WaitFormPOSTrax))
    End Sub

    <Fact>
    Public Sub VerInventarioPorProductoYUbicacion()
        Pantalla.Entrar()
        Pantalla.Sql("insert into Part_Definition (Cod_Product, Description, UNV) values ('8203', 'Foco Ocho', 20)
            insert into Object (Serial, Part, Location, Quantity) values (8203, '8203', 'B8', 5)
            insert into Object (Serial, Part, Location, Quantity) values (8203, '8203', 'B8', 3)
            insert into Object (Serial, Part, Location, Quantity) values (8203, '8203', 'T8', 2)")
        Dim Consulta = CType(Pantalla.Abrir("Ver Inventario"), ObjectQuery)
        Consulta.RadTextBox1.Text = "Foco Ocho"
        Pantalla.Tecla(Consulta.RadTextBox1, Keys.Enter)
        ' Rows are grouped by location, so the two B8 rows of 5 and 3 show as 8, next to T8 with
        ' 2.
        Assert.Equal({"B8=8", "T8=2"}, Consulta.RadGridView1.Rows.Select(Function(r) r.Cells(2).Value.ToString & "=" & r.Cells(3).Value.ToString))
    End Sub

    <Fact>
    Public Sub CrearKitYVerloEnLaListaDeKits()
        Pantalla.Entrar()
        Pantalla.Sql("insert into Part_Definition (Cod_Product, Description, UNV) values ('8204', 'Llanta Ocho', 80), ('8205', 'Rin Ocho', 60), ('8206', 'Valvula Ocho', 5)")
        Dim Kit = CType(Pantalla.Abrir("Generar Kits"), GenerateKit)
        Kit.ComboBox1.Text = "KIT8"
        Kit.RadButton3.PerformClick()
        Kit.TextBox1.Text = "820"
        Pantalla.Tecla(Kit.TextBox1, Keys.Enter)
        ' Every found part is ticked in column 2, and RadButton1 moves the ticked parts into the
        ' kit.
        For Each Parte As DataGridViewRow In Kit.DataGridView1.Rows
            Parte.Cells(2).Value = True
        Next
        Kit.RadButton1.PerformClick()
        ' Two parts ticked in the kit go back with "<<".
        For Each Parte As DataGridViewRow In Kit.DataGridView2.Rows
            ' Every kit part except "Llanta Ocho" is ticked in column 3, so "<<" takes them back
            ' out and leaves only the tyre.
            Parte.Cells(3).Value = CStr(Parte.Cells(2).Value) <> "Llanta Ocho"
        Next
        Kit.RadButton2.PerformClick()
        ' Moving parts back must not raise any message.
        Assert.Empty(Pantalla.Mensajes)
        Kit.RadMenuItem1.PerformClick()
        Dim Partes = Pantalla.Sql("select Part_KitSon, Status from Part_Kits where Part_KitFather='KIT8'")
        ' Only the remaining part is stored for KIT8, and it is active.
        Assert.Equal({"Llanta Ocho=1"}, Partes.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString & "=" & r(1).ToString))

        ' The quotation screen's "Factura con Kit" shows the kits.
        Dim Kits As New List(Of String)
        Pantalla.AlAbrir("ViewAllKits", Sub(f)
            Kits.AddRange(CType(f, ViewAllKits).RadGridView1.Rows.Select(Function(r) r.Cells(0).Value.ToString & "/" & r.Cells(1).Value.ToString))
            f.Close()
        End Sub)
        ' The quotation control is hosted in a throwaway form and shown, so that ticking CheckBox1
        ' opens the kit list handled above. Using disposes both at the end.
        Using Host As New Form, Cotizacion As New Create_Quotation__New
            Host.Controls.Add(Cotizacion)
            Host.Show()
            Cotizacion.CheckBox1.Checked = True
        End Using
        Assert.Contains("KIT8/Llanta Ocho", Kits)
    End Sub

    ' A client's wholesale price is saved, changed by a second save and removed.
    <Fact>
    Public Sub PrecioMayoristaSeGuardaCambiaYQuita()
        Pantalla.Entrar()
        Pantalla.Sql("insert into Part_Definition (Cod_Product, Description, UNV) values ('8207', 'Tuerca Ocho', 12)
            insert into Cliente (Cod_Client, Name, Status, IdBusiness) values ('HN-M8', 'Mayorista Ocho', 1, 1)")
        Dim Precios = CType(Pantalla.Abrir("Precios Mayoristas"), AddDetailMayoreo)
        Precios.ComboBox1.SelectedValue = CInt(Pantalla.Sql("select ID from Cliente where Cod_Client='HN-M8'").Rows(0)(0))
        Precios.txtCodigo.Text = "8207"
        ' Saving 10 and then 9.5 for the same client and code must leave one row with the later
        ' price.
        For Each Precio In {"10", "9.5"}
            Precios.txtPrecio.Text = Precio
            Precios.RadMenuItem2.PerformClick()
        Next
        ' Invariant culture keeps the decimal point as a dot whatever the machine's locale.
        Assert.Equal({"8207=9.50"}, Precios.RadGridView1.Rows.Select(Function(r) r.Cells("Codigo").Value.ToString & "=" & CDec(r.Cells("Precio").Value).ToString(Globalization.CultureInfo.InvariantCulture)))
        Precios.RadGridView1.CurrentRow = Precios.RadGridView1.Rows(0)
        ' Removing the selected row must leave the client's list empty.
        Precios.RadMenuItem3.PerformClick()
        Assert.Equal(0, Precios.RadGridView1.Rows.Count)
    End Sub
End Class
