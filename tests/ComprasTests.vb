Imports MIBENIA
Imports Telerik.WinControls.UI

' Purchases, delivery receipts, supplier quotations and transfers (jobs 36-43, 76-78), opened from
' the main window's options as the user does.
Public Class ComprasTests
    ''' <summary>
    ''' Shortcut to the project's My.Forms collection, where each form property returns that form's
    ''' default instance and creates it on first access; the tests reach forms opened by menu clicks
    ''' through it.
    ''' </summary>
    Private Shared ReadOnly Property F As MIBENIA.My.MyProject.MyForms
        Get
            Return MIBENIA.My.MyProject.Forms
        End Get
    End Property

    Private Shared Function Reporte() As String
        ' The viewer's text is read before the viewer is closed, so each call returns the report
        ' raised by the step just before it. The tests match the report file name and its
        ' parameter values in that text.
        Dim Texto = F.RportViwer.CrystalReportViewer1.Text
        F.RportViwer.Close()
        Return Texto
    End Function

    ' Opens Add_Purchase from the purchase-order log with its "Nueva Orden" or "Ingreso por Plantilla".
    Private Shared Function Compra(ByVal Plantilla As Boolean) As Add_Purchase
        Pantalla.Abrir("Ordenes de Compra")
        ' The "Ingreso por Plantilla" menu item is RadMenuItem2 and the "Nueva Orden" item is
        ' RadMenuItem1.
        Dim Opcion = If(Plantilla, F.Ver_LogPurchase.RadMenuItem2, F.Ver_LogPurchase.RadMenuItem1)
        Opcion.PerformClick()
        ' The log is closed only after the click, and the wait comes before the new screen is
        ' read. The purchase screen is taken as the first control hosted in Container.Panel1.
        F.Ver_LogPurchase.Close()
        Pantalla.Esperar()
        Return CType(F.Container.Panel1.Controls(0), Add_Purchase)
    End Function

    <Fact>
    Public Sub CompraManualSeGuardaDesdeOrdenesDeCompra()
        Pantalla.Entrar()
        ' The supplier is inserted with code PV36 so the screen can select it by value, and so the
        ' saved header can be found by that code.
        Pantalla.Sql("insert into Provider (Code_Provider, Name_Provider, Company, Phone, Status) values ('PV36', 'Ana Prov', 'Prov 36', '2222', 1)")
        Dim Compra = ComprasTests.Compra(False)
        Compra.Proveedor.SelectedValue = "PV36"
        ' Each line is typed into the row the grid's "Click here to add a new row" strip adds.
        Dim Celdas = Compra.RadGridView1.Controls.OfType(Of DataGridView).First
        ' Each triple is part, quantity and unit price, written to grid columns 2 to 4. The index
        ' Columna - 2 maps column 2 to element 0.
        For Each Linea In {({"91036", "3", "12.5"}), ({"91037", "2", "10"})}
            Dim Tira = Compra.RadGridView1.Controls.OfType(Of Label).First(Function(l) l.Text = "Click here to add a new row")
            Pantalla.Evento(Tira, "OnClick", EventArgs.Empty)
            For Columna = 2 To 4
                Pantalla.Escribir(Celdas, Columna, Linea(Columna - 2))
            Next
        Next
        ' Enter commits the last typed cell, so the totals below include the second line.
        Pantalla.Tecla(Celdas, Keys.Enter)
        ' 3 × 12.5 + 2 × 10 gives a subtotal of 57.5. A 15% tax on that is 8.625, and 57.5 + 8.625
        ' gives a total of 66.125.
        Assert.Equal({57.5D, 8.625D, 66.125D}, {CDec(Compra.subtotal.Text), CDec(Compra.impuesto.Text), CDec(Compra.total.Text)})
        ' The order number is read before saving, because both the success message and the
        ' database checks are keyed on it.
        Dim Orden = Compra.OrdenN.Text
        ' The Yes answer is set before the save click, since the save is expected to ask for
        ' confirmation first.
        Pantalla.Respuesta = DialogResult.Yes
        Compra.RadMenuItem1.PerformClick()
        Assert.Contains("Compra fue creada Exitosamente con Numero:" & Orden, Pantalla.Mensajes)
        ' The header stores the supplier's name as looked up from code PV36, not as typed.
        Assert.Equal("Ana Prov", Pantalla.Sql("select name_provider from Purchase_Header where Code_Provider='PV36' and Purchase_Code='" & Orden & "'").Rows(0)(0))
        Assert.Equal(3, CInt(Pantalla.Sql("select Qty from Purchase_Details where Part='91036' and Purchase_Code='" & Orden & "'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub PlantillaExigeSubirArchivoAntesDeSalvar()
        Dim Compra = ComprasTests.Compra(True)
        ' In template mode the grid is hidden and RadMenuItem3 is enabled. Saving straight away,
        ' with no file uploaded, must stop with the message checked below.
        Assert.False(Compra.RadGridView1.Visible)
        Assert.True(Compra.RadMenuItem3.Enabled)
        Compra.RadMenuItem1.PerformClick()
        Assert.Contains("Es necesario subir plantilla para proceder con ingreso", Pantalla.Mensajes)
    End Sub

    <Fact>
    Public Sub OrdenesDeCompraSeListanEImprimen()
        Pantalla.Entrar()
        ' Both inserts go in one batch: a saved header and one detail line of 2 units at 5.
        Pantalla.Sql("insert into Purchase_Header (Purchase_Code, Code_Provider, name_provider, Save_Complete) values ('3838', 'PV38', 'Luis', 1)
                      insert into Purchase_Details (Purchase_Code, Part, Qty, Precie, Sva_Complete) values ('3838', '91038', 2, 5, 1)")
        Pantalla.Abrir("Ordenes de Compra")
        Dim Log = F.Ver_LogPurchase
        Dim Fila = Log.RadGridView1.Rows.First(Function(r) CStr(r.Cells(0).Value) = "3838")
        ' The log's Total column is Qty × Precie, so 2 × 5 gives 10.
        Assert.Equal(10D, CDec(Fila.Cells("Total").Value))
        Log.RadGridView1.CurrentRow = Fila
        Log.RadMenuItem3.PerformClick()
        Log.Close()
        ' The pattern spans line breaks, because the report file name and the parameter line
        ' appear separately in the viewer text.
        Assert.Matches("Report_Purchase\.rpt(.|\n)*@Parm = 3838", Reporte())
    End Sub

    ''' <summary>
    ''' This helper logs in, stores a saved purchase order under the given code and opens the
    ''' delivery receipt screen with that order selected. It returns the screen so each test can go
    ''' on from there.
    ''' </summary>
    Private Shared Function ComprobanteDeOrden(ByVal Orden As String) As Comprobante_Entrega
        Pantalla.Entrar()
        Pantalla.Sql("insert into Purchase_Header (Purchase_Code, Code_Provider, Save_Complete) values ('" & Orden & "', 'PV39', 1)")
        Dim Pantalla_ = CType(Pantalla.Abrir("Comprobante de Entrega"), Comprobante_Entrega)
        Pantalla_.OrdenCompra.SelectedValue = Orden
        Return Pantalla_
    End Function

    <Fact>
    Public Sub ComprobanteDeEntregaSeGeneraParaLaOrden()
        Dim Comprobante = ComprobanteDeOrden("3939")
        ' The receipt number shown before saving is the ID_Delivery the saved row must carry.
        Dim Numero = Comprobante.Entrega.Text
        Comprobante.Nombre.Text = "Bodega Central"
        Comprobante.Direccion.Text = "Calle 1"
        Comprobante.Atencion.Text = "Marta"
        Comprobante.Vendedor.SelectedValue = 1
        Comprobante.RadMenuItem1.PerformClick()
        Assert.Contains("Numero de Orden de Compra, Asignado Correctamente Proceder a Generar", Pantalla.Mensajes)
        Assert.Equal("Bodega Central", Pantalla.Sql("select Nombre from Delivery_Receipt where Purchase_Code='3939' and ID_Delivery=" & Numero).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ComprobanteDeEntregaSeImprimeYSeConsulta()
        Dim Comprobante = ComprobanteDeOrden("4040")
        ' A receipt with ID 940 is stored directly for order 4040, so printing and the later
        ' lookup have a known row.
        Pantalla.Sql("insert into Delivery_Receipt (ID_Delivery, Nombre, Purchase_Code, Seller) values (940, 'Recibe 40', '4040', 1)")
        Comprobante.RadMenuItem3.PerformClick()
        Pantalla.Esperar()
        ' The report parameter named Delivery carries the purchase order code 4040, not the
        ' receipt ID.
        Assert.Matches("Delivery_Receiot\.rpt(.|\n)*Delivery = 4040", Reporte())

        Comprobante.RadMenuItem2.PerformClick()
        Pantalla.Esperar()
        Dim Vista = F.FormGeneral_
        Dim Oc = Vista.View_OC1.DataGridView1
        ' Clicking order 4040 in the order list fills the right-hand grid with its receipts. Only
        ' the one inserted above, "Recibe 40", is expected.
        Pantalla.Clic(Oc, Oc.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "4040").Index, "OnCellClick")
        Dim Recibos = Vista.RadGridView1.Rows.Select(Function(r) CStr(r.Cells("Nombre").Value)).ToList
        Vista.Close()
        Assert.Equal({"Recibe 40"}, Recibos)
    End Sub

    <Fact>
    Public Sub FacturaRecibeYAnulaSuComprobante()
        Pantalla.Entrar()
        ' An invoice (Shipper 4242) for one unit of a stocked product gives the list a row with no
        ' receipt yet.
        Pantalla.Sql("insert into Part_Definition (Cod_Product, Description) values ('91042', 'Silla')
                      insert into Object (Serial, Part, Location, Quantity) values (91042, '91042', 'B42', 1)
                      insert into Shipper (N_Shipper, Type_Shipper, Name, Address, Seller, Serial_Product, Quantity) values (4242, 0, 'Cliente 42', 'Col. Centro', 1, 91042, 1)")
        Dim Lista = CType(Pantalla.Abrir("Comprobantes por Factura"), List_ComprobanteEntrega)
        Lista.ComboBox1.Text = "NFactura"
        Lista.RadTextBox1.Text = "4242"
        Pantalla.Tecla(Lista.RadTextBox1, Keys.Enter)
        Assert.Equal("No", Lista.RadGridView1.Rows(0).Cells("Existe Comprobante").Value)
        ' Creating the receipt from the invoice flips "Existe Comprobante" to "Si". The receipt is
        ' stored with the invoice number in Purchase_Code and the invoice's address.
        Lista.RadMenuItem2.PerformClick()
        Assert.Equal("Si", Lista.RadGridView1.Rows(0).Cells("Existe Comprobante").Value)
        Assert.Equal("Col. Centro", Pantalla.Sql("select Address from Delivery_Receipt where Purchase_Code='4242' and Nombre='Cliente 42'").Rows(0)(0))
        ' The Yes answer is set before the cancel, which is expected to ask for confirmation.
        ' Afterwards the flag goes back to "No".
        Pantalla.Respuesta = DialogResult.Yes
        Lista.RadMenuItem3.PerformClick()
        Assert.Equal("No", Lista.RadGridView1.Rows(0).Cells("Existe Comprobante").Value)
        ' A search that matches nothing leaves the list empty.
        Lista.RadTextBox1.Text = "4242999"
        Pantalla.Tecla(Lista.RadTextBox1, Keys.Enter)
        Assert.Equal(0, Lista.RadGridView1.Rows.Count)
    End Sub

    <Fact>
    Public Sub CotizacionDeProveedorSeVeYSeImprime()
        Pantalla.Entrar()
        Pantalla.Sql("insert into Quotation_Header_Provider (quotation_provider, cod_provider, name_provider, users, Status) values (94343, 'PV43', 'Prov 43', 1, 0)
                      insert into Quotation_Details_Provider (ID_ProviderQuotation, Part, Qty, Precie) values (94343, 'Tornillos', 100, 1.5)")
        Dim Cotizacion = CType(Pantalla.Abrir("Cotizaciones de Proveedor"), QuotationforProvider)
        Assert.Equal("Tornillos", Cotizacion.RadGridView1.Rows(0).Cells("Part").Value)
        ' The title ends with the quotation number and the supplier name, joined by " - ".
        Assert.EndsWith("94343 - Prov 43", Cotizacion.Title_Name1.LblTituloVenta.Text)
        Cotizacion.RadMenuItem1.PerformClick()
        Pantalla.Esperar()
        Assert.Contains("@Cotizacion = 94343", Reporte())

        ' The supplier quotations list ("Envios") prints the chosen one too.
        Dim Lista = CType(Pantalla.Abrir("Envios"), ListViewShipper)
        ' The grid must start at or below the menu's bottom edge, so the menu does not cover any
        ' rows.
        Assert.True(Lista.RadGridView1.Top >= Lista.RadMenu1.Bottom)
        Lista.RadGridView1.CurrentRow = Lista.RadGridView1.Rows.First(Function(r) CStr(r.Cells("NCotizacion").Value) = "94343")
        Lista.RadMenuButtonItem1.PerformClick()
        Pantalla.Esperar()
        Assert.Contains("@Cotizacion = 94343", Reporte())
    End Sub

    ' Company 1's locations 97601 and 97602, and company "Norte 76" whose location 97601 has the
    ' same code, as each company numbers its own; returns Norte 76's ID.
    Private Shared Function Ubicaciones() As Integer
        ' Setup only runs when location 97602 is missing, so the three transfer tests can call
        ' this in any order and share one data set. Norte 76's ID is looked up on every call.
        If Pantalla.Sql("select * from Location where Code='97602'").Rows.Count = 0 Then
            Pantalla.Sql("insert into Part_Definition (Cod_Product, Description, IDBusiness, Status) values ('91076', 'Mesa', 1, 1)
                          insert into Location (Code, Description, IDBusiness) values ('97601', 'Bodega 76', 1)
                          insert into Location (Code, Description, IDBusiness) values ('97602', 'Tienda 76', 1)
                          insert into Business (ShortName, Business_Name, Status) values ('Norte 76', 'Norte 76', 1)
                          insert into Location (Code, Description, IDBusiness) select '97601', 'Bodega Norte 76', ID from Business where ShortName='Norte 76'")
        End If
        Return CInt(Pantalla.Sql("select ID from Business where ShortName='Norte 76'").Rows(0)(0))
    End Function

    <Fact>
    Public Sub OrdenesDeTransferenciaSeListanYReimprimen()
        Pantalla.Entrar()
        Dim Norte = Ubicaciones()
        Pantalla.Sql("insert into TansferenciaOrden (Norden, Comentario, Idbusiness, IdbusinessOrigen, Codigo, Cantidad, Origen, Ubicacion, Status_Transfer) values (761, 'Orden 761', " & Norte & ", 1, '91076', 1, '97601', '97601', 1)")
        Dim Log = CType(Pantalla.Abrir("Ordenes de Transferencia"), LogTransfers)
        ' The order row is found by its Norden, 761, in the first cell.
        Log.RadGridView1.CurrentRow = Log.RadGridView1.Rows.First(Function(r) CInt(r.Cells(0).Value) = 761)
        Assert.Equal("Orden 761", Log.RadGridView1.CurrentRow.Cells("Comentario").Value)
        Log.RadMenuItem1.PerformClick()
        ' From each pipe-separated report line, fields 7 to 9 are kept: quantity, origin location
        ' name and destination location name.
        Dim Lineas = Pantalla.Reporte("OrderTransfer").Select(Function(f) String.Join("|", f.Split("|"c).Skip(6).Take(3)))
        ' Both ends use code 97601, yet the origin shows company 1's "Bodega 76" and the
        ' destination shows Norte 76's "Bodega Norte 76". This shows each location is resolved
        ' within its own company.
        Assert.Equal({"1|Bodega 76|Bodega Norte 76"}, Lineas)
    End Sub

    ' From company 1's 97601 to Norte 76's 97601: two lines, one order with one date, listed once
    ' among the pending transfers.
    <Fact>
    Public Sub OrdenDeTransferenciaSeCreaDesdeElHistorico()
        Pantalla.Entrar()
        Dim Norte = Ubicaciones()
        Dim Log = CType(Pantalla.Abrir("Ordenes de Transferencia"), LogTransfers)
        Log.RadMenuItem2.PerformClick()
        Pantalla.Esperar()
        ' The new-order screen is nested one level deeper than the purchase screen, as the first
        ' child of Container.Panel1's first control.
        Dim Nueva = CType(F.Container.Panel1.Controls(0).Controls(0), Transfercias_Proceso_Completar)
        Nueva.cboUbicacionOrigen.SelectedValue = "97601"
        Nueva.cboEmpresaDestino.SelectedValue = Norte
        ' Setting SelectedValue in code is not a user commit, so the commit event is raised by
        ' hand. That way its handler runs before the destination location is chosen.
        Pantalla.Evento(Nueva.cboEmpresaDestino, "OnSelectionChangeCommitted", EventArgs.Empty)
        Nueva.cboUbicacionDestino.SelectedValue = "97601"
        For Each Cantidad In {"4", "1"}
            ' The handler is registered before each click on RadMenuItem3, which opens the line
            ' dialog. It fills in code 91076 and this pass's quantity, 4 and then 1.
            Pantalla.AlAbrir("ShowDialoGeneral", Sub(f)
                                                     Dim Linea = CType(f, ShowDialoGeneral).Transfer_Object1
                                                     Linea.Codigo.Text = "91076"
                                                     Linea.Cantidad.Text = Cantidad
                                                     Linea.RadButton2.PerformClick()
                                                 End Sub)
            Nueva.RadMenuItem3.PerformClick()
        Next
        Assert.Equal("Mesa", Nueva.RadGridView1.Rows(0).Cells("Producto").Value)
        Nueva.RadMenuItem2.PerformClick()
        ' The comment filter matches the text built from company and location names. Ordering by
        ' ID keeps the rows in entry order.
        Dim Orden = Pantalla.Sql("select Cantidad, Status_Transfer, IdbusinessOrigen, Idbusiness, Norden, FechaOrden from TansferenciaOrden where Origen='97601' and Ubicacion='97601' and Codigo='91076' and Comentario like 'De MIBENIA / Bodega 76 a Norte 76 / Bodega Norte 76%' order by ID")
        ' The first four columns are Cantidad, Status_Transfer, IdbusinessOrigen and Idbusiness.
        ' This gives "4:0:1:Norte" and then "1:0:1:Norte": both lines are pending (status 0) and
        ' go from company 1 to Norte 76.
        Assert.Equal({"4:0:1:" & Norte, "1:0:1:" & Norte}, Orden.Rows.Cast(Of DataRow).Select(Function(r) String.Join(":", r.ItemArray.Take(4))))
        Assert.Equal(Orden.Rows(0)("FechaOrden"), Orden.Rows(1)("FechaOrden"))
        Dim Pendientes = CType(Pantalla.Abrir("Transferencias Pendientes"), Transferencias_Proceso)
        ' Both lines share one Norden, so the pending list must show that order exactly once.
        Assert.Single(Pendientes.RadGridView1.Rows, Function(r) CInt(r.Cells(0).Value) = CInt(Orden.Rows(0)("Norden")))
    End Sub

    <Fact>
    Public Sub TransferenciaPendienteSeCompletaMoviendoInventario()
        Pantalla.Entrar()
        Dim Norte = Ubicaciones()
        ' Pending order 783 asks to move 5 units, while company 1's 97601 starts empty, so the
        ' first attempt must fail.
        Pantalla.Sql("insert into TansferenciaOrden (Norden, Comentario, Idbusiness, IdbusinessOrigen, Codigo, Cantidad, Origen, Ubicacion, Status_Transfer) values (783, 'Pendiente 783', " & Norte & ", 1, '91076', 5, '97601', '97601', 0)")
        Dim Recibo = CType(Pantalla.Abrir("Recibir Productos"), Receiving_Production)
        Recibo.cboUbicacion.SelectedValue = "97601"
        Recibo.Codigo.Text = "91076"
        Recibo.Cantidad.Text = "3"
        ' Only 3 units are received at first, which is less than the 5 the order moves.
        Recibo.RadMenuItem2.PerformClick()

        Dim Pendientes = CType(Pantalla.Abrir("Transferencias Pendientes"), Transferencias_Proceso)
        Pantalla.Clic(Pendientes.RadGridView1.Controls.OfType(Of DataGridView).First, Pendientes.RadGridView1.Rows.First(Function(r) CInt(r.Cells(0).Value) = 783).Index)
        Dim Orden = CType(F.DisplayWindows.Panel1.Controls(0), Add_Transfers)
        ' With 3 units on hand against 5 ordered, completing is refused with the
        ' insufficient-stock message.
        Orden.RadMenuItem1.PerformClick()
        Assert.Contains("Inventario insuficiente del producto 91076 en la ubicación 97601", Pantalla.Mensajes)

        Recibo.Codigo.Text = "91076"
        Recibo.Cantidad.Text = "2"
        ' Receiving 2 more brings the stock to 5, exactly what the order needs, so the second
        ' attempt goes through.
        Recibo.RadMenuItem2.PerformClick()
        Pantalla.Respuesta = DialogResult.Yes
        Orden.RadMenuItem1.PerformClick()
        F.DisplayWindows.Close()
        Assert.Contains("Transferencia completada", Pantalla.Mensajes)
        Dim Stock = Pantalla.Sql("select idbusiness, Location, sum(Quantity) from Object where Serial=91076 group by idbusiness, Location order by idbusiness")
        ' All 5 units leave company 1 (sum 0, as 3 + 2 − 5) and land in Norte 76's 97601. The
        ' group by company keeps the two same-coded locations apart.
        Assert.Equal({"1:97601:0", Norte & ":97601:5"}, Stock.Rows.Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1) & ":" & CInt(r(2))))
        ' Completing the order sets its status from 0 to 1.
        Assert.Equal(1, CInt(Pantalla.Sql("select Status_Transfer from TansferenciaOrden where Norden=783").Rows(0)(0)))
    End Sub
End Class
