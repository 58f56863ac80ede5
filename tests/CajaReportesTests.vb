Imports MIBENIA

''' <summary>
''' Drives the cash register screens and the report screens through their forms and menu items, then
''' checks the outcome against SQL queries and against report rows, which the assertions match as
''' pipe-joined text.
''' </summary>
Public Class CajaReportesTests
    ' Opens "Caja" from the menu with the row of register Ncaja focused.
    Private Shared Function Caja(ByVal Principal As Form1, ByVal Ncaja As Integer) As ViewAll_CashBack
        Pantalla.Opcion(Principal, "Caja")
        Dim Lista = CType(Pantalla.Ventana(), ViewAll_CashBack)
        ' Walks row handles 0 up to the Table1 row count minus one and focuses the first whose
        ' colNcaja value equals Ncaja. Enumerable.First throws InvalidOperationException when no
        ' row matches, so the test fails here rather than acting on the wrong register.
        Lista.GridView1.FocusedRowHandle = Enumerable.Range(0, Lista.DataSet1.Tables("Table1").Rows.Count).First(Function(i) CInt(Lista.GridView1.GetRowCellValue(i, Lista.colNcaja)) = Ncaja)
        Return Lista
    End Function

    ''' <summary>
    ''' Counts today's registers with Status 1, the status the tests clear to 0 before opening a new
    ''' one.
    ''' </summary>
    Private Shared Function CajasAbiertasHoy() As Integer
        Return Pantalla.Sql("Select * from CAJA.Apertura_Caja where CAST(Fecha as date)=CAST(GETDATE() as date) and Status=1").Rows.Count
    End Function

    <Fact>
    Public Sub AbreCajaRegistraRetiroYMuestraSuDetalle()
        Dim Principal = Pantalla.Entrar()
        ' Clears every open register first, so the opening below is not refused as a duplicate
        ' (the refusal is checked further down) and CajasAbiertasHoy counts only this test's
        ' register.
        Pantalla.Sql("update CAJA.Apertura_Caja set Status=0 where Status=1")
        Pantalla.Opcion(Principal, "Caja")
        ' RadMenuItem4 on the list leads to the Open_CashBack form, as the cast on the next line
        ' expects.
        CType(Pantalla.Ventana(), ViewAll_CashBack).RadMenuItem4.PerformClick()
        Dim Apertura = CType(Pantalla.Ventana(), Open_CashBack)
        Apertura.TextBox1.Text = "750"
        Apertura.MenuFactActu.PerformClick()
        Assert.Contains("Proceso realizado exitosamente, caja aperturada.", Pantalla.Mensajes)
        ' The open register is the one ViewAllClient's invoicing check reads.
        Assert.Equal(1, CajasAbiertasHoy())
        ' The initial amount 750 entered above is what singles out this test's row among the open
        ' registers.
        Dim Ncaja = CInt(Pantalla.Sql("Select Ncaja from CAJA.Apertura_Caja where Status=1 and Monto=750").Rows(0)(0))

        Dim Lista = Caja(Principal, Ncaja)
        Assert.Equal("Abierto", Lista.GridView1.GetRowCellValue(Lista.GridView1.FocusedRowHandle, "Estado"))
        ' A second opening while this register is still open must be refused with the message
        ' asserted next.
        Lista.RadMenuItem4.PerformClick()
        Assert.Contains("Imposible continuar con Proceso, Ya existe una caja aperturada.", Pantalla.Mensajes)

        Caja(Principal, Ncaja).RadMenuItem1.PerformClick()
        Dim Retiro = CType(Pantalla.Ventana(), Out_CashBack)
        ' The amount is typed as the text "35.50" and is expected back from the table as the
        ' decimal 35.5.
        Retiro.txtBuscarCoti.Text = "35.50"
        Retiro.TextBox1.Text = "Pago de agua"
        Retiro.MenuFactActu.PerformClick()
        ' Rows(0) is enough because the register was just created, so this withdrawal is its only
        ' one.
        Assert.Equal(35.5D, CDec(Pantalla.Sql("Select Monto from CAJA.Retiros_Caja where IdNCaja=" & Ncaja).Rows(0)(0)))

        ' Caja reopens the list from the menu and focuses the register again, so the grid reflects
        ' the new withdrawal before the double-click.
        Lista = Caja(Principal, Ncaja)
        Dim Grid = Lista.GridControl1.Controls("Grid")
        ' The handler is named as a string because OnDoubleClick is protected and cannot be called
        ' from here.
        Pantalla.Evento(Grid, "OnDoubleClick", EventArgs.Empty)
        ' Waits so that the detail form is open before Pantalla.Ventana is read.
        Pantalla.Esperar()
        Dim Detalle = CType(Pantalla.Ventana(), ViewDetail_CashBack)
        Assert.Equal("Pago de agua", Detalle.DataSet1.Tables("Table1").Rows(0)("Descripcion"))
    End Sub

    <Fact>
    Public Sub CierraCajaEImprimeElCierre()
        Dim Principal = Pantalla.Entrar()
        Pantalla.Sql("update CAJA.Apertura_Caja set Status=0 where Status=1")
        ' Opens a register through the stored procedure instead of the form. The 400 passed here
        ' is the initial amount that the closing report must show as "Monto inicial|400".
        Pantalla.Sql("exec CAJA.OpenCashBack 1, 400, 1")
        Dim Ncaja = CInt(Pantalla.Sql("Select Ncaja from CAJA.Apertura_Caja where Status=1").Rows(0)(0))
        ' A single withdrawal of 15 is inserted directly, so after closing TotalRetiros must equal
        ' exactly 15 and the report must list it as -15.
        Pantalla.Sql("insert into CAJA.Retiros_Caja (IdNCaja, Descripcion, Monto, Usuario) values (" & Ncaja & ", 'Compra de cinta', 15, 1)")

        Caja(Principal, Ncaja).MenuAnularFact.PerformClick()
        Assert.Contains("Proceso realizado exitosamente, caja aperturada.", Pantalla.Mensajes)
        Assert.Equal(0, CajasAbiertasHoy())
        Assert.Equal(15D, CDec(Pantalla.Sql("Select TotalRetiros from CAJA.Apertura_Caja where Ncaja=" & Ncaja).Rows(0)(0)))
        Dim Cierre = Pantalla.Reporte("Cierre")
        Assert.Contains(Cierre, Function(f) f.Contains("Apertura|Monto inicial|400"))
        Assert.Contains(Cierre, Function(f) f.Contains("Cerrado") AndAlso f.Contains("Retiro|Compra de cinta|-15"))

        Dim Lista = Caja(Principal, Ncaja)
        ' Closing an already closed register is refused with the warning checked below.
        Lista.MenuAnularFact.PerformClick()
        Assert.Contains("Advertencia: Imposible continuar con el cierre indicado, debido a que ya fue efectuado.", Pantalla.Mensajes)
        Lista.MenuPrintFacOriginal.PerformClick()
        ' Reprinting the closing must reproduce the exact rows of the first report.
        Assert.Equal(Cierre, Pantalla.Reporte("Cierre"))
    End Sub

    <Fact>
    Public Sub HistoricoYReportesSinLlamadorEnvianSusParametros()
        Dim Principal = Pantalla.Entrar()
        Dim Texto As String = ""
        ' Copies the viewer's text as soon as a RportViwer form opens and then closes that form,
        ' so the assertions can read the report file name and parameters afterwards.
        Pantalla.AlAbrir("RportViwer", Sub(f)
                                            Texto = CType(f, RportViwer).CrystalReportViewer1.Text
                                            f.Close()
                                        End Sub)
        Pantalla.Opcion(Principal, "Historico de Cierres")
        ' Reads the default instance of Historico_Cierre, which is the instance the test expects
        ' the menu option to have shown.
        Dim Historico = MIBENIA.My.MyProject.Forms.Historico_Cierre
        Historico.RadDateTimePicker1.Value = New Date(2026, 3, 9)
        Historico.RadButton1.PerformClick()
        Assert.Contains("Cierre_Diario.rpt", Texto)
        ' The expected date goes through ToShortDateString, so the expected text follows the
        ' current culture just as the date the form passes does.
        Assert.Contains("@Fecha = " & New Date(2026, 3, 9).ToShortDateString, Texto)
        Historico.RadButton2.PerformClick()
        Assert.False(Historico.Visible)

        ' The viewer is built here without any calling form, and the two parameter strings are
        ' expected to reach @Desde and @Hasta unchanged.
        Using Visor As New RportViwer With {.NameReport = "ReportFromShiiper", .NameParameter1 = "01/03/2026", .NameParameter2 = "31/03/2026"}
            Visor.Show()
            Pantalla.Esperar()
            Assert.Contains("@Desde = 01/03/2026", Visor.CrystalReportViewer1.Text)
            Assert.Contains("@Hasta = 31/03/2026", Visor.CrystalReportViewer1.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Seeds one client, product, location and document of each kind, all coded with 91101 or
    ''' 9110xx, and skips the inserts when client RPT-1 already exists so repeated runs do not
    ''' duplicate rows. Client RPT-1 pays 100 per unit against a retail price of 115 and a cost of
    ''' 60. The cash invoice 911011 is 3 × 100 = 300, and with 15% tax that gives 345, the amount
    ''' recorded in Payment_Shipper. The credit invoice 911012 adds 2 units, so sales total 5, and
    ''' 40 units are in stock.
    ''' </summary>
    Private Shared Sub Datos()
        If Pantalla.Sql("select * from Cliente where Cod_Client='RPT-1'").Rows.Count > 0 Then Exit Sub
        Pantalla.Sql("insert into Location (Code, Description, IDBusiness, Area) values ('91101', 'Bodega Reportes', 1, 1)
            insert into Cliente (Cod_Client, Name, Identidad, Type_Client, Credito, IdBusiness, Status, FormatPrinted) values ('RPT-1', 'Cliente Reportes', '0801', 'Mayorista', 1000, 1, 1, 1)
            insert into Part_Definition (Cod_Product, Description, UNV, UNC, IVAQuote, StockMinimoTienda, Status, IDBusiness) values ('91101', 'Tornillo Reportes', 115, 60, 15, 1, 1, 1)
            insert into Object (Serial, Part, Location, Description, Quantity, Users, idbusiness) values (91101, '91101', '91101', 'Tornillo Reportes', 40, '1', 1)
            insert into PartClientMayoreo (Cod_Product, UNV, IVAQuote, idBusiness, idCliente, Is_Kit) select 91101, 100, 15, 1, ID, 0 from Cliente where Cod_Client='RPT-1'
            insert into Shipper (N_Shipper, Type_Shipper, ID_Client, IdCliente, Name, Seller, Serial_Product, Quantity, ID_Business, Users, TipoFactura, ID_Type_Payment) select 911011, 1, 'RPT-1', ID, 'Cliente Reportes', 1, 91101, 3, 1, '1', 'Contado', 1 from Cliente where Cod_Client='RPT-1'
            insert into Shipper (N_Shipper, Type_Shipper, ID_Client, IdCliente, Name, Seller, Serial_Product, Quantity, ID_Business, Users, TipoFactura, ID_Type_Payment) select 911012, 1, 'RPT-1', ID, 'Cliente Reportes', 1, 91101, 2, 1, '1', 'Crédito', 2 from Cliente where Cod_Client='RPT-1'
            insert into Payment_Shipper (N_shipper, Type_Payment, Value_Payment) values (911011, 'Efectivo', 345)
            insert into Shipper_Proforma (N_Shipper, Type_Shipper, ID_Client, IdCliente, Name, Seller, Serial_Product, Quantity, ID_Business, Users) select 911013, 1, 'RPT-1', ID, 'Cliente Reportes', 1, 91101, 4, 1, '1' from Cliente where Cod_Client='RPT-1'
            insert into Shipper_Dev (N_Shipper, Type_Shipper, ID_Client, IdCliente, Name, Seller, Serial_Product, Quantity_Complete, ID_Business, Users) select 911014, 1, 'RPT-1', ID, 'Cliente Reportes', 1, 91101, 1, 1, '1' from Cliente where Cod_Client='RPT-1'
            insert into TansferenciaOrden (Norden, Comentario, Idbusiness, IdbusinessOrigen, Codigo, Cantidad, Origen, Ubicacion, Users, Status_Transfer) values (911015, 'Traslado Reportes', 1, 1, '91101', 5, '91101', '91101', '1', 0)
            insert into Quotation (NQuotation, ID_Client, Name_Client, Type_Quotation, Serial_Product, Quantity, Status, ID_Business, Paypal, Seller, Users) values (911016, 'RPT-1', 'Cliente Reportes', 1, 91101, 6, 1, 1, 1, 1, '1')")
    End Sub

    <Fact>
    Public Sub CadaBotonDeReportesMuestraSuReporteConDatos()
        Dim Principal = Pantalla.Entrar()
        Datos()
        ' Maps each bar button name to its report name and to a text that some row of that report
        ' must contain. For example, "91101|Tornillo Reportes|5" is the 3 + 2 units sold on the
        ' two seeded invoices.
        Dim Esperados As New Dictionary(Of String, String()) From {
            {"BarButtonItem7", {"Ventas_Cliente", "Cliente Reportes"}}, {"BarButtonItem020", {"Ventas_Productos", "91101|Tornillo Reportes|5"}},
            {"BarButtonItem2", {"TopVentas", "91101|Tornillo Reportes|5"}}, {"BarButtonItem9", {"VentaXemple", "911012|"}},
            {"BarButtonItem10", {"CuentaXCobrar", "911012|"}}, {"BarButtonItem20", {"FacturaContable", "000-001-01-00911011|Cliente Reportes|300"}},
            {"BarButtonItem11", {"VentaContado", "Cliente Reportes"}}, {"BarButtonItem12", {"VentaSemanal", "911012"}},
            {"BarButtonItem5", {"IngresoInventario", "91101|Tornillo Reportes|Bodega Reportes|40"}}, {"BarButtonItem4", {"CostoDetalle", "91101|60"}},
            {"BarButtonItem17", {"CostoMayoreo", "Cliente Reportes|91101|Tornillo Reportes|60.00|115.00|100.00"}}, {"BarButtonItem8", {"Catalago", "Tornillo Reportes"}},
            {"BarButtonItem14", {"InvXUbicacion", "Bodega Reportes|91101|Tornillo Reportes|40"}}}
        For Each Boton In Esperados
            ' Enumerable.First throws when no bar item has that name, which fails the test at the
            ' missing button.
            Principal.BarManager1.Items.Cast(Of DevExpress.XtraBars.BarItem).First(Function(i) i.Name = Boton.Key).PerformClick()
            Pantalla.Esperar()
            ' Last takes the parameters form that this click has just opened.
            Dim Parametros = Application.OpenForms.OfType(Of ReportsParameters).Last
            For Each Empresa In {Parametros.ComboBox2, Parametros.ComboBox3, Parametros.ComboBox4, Parametros.ComboBox5, Parametros.ComboBox8}
                ' Only the combos that are bound get business 1, because each report's parameter
                ' form binds a different set of combos.
                If Empresa.DataSource IsNot Nothing Then Empresa.SelectedValue = 1
            Next
            Parametros.BarButtonItem1.PerformClick()
            Dim Filas = Pantalla.Reporte(Boton.Value(0))
            ' The failure message names the button and lists every report row, so a mismatch can
            ' be read without rerunning the test.
            Assert.True(Filas.Any(Function(f) f.Contains(Boton.Value(1))), Boton.Key & ": " & String.Join(" / ", Filas))
            ' Closing the form here keeps Last, on the next pass, from picking up this form
            ' instead of the new one.
            Parametros.Close()
        Next
    End Sub

    <Fact>
    Public Sub CadaDocumentoMuestraSuReporteConDatos()
        Pantalla.Entrar()
        Datos()
        ' Each entry holds a document number, a report name and an expected row text, separated by
        ' semicolons. For example, the return 911014 of 1 unit is expected as 100.00 plus 15.00
        ' tax, giving 115.00.
        For Each Documento In From d In {"911016;Cotizacion;Tornillo Reportes|6", "911011;FDetalle;Tornillo Reportes", "911012;FMayorista;Tornillo Reportes",
                                         "911013;FProforma;Tornillo Reportes|4|100.00", "911014;Devolucion;Tornillo Reportes|1|100.00|100.00|15.00|115.00",
                                         "911015;OrderTransfer;91101|Tornillo Reportes|5|Bodega Reportes"} Select d.Split(";"c)
            ' Only the document number and the report name are given; the other seven arguments
            ' are left empty.
            Dim Ventana As New Form_ContainerReports(Documento(0), Documento(1), "", "", "", "", "", "", "")
            Ventana.Show()
            Dim Filas = Pantalla.Reporte(Documento(1))
            Assert.True(Filas.Any(Function(f) f.Contains(Documento(2))), Documento(1) & ": " & String.Join(" / ", Filas))
        Next
    End Sub
End Class
