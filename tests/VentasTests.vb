Imports MIBENIA

' Sales jobs through their screens.
Public Class VentasTests
    ' Client HN-T9, product 9101 (115 with tax, 50 in the sales warehouse), CAI range, open register.
    Private Shared Function Datos() As String
        ' Logs in first, which runs Preparar and points the program's settings at the tests'
        ' database before any SQL here.
        Pantalla.Entrar()
        ' Client, product, CAI and open register are seeded only once per database, so every test
        ' reuses them and checks its own numbers rather than table totals.
        If Sql("select * from Cliente where Cod_Client='HN-T9'").Rows.Count = 0 Then
            ' Cai_Detail takes max(ID) of Cai_Header, the header inserted one statement before,
            ' with a Factura range of 1 to 99999999.
            Sql("insert into Cliente (Cod_Client, Name, Identidad, Type_Client, Status, IdBusiness, FormatPrinted, Email) values ('HN-T9', 'Cliente Nueve', '0801', 'Detalle', 1, 1, 0, 'c9@x.hn')
                 insert into Part_Definition (Cod_Product, Description, UNV, IVAQuote, Status, IDBusiness) values ('9101', 'Tornillo 9', 115, 15, 1, 1)
                 insert into Cai_Header (Cai, Date_Limit, Status, ID_Empire) values ('CAI-9', DATEADD(year,1,GETDATE()), 1, 1)
                 insert into Cai_Detail (ID_Cai_Header, Doc_Description, Cai_Begin, Cai_End, Status) select max(ID), 'Factura', 1, 99999999, 1 from Cai_Header
                 insert into CAJA.Apertura_Caja (Idempresa, Ncaja, Fecha, Monto, Usuario, Status) values (1, 90, GETDATE(), 100, 1, 1)")
            ' User 1 gets warehouse 99009 for company 1 only when no warehouse is assigned yet; an
            ' existing assignment is kept and used.
            If Sql("select * from bodegaventa where users=1 and empresa=1").Rows.Count = 0 Then Sql("insert into bodegaventa (users, empresa, Locacion) values (1, 1, '99009') insert into Location (Code, Description, IDBusiness, Area) values ('99009', 'Bodega Ventas 9', 1, 1)")
        End If
        Dim Bodega = Sql("select Locacion from bodegaventa where users=1 and empresa=1").Rows(0)(0).ToString
        ' Every call deletes each Object row of serial 9101, in any location, and puts 50 units in
        ' the sales warehouse, so each test starts with Stock() at 50 whatever earlier tests sold,
        ' voided or added.
        Sql("delete from Object where Serial=9101 insert into Object (Serial, Part, Location, Quantity, idbusiness) values (9101, '9101', '" & Bodega & "', 50, 1)")
        Return Bodega
    End Function

    Private Shared Function Pagado(ByVal F As Integer) As Decimal
        ' Sums every payment of the invoice; with none the sum is NULL, which CDec cannot convert,
        ' so it is called only after a payment.
        Return CDec(Pantalla.Valor("select sum(Value_Payment) from Payment_Shipper where N_shipper=" & F))
    End Function

    Private Shared Function Stock() As Decimal
        ' Counts serial 9101 across all locations and companies, so rows in T9X or for company 2
        ' change it too.
        Return CDec(Pantalla.Valor("select sum(Quantity) from Object where Serial=9101"))
    End Function

    ' A saved quotation of HN-T9 (Paypal 1 cash, 2 credit).
    Private Shared Function Cotizacion(ByVal Qty As Integer, Optional ByVal Paypal As Integer = 1) As Integer
        ' The next quotation number, reserved by raising N_Quotation in the same batch as the
        ' insert.
        Dim N = CInt(Pantalla.Valor("select N_Quotation from Parameters"))
        ' Each line copies the client's internal ID and name from Cliente.
        Sql("update Parameters set N_Quotation=N_Quotation+1
             insert into Quotation (NQuotation, ID_Client, idCliente, Serial_Product, Quantity, Status, ID_Business, Paypal, Seller, Users, Name_Client)
             select " & N & ", 'HN-T9', ID, 9101, " & Qty & ", 1, 1, " & Paypal & ", 1, '1', Name from Cliente where Cod_Client='HN-T9'")
        Return N
    End Function

    ' An invoice made from a quotation by the database's procedure.
    Private Shared Function Factura(ByVal Qty As Integer, Optional ByVal Paypal As Integer = 1) As Integer
        Dim N = Cotizacion(Qty, Paypal)
        ' @n only receives the output parameter; the invoice number is then read from Shipper
        ' instead.
        Sql("declare @n int exec SP_CreateQuotation_Shipper " & N & ", 1, @n out")
        Return CInt(Pantalla.Valor("select max(N_Shipper) from Shipper where ID_Quotation=" & N))
    End Function

    Private Shared Function Facturas(ByVal F As Integer) As ListViewQuotation1
        Dim Lista = CType(Pantalla.Abrir("Facturas"), ListViewQuotation1)
        ' Column 0 holds the invoice number; First throws when F is not listed.
        Pantalla.Elegir(Lista.RadGridView1, 0, F.ToString)
        Return Lista
    End Function

    ' The report shown is the document Numero's (every row names it) and a row holds Linea.
    Private Shared Sub Muestra(ByVal Nombre As String, ByVal Numero As Object, ByVal Linea As String)
        Dim Filas = Pantalla.Reporte(Nombre)
        ' Each row must contain the number as text, so every line of the preview belongs to that
        ' document.
        Assert.All(Filas, Sub(f) Assert.Contains(Numero.ToString, f))
        Assert.Contains(Filas, Function(f) f.Contains(Linea))
    End Sub

    ' Acts in a modal window when it opens, then closes it whatever happens.
    Private Shared Sub AlAbrir(ByVal Ventana As String, ByVal Accion As Action(Of Form))
        Pantalla.AlAbrir(Ventana, Sub(f)
            Try
                Accion(f)
            Finally
                ' Closing in Finally ends the modal window even when the action throws, so the
                ' call that opened it returns to the test.
                f.Close()
            End Try
        End Sub)
    End Sub

    ' An edited cell raises CellLeave while still editing, then CellParsing, as on Windows.
    Private Shared Sub Editar(ByVal Grid As DataGridView, ByVal Col As Integer, ByVal Valor As Object)
        Grid.CurrentCell = Grid.Rows(0).Cells(Col)
        Grid.BeginEdit(True)
        ' CellLeave is raised while the editor is still open and before the value is stored.
        Pantalla.Evento(Grid, "OnCellLeave", New DataGridViewCellEventArgs(Col, 0))
        Grid.Rows(0).Cells(Col).Value = Valor
        ' CellParsing gets the value and its own type, with a fresh style.
        Pantalla.Evento(Grid, "OnCellParsing", New DataGridViewCellParsingEventArgs(0, Col, Valor, Valor.GetType, New DataGridViewCellStyle))
    End Sub

    ' From ViewAllClient "Facturar", a product picked in BuscarProducto, its quantity (line and
    ' totals), a 5% discount stored as 5, "Salvar".
    <Fact>
    Public Sub CotizacionNuevaDesdeClientes()
        Datos()
        ' The next number before the screen saves: the new quotation must take N and leave N+1 in
        ' Parameters.
        Dim N = CInt(Pantalla.Valor("select N_Quotation from Parameters"))
        Dim Clientes = CType(Pantalla.Abrir("Clientes"), ViewAllClient)
        Pantalla.Elegir(Clientes.RadGridView1, 1, "HN-T9")
        ' Results are copied out of the callback and asserted after the window closes, on the
        ' test's own path.
        Dim Total = "", Desc = "", Cero = "", Quedan As Integer() = {}
        ' Kit 9190 has one part, 9109, with 0 units, so adding the kit must be refused.
        Sql("insert into Part_Definition (Cod_Product, Description, UNV, Is_Kit, Status, IDBusiness) values ('9190', 'Kit Nueve', 50, 1, 1, 1)
             insert into Part_Kits (Part_KitFather, Part_KitSon, Status) values ('9190', '9109', 1)
             insert into Object (Serial, Part, Location, Quantity, idbusiness) values (9109, '9109', 'T9X', 0, 1)")
        ' Registered before the container opens, so the product search picks 9101 whenever it
        ' shows.
        Pantalla.AlAbrir("BuscarProducto", Sub(f) CType(f, BuscarProducto).FunctionGetValueDoble_or_Click("9101"))
        AlAbrir("Contenedor_Create_Quotation_New", Sub(f)
            Dim Cot = CType(CType(f, Contenedor_Create_Quotation_New).Panel2.Controls(0), Create_Quotation__New)
            CType(f, Contenedor_Create_Quotation_New).RadMenuItem1.PerformClick()
            ' A line typed and removed alone leaves the totals at zero.
            Editar(Cot.DataGridView1, 2, "3")
            Cot.DataGridView2.Rows(0).Cells(0).Value = True
            Cot.RadMenuItem2.PerformClick()
            Cero = Cot.total.Text
            ' A kit whose part has no stock is refused.
            Cot.RadTextBox2.Text = "9190"
            ' Enter on the code box loads the kit; the quantity typed next triggers the refusal
            ' message checked later.
            Pantalla.Tecla(Cot.RadTextBox2, Keys.Enter)
            Editar(Cot.DataGridView1, 2, "1")
            Cot.RadTextBox2.Text = "9101"
            Pantalla.Tecla(Cot.RadTextBox2, Keys.Enter)
            ' Two of three lines typed are ticked and removed with "Borrar".
            For Each Cantidad In {"1", "2", "1"}
                Editar(Cot.DataGridView1, 2, Cantidad)
            Next
            For Each Linea As DataGridViewRow In Cot.DataGridView2.Rows
                ' Ticks exactly the lines with quantity 1, so removal leaves one line of 2.
                Linea.Cells(0).Value = CInt(Linea.Cells(4).Value) = 1
            Next
            Cot.RadMenuItem2.PerformClick()
            Quedan = Cot.DataGridView2.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(4).Value)).ToArray
            ' Two units at 115 each give the 230 expected.
            Total = Cot.total.Text
            ' Ticking column 8 applies the discount; the box is expected to show 10 while the
            ' saved Discount is 5.
            Editar(Cot.DataGridView2, 8, True)
            Desc = Cot.txtDescuento.Text
            Cot.Vendedor.SelectedValue = 1
            Cot.Pago.SelectedValue = 1
            Cot.RadMenuItem1.PerformClick()
        End Sub)
        ' The container is expected to open from this click; the callbacks run while it shows, and
        ' the asserts below follow its close.
        Clientes.RadMenuItem2.PerformClick()
        Assert.Equal({2}, Quedan)
        Assert.Equal(0D, CDec(Cero))
        Assert.Contains(Pantalla.Mensajes, Function(m) m.StartsWith("No se puede agregar el KIT:9190"))
        Assert.Equal(0, CInt(Pantalla.Valor("select count(*) from Quotation where Part_Product='9109'")))
        Assert.DoesNotContain(Pantalla.Mensajes, Function(m) m.StartsWith("Ocurrio"))
        Assert.Equal(230D, CDec(Total))
        Assert.Equal(10D, CDec(Desc))
        Dim Q = Sql("select Status, Quantity, Discount from Quotation where NQuotation=" & N).Rows(0)
        Assert.Equal({1D, 2D, 5D}, {CDec(Q(0)), CDec(Q(1)), CDec(Q(2))})
        Assert.Equal(N + 1, CInt(Pantalla.Valor("select N_Quotation from Parameters")))
    End Sub

    ' A quotation listed, printed, opened (closing unsaved keeps it), mailed, deleted.
    <Fact>
    Public Sub CotizacionListadaImpresaAbiertaEnviadaYBorrada()
        Datos()
        Dim N = Cotizacion(1)
        ' A second line, typed five seconds after the first: the quotation is listed once.
        Sql("update Quotation set DateQuotation=DATEADD(second,-5,DateQuotation) where NQuotation=" & N & "
             insert into Quotation (NQuotation, ID_Client, idCliente, Serial_Product, Quantity, Status, ID_Business, Paypal, Seller, Users, Name_Client)
             select NQuotation, ID_Client, idCliente, Serial_Product, 2, Status, ID_Business, Paypal, Seller, Users, Name_Client from Quotation where NQuotation=" & N)
        Dim Lista = CType(Pantalla.Abrir("Cotizaciones"), ListViewQuotation1)
        ' Single: the two lines of N must make one row in RadGridView2.
        Assert.Single(Lista.RadGridView2.Rows, Function(r) r.Cells(0).Value.ToString.Trim = N.ToString)
        Pantalla.Elegir(Lista.RadGridView2, 0, N.ToString)
        Lista.MenuPrintCoti.PerformClick()
        ' Tornillo 9|2| comes from the second line.
        Muestra("Cotizacion", N, "Tornillo 9|2|")
        Dim Lineas = 0
        ' Counts the lines loaded into the opened quotation; the wrapper then closes it without
        ' saving.
        AlAbrir("Contenedor_Create_Quotation_New", Sub(f) Lineas = CType(CType(f, Contenedor_Create_Quotation_New).Panel2.Controls(0), Create_Quotation__New).DataGridView2.Rows.Count)
        Dim v = Lista.RadGridView2.Controls.OfType(Of DataGridView).First
        Pantalla.Evento(v, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, v.CurrentRow.Index))
        Assert.Equal(2, Lineas)
        Assert.Equal(1D, CDec(Pantalla.Valor("select max(Status) from Quotation where NQuotation=" & N)))
        Lista.MenuCotiMail.PerformClick()
        Dim Correo = MIBENIA.My.MyProject.Forms.SendEmail
        ' Recipient and subject are filled from the client and the quotation number.
        Assert.Equal({"c9@x.hn", "Cotizacion " & N}, {Correo.txtPara.Text, Correo.txtAsunto.Text})
        Correo.Close()
        Lista.MenuAnularCoti.PerformClick()
        Assert.Equal(0D, CDec(Pantalla.Valor("select count(*) from Quotation where NQuotation=" & N)))
    End Sub

    ' A quotation invoiced with its stock, paid in cash and printed; a second payment is refused.
    <Fact>
    Public Sub CotizacionFacturadaYPagadaAlContado()
        Datos()
        Dim N = Cotizacion(3)
        Dim Lista = CType(Pantalla.Abrir("Cotizaciones"), ListViewQuotation1)
        Pantalla.Elegir(Lista.RadGridView2, 0, N.ToString)
        ' Registered before creating the invoice: the payment window is expected to open from that
        ' click and pays the whole total in cash.
        AlAbrir("Payments", Sub(w)
            Dim P = CType(w, Payments)
            P.cbTipoPago.Text = "Efectivo"
            P.CheckBox1.Checked = True
            P.txtCantidad.Text = P.txtTotal.Text
            P.RadMenuItem1.PerformClick()
        End Sub)
        Lista.MenuCrearFact.PerformClick()
        ' F is the invoice made from N.
        Dim F = CInt(Pantalla.Valor("select max(N_Shipper) from Shipper where ID_Quotation=" & N))
        ' 50 - 3 = 47 units left after invoicing.
        Assert.Equal(47D, Stock())
        ' 3 × 115 = 345 paid.
        Assert.Equal(345D, Pagado(F))
        Muestra("FDetalle", F, "|3|Tornillo 9|")
        ' More units than the sales warehouse holds: no invoice, and the list can be refreshed.
        Dim Mucha = Cotizacion(60, 2)
        ' Refreshes the list so the new quotation is there to pick; Elegir would throw otherwise.
        Lista.RadMenuItem1.PerformClick()
        Pantalla.Elegir(Lista.RadGridView2, 0, Mucha.ToString)
        Lista.MenuCrearFact.PerformClick()
        Assert.Equal(0, CInt(Pantalla.Valor("select count(*) from Shipper where ID_Quotation=" & Mucha)))
        ' Asserted before Facturas, whose Abrir runs Preparar and clears Mensajes.
        Assert.Contains(Pantalla.Mensajes, Function(m) m.Contains("mayor que el inventario"))
        Assert.True(Lista.RadMenuItem1.Enabled)
        Lista = Facturas(F)
        Assert.Equal("Pagada", Lista.RadGridView1.CurrentRow.Cells(9).Value)
        ' Enter searches the client's invoices in the dates shown.
        Lista.txtBuscarFactura.Text = "Nueve"
        Pantalla.Tecla(Lista.txtBuscarFactura, Keys.Enter)
        Assert.DoesNotContain(Pantalla.Mensajes, Function(m) m.StartsWith("No hay facturas"))
        Pantalla.Elegir(Lista.RadGridView1, 0, F.ToString)
        Lista.MenuPDFFact.PerformClick()
        Assert.Contains(Pantalla.Mensajes, Function(m) m.Contains("ya tiene Pago realizado"))
    End Sub

    ' Credit invoice: first partial payment, original, copy, quick view; a
    ' second payment that completes the total lets the invoice be printed.
    <Fact>
    Public Sub CreditoAbonadoImpresoYVisto()
        Datos()
        ' One unit on credit, 115 to pay.
        Dim F = Factura(1, 2)
        Dim Lista = Facturas(F)
        Lista.RadMenuItem4.PerformClick()
        ' Payments is shown without blocking the click, so it is taken from OpenForms.
        Dim P = Application.OpenForms.OfType(Of Payments).Last
        P.cbTipoPago.Text = "Efectivo"
        P.txtCantidad.Text = "50"
        P.RadMenuItem1.PerformClick()
        Assert.Equal(50D, CDec(P.txtDiferencia.Text))
        P.Close()
        Assert.Equal(50D, Pagado(F))
        Lista.MenuPrintFacOriginal.PerformClick()
        ' The original print sets PrintCopie to 1, and the copy below is expected to set it back
        ' to 0.
        Assert.Equal(1D, CDec(Pantalla.Valor("select max(PrintCopie) from Shipper where N_Shipper=" & F)))
        AlAbrir("RportViwer", Sub(w) w.Close())
        Lista.MenuPrintFactCopia.PerformClick()
        MIBENIA.My.MyProject.Forms.RportViwer.Dispose()
        Assert.Equal(0D, CDec(Pantalla.Valor("select max(PrintCopie) from Shipper where N_Shipper=" & F)))
        Lista.RadMenuItem2.PerformClick()
        Assert.EndsWith(F.ToString, MIBENIA.My.MyProject.Forms.ViewShipper.txtFactura.Text)
        MIBENIA.My.MyProject.Forms.ViewShipper.Close()
        Lista.RadMenuItem4.PerformClick()
        P = Application.OpenForms.OfType(Of Payments).Last
        P.cbTipoPago.Text = "Efectivo"
        ' 50 + 65 = 115 completes the invoice, which enables RadMenuItem3 for printing.
        P.txtCantidad.Text = "65"
        P.RadMenuItem1.PerformClick()
        Assert.True(P.RadMenuItem3.Enabled)
        P.Close()
    End Sub

    ' Voiding returns the stock; both voided lists show the invoice.
    <Fact>
    Public Sub FacturaAnuladaDevuelveInventario()
        Datos()
        ' Four units: 50 - 4 = 46.
        Dim F = Factura(4)
        Assert.Equal(46D, Stock())
        Dim Lista = Facturas(F)
        ' Yes answers the void confirmation.
        Pantalla.Respuesta = DialogResult.Yes
        Lista.MenuAnularFact.PerformClick()
        Assert.Equal("Anulada", Sql("select max(Status) from Shipper where N_Shipper=" & F).Rows(0)(0))
        ' Voiding puts the 4 units back: 46 + 4 = 50.
        Assert.Equal(50D, Stock())
        ' The product is also stocked in a second location: the voided list counts 4 items.
        Sql("insert into Object (Serial, Part, Location, Quantity, idbusiness) values (9101, '9101', 'T9X', 1, 1)")
        Dim Anuladas = CType(Pantalla.Abrir("Facturas Anuladas"), ListViewQuotation1)
        Pantalla.Elegir(Anuladas.RadGridView1, 0, F.ToString)
        Assert.Equal(4D, CDec(Anuladas.RadGridView1.CurrentRow.Cells("Items").Value))
        ' The second list must also hold F; Elegir throws if it does not.
        Pantalla.Elegir(CType(Pantalla.Abrir("Consulta de Anuladas"), VerFact_Anuladas).RadGridView1, 0, F.ToString)
    End Sub

    ' Partial return puts stock back, a second is refused; listed and reprinted.
    <Fact>
    Public Sub DevolucionParcialListadaYReimpresa()
        Datos()
        ' Two units: stock 48 before the return.
        Dim F = Factura(2)
        Dim Lista = Facturas(F)
        Lista.RadMenuItem3.PerformClick()
        Dim D = Application.OpenForms.OfType(Of Contenedor_Devolucion).Last
        ' Column 4 takes the units returned: 1 of 2.
        D.RadGridView1.Rows(0).Cells(4).Value = 1
        D.RadMenuItem1.PerformClick()
        D.Close()
        Dim R = Sql("select N_Shipper, Quantity_Complete, Part_Complete from Shipper_Dev where ID_Quotation=" & F).Rows(0)
        Assert.Equal({"1", "Parcial"}, {R(1).ToString, R(2).ToString})
        ' 48 + 1 = 49 after the return.
        Assert.Equal(49D, Stock())
        Lista.RadMenuItem3.PerformClick()
        ' Checked before Abrir, which clears Mensajes.
        Assert.Contains(Pantalla.Mensajes, Function(m) m.Contains("ya tiene una Devolucion"))
        Dim Dev = CType(Pantalla.Abrir("Devoluciones"), ViewAllDevolution)
        Pantalla.Elegir(Dev.RadGridView1, 0, R(0).ToString)
        Dev.RadMenuItem3.PerformClick()
        Muestra("Devolucion", F, "Tornillo 9|1|")
    End Sub

    ' The legacy quotation's discount is approved with an administrator's password.
    <Fact>
    Public Sub CotizacionRapidaConDescuentoAutorizado()
        Datos()
        Dim C = CType(Pantalla.Abrir("Cotizacion Rapida"), Create_Quotation)
        C.ComboBox1.Text = "Cliente Nueve"
        C.Vendedor.SelectedValue = 1
        ' A line added and removed alone leaves the totals at zero.
        C.txtMedida.Text = "9101"
        ' Enter on the code loads the product, and Enter on QTY adds the line.
        Pantalla.Tecla(C.txtMedida, Keys.Enter)
        C.QTY.Text = "3"
        Pantalla.Tecla(C.QTY, Keys.Enter)
        ' Column 6 is the tick box and column 3 the quantity in this grid.
        C.DataGridView1.Rows(0).Cells(6).Value = True
        C.RadMenuItem3.PerformClick()
        Assert.Equal(0D, CDec(C.total.Text))
        ' Two of three lines are ticked and removed with "Eliminar".
        For Each Cantidad In {"1", "2", "1"}
            C.txtMedida.Text = "9101"
            Pantalla.Tecla(C.txtMedida, Keys.Enter)
            C.QTY.Text = Cantidad
            Pantalla.Tecla(C.QTY, Keys.Enter)
        Next
        ' The available quantity still reads 50: lines in the grid are not expected to take stock.
        Assert.Equal("Qty Disponible: 50", C.RadLabel16.Text)
        For Each Linea As DataGridViewRow In C.DataGridView1.Rows
            Linea.Cells(6).Value = CInt(Linea.Cells(3).Value) = 1
        Next
        C.RadMenuItem3.PerformClick()
        Assert.Equal({2}, C.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(3).Value)))
        Assert.Empty(Pantalla.Mensajes)
        ' A discount of 10 with payment index 1 and condition index 1, stored below as 10, 2 and
        ' 1.
        C.CheckBox1.Checked = True
        C.Descuento.Text = "10"
        C.Pago.SelectedIndex = 1
        C.Condicion.SelectedIndex = 1
        Dim N = C.NCotizacion.Text
        ' Answering No saves nothing and keeps the lines.
        Pantalla.Respuesta = DialogResult.No
        C.RadMenuItem1.PerformClick()
        ' Answering No left N_Quotation at N, so no number was taken.
        Assert.Equal(CInt(N), CInt(Pantalla.Valor("select N_Quotation from Parameters")))
        Assert.Equal(1, C.DataGridView1.Rows.Count)
        Pantalla.Respuesta = DialogResult.Yes
        ' Saving with a discount opens Autorization; user 1 with password admin approves it.
        AlAbrir("Autorization", Sub(w)
            CType(w, Autorization).Usuario.SelectedValue = "1"
            CType(w, Autorization).Clave.Text = "admin"
            CType(w, Autorization).RadButton1.PerformClick()
        End Sub)
        C.RadMenuItem1.PerformClick()
        Assert.Equal("10|2|1", String.Join("|", Sql("select max(Discount), max(Paypal), max(Condition_Paypal) from Quotation where NQuotation=" & N).Rows(0).ItemArray.Select(Function(v) CInt(v))))
        ' A quotation whose discount is empty opens in view mode.
        Dim Q = Cotizacion(1)
        ' Type_Quotation 0 and a NULL discount on a quotation made outside the screen.
        Sql("update Quotation set Type_Quotation=0, Discount=NULL where NQuotation=" & Q)
        Using Host As New Form, Vista As New Create_Quotation With {._ViewType = True, ._ViewQuotation = Q}
            Host.Controls.Add(Vista)
            Host.Show()
            ' The NULL discount shows as an empty box and the client's name is loaded.
            Assert.Equal({"", "Cliente Nueve"}, {Vista.Descuento.Text, Vista.Clinet_Information1.Nombre.Text})
        End Using
    End Sub

    ' A direct invoice takes its stock and advances the invoice number once.
    <Fact>
    Public Sub FacturaDirecta()
        Datos()
        Dim S = CType(Pantalla.Abrir("Facturacion Directa"), CreateShipper)
        Dim F = CInt(S.NFactura.Text)
        Assert.True(S.NameClient.Visible)
        S.NameClient.Text = "Cliente de Paso"
        S.Vendedor.SelectedValue = 1
        S.txtBuscar.Text = "9101"
        ' Enter searches the product into dtgObject; the double-click picks its first row.
        Pantalla.Tecla(S.txtBuscar, Keys.Enter)
        Pantalla.Evento(S.dtgObject, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 0))
        S.QTY.Text = "5"
        Pantalla.Tecla(S.QTY, Keys.Enter)
        S.RadMenuButtonItem1.PerformClick()
        ' Saving again with no new line makes no second invoice.
        S.RadMenuButtonItem1.PerformClick()
        ' 50 - 5 = 45, taken once despite the second save.
        Assert.Equal(45D, Stock())
        ' N_Shipper moved from F to F+1 only once.
        Assert.Equal(F + 1, CInt(Pantalla.Valor("select N_Shipper from Parameters")))
        Assert.Equal("Cliente de Paso", Sql("select max(Name) from Shipper where N_Shipper=" & F).Rows(0)(0))
    End Sub

    ' The cash desk pays a picked invoice with a cheque and cash.
    <Fact>
    Public Sub CajaPagaConChequeYEfectivo()
        Datos()
        ' One unit, 115 to pay.
        Dim F = Factura(1)
        Dim R = CType(Pantalla.Abrir("Registro de Caja"), RegistroCaja)
        R.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells(1).Value) = F).Cells(0).Value = True
        R.RadMenuItem2.PerformClick()
        Dim P = MIBENIA.My.MyProject.Forms.Pago
        P.CheckBox1.Checked = True
        P.NCheque.Text = "77" : P.Banco.Text = "BAC" : P.Cuenta.Text = "1" : P.Valor.Text = "15"
        ' Enter on the cheque amount, as a user confirms it, before the cash part.
        Pantalla.Tecla(P.Valor, Keys.Enter)
        P.CheckBox3.Checked = True
        P.ValorEfectivo.Text = "100"
        P.RadMenuItem1.PerformClick()
        ' 15 by cheque + 100 cash = 115.
        Assert.Equal(115D, Pagado(F))
        Assert.Equal(77D, CDec(Pantalla.Valor("select Check_Number from Payment_Shipper where Type_Payment='Cheque' and N_shipper=" & F)))
    End Sub

    ' Proforma listed, printed, invoiced "Contado" through FormYesNo and Payments.
    <Fact>
    Public Sub ProformaListadaImpresaYFacturada()
        Dim Bodega = Datos()
        ' Five more units in the same warehouse for company 2 and proforma 99001 of 2 units for
        ' company 2; Stock() counts both companies, so 55 before invoicing.
        Sql("insert into Object (Serial, Part, Location, Quantity, idbusiness) values (9101, '9101', '" & Bodega & "', 5, 2)
             insert into Shipper_Proforma (N_Shipper, Type_Shipper, ID_Client, IdCliente, Seller, Serial_Product, Quantity, ID_Business, Users)
             select 99001, 1, 'HN-T9', ID, 1, 9101, 2, 2, '1' from Cliente where Cod_Client='HN-T9'")
        Dim V = CType(Pantalla.Abrir("Proformas"), ViewProformas)
        V.txtBuscarCoti.Text = "Nueve"
        Pantalla.Tecla(V.txtBuscarCoti, Keys.Enter)
        Pantalla.Elegir(V.RadGridView2, 0, "99001")
        V.MenuPrintCoti.PerformClick()
        Muestra("FProforma", 99001, "Tornillo 9|2|")
        ' Yes answers the confirmation before the invoice.
        Pantalla.Respuesta = DialogResult.Yes
        ' Registered directly, so this callback does not close the form; it picks Contado and
        ' clicks SimpleButton1, found by control name.
        Pantalla.AlAbrir("FormYesNo", Sub(f)
            f.Controls("cbTipoPago").Text = "Contado"
            CType(f.Controls("SimpleButton1"), Button).PerformClick()
        End Sub)
        Dim Pago = False
        ' The wrapper closes Payments without paying; the flag only shows that it opened.
        AlAbrir("Payments", Sub(f) Pago = True)
        V.MenuCrearFact.PerformClick()
        Assert.True(Pago)
        ' 55 - 2 = 53 after invoicing the proforma.
        Assert.Equal(53D, Stock())
        Assert.Equal("Facturada", V.RadGridView2.Rows.First(Function(r) r.Cells(0).Value.ToString = "99001").Cells(8).Value)
    End Sub
    ' "Exportar" writes the list on screen (quotations, invoices) as Producto.csv.
    <Fact>
    Public Sub ListasSeExportan()
        Datos()
        Dim F = Factura(1)
        Dim Q = Cotizacion(2)
        ' A fixed folder under the temp path; CreateDirectory leaves an existing one as it is.
        Dim Carpeta = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath, "ventas9")).FullName
        ' Anonymous pairs of menu option and the number that must appear in its export.
        For Each Caso In {New With {.Opcion = "Cotizaciones", .Numero = Q}, New With {.Opcion = "Facturas", .Numero = F}}
            Dim Lista = CType(Pantalla.Abrir(Caso.Opcion), ListViewQuotation1)
            ' Registered under an empty window Name for the folder dialog; the FolderBrowserDialog
            ' is reached through the window's non-public owner field and answered OK.
            Pantalla.AlAbrir("", Sub(d)
                                     CType(d.GetType.GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d), FolderBrowserDialog).SelectedPath = Carpeta
                                     d.DialogResult = DialogResult.OK
                                 End Sub)
            If Caso.Opcion = "Facturas" Then Lista.MenuEmialFact.PerformClick() Else Lista.MenuContPDF.PerformClick()
            ' The number followed by a comma must be in the file written for this pass.
            Assert.Contains(Caso.Numero.ToString & ",", IO.File.ReadAllText(IO.Path.Combine(Carpeta, "Producto.csv")))
        Next
    End Sub
End Class
