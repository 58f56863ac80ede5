Imports MIBENIA

Public Class VentasTests
    ' Client HN-T9, product 9101 (115 with tax), stock in the user's sales warehouse, a CAI range
    ' and today's cash register. Returns the warehouse.
    Private Shared Function Datos() As String
        Pantalla.Entrar()
        If Pantalla.Sql("select * from Cliente where Cod_Client='HN-T9'").Rows.Count = 0 Then
            Pantalla.Sql("insert into Cliente (Cod_Client, Name, Identidad, Type_Client, Status, IdBusiness, FormatPrinted, Email) values ('HN-T9', 'Cliente Nueve', '0801', 'Detalle', 1, 1, 0, 'c9@x.hn')
                          insert into Part_Definition (Cod_Product, Description, UNV, IVAQuote, Status, IDBusiness) values ('9101', 'Tornillo 9', 115, 15, 1, 1)
                          insert into Cai_Header (Cai, Date_Limit, Status, ID_Empire) values ('CAI-9', DATEADD(year,1,GETDATE()), 1, 1)
                          insert into Cai_Detail (ID_Cai_Header, Doc_Description, Cai_Begin, Cai_End, Status) select max(ID), 'Factura', 1, 99999999, 1 from Cai_Header
                          insert into CAJA.Apertura_Caja (Idempresa, Ncaja, Fecha, Monto, Usuario, Status) values (1, 90, GETDATE(), 100, 1, 1)")
            If Pantalla.Sql("select * from bodegaventa where users=1 and empresa=1").Rows.Count = 0 Then Pantalla.Sql("insert into bodegaventa (users, empresa, Locacion) values (1, 1, 'T9V')")
        End If
        Dim Bodega = Pantalla.Sql("select Locacion from bodegaventa where users=1 and empresa=1").Rows(0)(0).ToString
        Pantalla.Sql("delete from Object where Serial=9101 insert into Object (Serial, Part, Location, Quantity, idbusiness) values (9101, '9101', '" & Bodega & "', 50, 1)")
        Return Bodega
    End Function

    Private Shared Function Abrir(ByVal Opcion As String) As Control
        Dim Ventas = Pantalla.Entrar().MenuPrincipal.Items.Cast(Of ToolStripMenuItem).First(Function(i) i.Text = If(Opcion = "Clientes", "Clientes", "Ventas"))
        Ventas.DropDownItems.Cast(Of ToolStripItem).First(Function(i) i.Text = Opcion).PerformClick()
        Pantalla.Esperar()
        Dim Vista = Application.OpenForms.OfType(Of PreviewDatavb).LastOrDefault(Function(f) f.Visible)
        If Vista IsNot Nothing Then Vista.RadMenuItem3.PerformClick()
        Pantalla.Esperar()
        Return MIBENIA.My.MyProject.Forms.Container.Panel1.Controls(0)
    End Function

    Private Shared Sub Fila(ByVal Grid As Telerik.WinControls.UI.RadGridView, ByVal Columna As Integer, ByVal Valor As String)
        Grid.CurrentRow = Grid.Rows.First(Function(r) r.Cells(Columna).Value.ToString.Trim = Valor)
    End Sub

    ' Types a quantity in the product grid of the quotation and leaves the cell: the grid raises
    ' CellLeave while still editing, then CellParsing, as Windows does.
    Private Shared Sub Cantidad(ByVal Cot As Create_Quotation__New, ByVal Qty As Integer)
        Dim g = Cot.DataGridView1
        g.CurrentCell = g.Rows(0).Cells(2)
        g.BeginEdit(True)
        Evento(g, "OnCellLeave", New DataGridViewCellEventArgs(2, 0))
        Evento(g, "OnCellParsing", New DataGridViewCellParsingEventArgs(0, 2, Qty.ToString, GetType(Decimal), New DataGridViewCellStyle))
        g.EndEdit()
    End Sub

    Private Shared Sub Evento(ByVal Grid As DataGridView, ByVal Metodo As String, ByVal Args As EventArgs)
        GetType(DataGridView).GetMethod(Metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {Args.GetType}, Nothing).Invoke(Grid, {Args})
    End Sub

    ' Job 44: ViewAllClient "Facturar" opens the quotation window; a product picked by code is
    ' added with its quantity, the totals show it, and "Salvar" stores the quotation.
    <Fact>
    Public Sub CotizacionNuevaDesdeClientes()
        Datos()
        Dim N = CInt(Pantalla.Sql("select N_Quotation from Parameters").Rows(0)(0))
        Dim Clientes = CType(Abrir("Clientes"), ViewAllClient)
        Fila(Clientes.RadGridView1, 1, "HN-T9")
        Dim Total As String = ""
        Pantalla.AlAbrir("Contenedor_Create_Quotation_New", Sub(f)
                                                                Dim C = CType(f, Contenedor_Create_Quotation_New)
                                                                Dim Cot = CType(C.Panel2.Controls(0), Create_Quotation__New)
                                                                C.RadTextBox2.Text = "9101"
                                                                Cantidad(Cot, 2)
                                                                Total = Cot.total.Text
                                                                Cot.Vendedor.SelectedValue = 1
                                                                Cot.Pago.SelectedValue = 1
                                                                Cot.RadMenuItem1.PerformClick()
                                                            End Sub)
        Clientes.RadMenuItem2.PerformClick()
        Assert.Equal(230D, CDec(Total))
        Dim Q = Pantalla.Sql("select Status, Quantity from Quotation where NQuotation=" & N)
        Assert.Equal(1, CInt(Q.Rows(0)("Status")))
        Assert.Equal(2, CInt(Q.Rows(0)("Quantity")))
        Assert.Equal(N + 1, CInt(Pantalla.Sql("select N_Quotation from Parameters").Rows(0)(0)))
    End Sub
End Class
