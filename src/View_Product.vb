
''' <summary>
''' Product master (Part_Definition): list, add, edit. "Buscar" picks a product with BuscarProducto,
''' which leaves the code in _codigoProducto; "Costos por Proveedor" opens LogProvider for it.
''' </summary>
Partial Public Class View_Product
    ''' <summary>
    ''' Shared, so the search dialog can write the chosen code back. RadMenuItem3 clears it before
    ''' each search so that an earlier pick is never reloaded.
    ''' </summary>
    Public Shared _codigoProducto As String
    Private _SQL As New My_Data
    Private _IdEmpresa As Integer

    Private Sub View_Product_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Productos"
        ' The business ID read here filters the family and product lists and is stored on each
        ' inserted product.
        _IdEmpresa = Convert.ToInt32(_SQL.Conect.SQLDlookup("b.ID", "Business B", ""))
        Familia.DisplayMember = "Descripcion"
        Familia.ValueMember = "Id"
        ' Limpiar selects the extra row with Id 0, and Cargar picks it for a product whose
        ' ID_Group is null. Saving with it selected stores 0.
        Familia.DataSource = _SQL.Conect.Consultar("Select Id=0,Descripcion='Sin Familia' union all Select Id,Descripcion from Family_Part where IDBussines=@p0", _IdEmpresa)
        Proveedor.DisplayMember = "Proveedor"
        Proveedor.ValueMember = "ID"
        ' Id 0 here means no supplier, and RadMenuItem2 then writes no cost log row.
        Proveedor.DataSource = _SQL.Conect.Consultar("Select ID=0,Proveedor='Sin Definir' union all Select ID,Company from Provider")
        Listar()
        Limpiar()
    End Sub

    Private Sub Listar()
        ' Kits are left out (Is_Kit 0 or null). The left join keeps products that have no family
        ' and shows them with an empty Familia. Any Status other than 1 reads Inactivo.
        RadGridView1.DataSource = _SQL.Conect.Consultar("Select Codigo=P.Cod_Product,Descripcion=P.Description,Familia=isnull(F.Descripcion,''),[Precio Venta]=P.UNV,Costo=P.UNC,IVA=P.IVAQuote,Estado=case when P.Status=1 then 'Activo' else 'Inactivo' end
                                            from Part_Definition P left join Family_Part F on F.Id=P.ID_Group where isnull(P.Is_Kit,0)=0 and P.IDBusiness=@p0 order by P.Description", _IdEmpresa)
    End Sub

    Private Sub Limpiar()
        For Each c In {Codigo, Descripcion, Precio, Costo, MinTienda, MinBodega}
            c.Text = ""
        Next
        IVA.Text = "15"
        Familia.SelectedIndex = 0
        Proveedor.SelectedIndex = 0
        Activo.Checked = True
        ' An editable Codigo marks new-product mode. RadMenuItem2 and RadMenuItem4 both read
        ' Codigo.ReadOnly to tell a new product from a loaded one.
        Codigo.ReadOnly = False
        Codigo.Focus()
    End Sub

    Private Sub Cargar(ByVal Cod As String)
        Dim dt = _SQL.Conect.Consultar("Select * from Part_Definition where Cod_Product=@p0", Cod)
        ' The lookup uses the code alone, and a code with no row leaves the form as it was.
        If dt.Rows.Count = 0 Then Exit Sub
        Dim r = dt.Rows(0)
        Codigo.Text = r("Cod_Product").ToString
        Descripcion.Text = r("Description").ToString
        Precio.Text = r("UNV").ToString
        Costo.Text = r("UNC").ToString
        IVA.Text = r("IVAQuote").ToString
        MinTienda.Text = r("StockMinimoTienda").ToString
        MinBodega.Text = r("StockMinimoBodega").ToString
        Familia.SelectedValue = If(IsDBNull(r("ID_Group")), 0, CInt(r("ID_Group")))
        ' The supplier is not loaded, so saving an edited product adds no cost log unless a
        ' supplier is chosen again.
        Proveedor.SelectedIndex = 0
        Activo.Checked = r("Status").ToString = "1"
        Codigo.ReadOnly = True
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Limpiar()
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        Dim Cod As Integer, Venta, Compra, Impuesto As Decimal, Tienda, Bodega As Integer
        ' Costo, MinTienda and MinBodega get a leading 0, so an empty box parses as 0 ("" becomes
        ' "0") and "5" as 05 = 5. A negative entry like -3 becomes 0-3 and is rejected. Codigo,
        ' Precio and IVA must hold a number.
        If Not Integer.TryParse(Codigo.Text.Trim, Cod) Or Descripcion.Text.Trim.Length = 0 Or Not Decimal.TryParse(Precio.Text, Venta) Or
           Not Decimal.TryParse("0" & Costo.Text, Compra) Or Not Decimal.TryParse(IVA.Text, Impuesto) Or
           Not Integer.TryParse("0" & MinTienda.Text, Tienda) Or Not Integer.TryParse("0" & MinBodega.Text, Bodega) Then
            MsgBox("Es necesario un codigo numerico, la descripcion, el precio y el IVA; costo y stock minimo deben ser numeros.", MsgBoxStyle.Information, "POSTrax")
            Exit Sub
        End If
        ' Positions 0 to 10 match @p0 to @p10. The Update skips @p9, so a product's business never
        ' changes on edit.
        Dim Datos() As Object = {Cod.ToString, Descripcion.Text.Trim, Familia.SelectedValue, Venta, Compra, Impuesto, Tienda, Bodega, If(Activo.Checked, 1, 0), _IdEmpresa, Convert.ToString(Form1.CboUsuario.SelectedValue)}
        If _SQL.Conect.Consultar("Select Cod_Product from Part_Definition where Cod_Product=@p0", Cod.ToString).Rows.Count > 0 Then
            ' In new mode an existing code is refused. In edit mode the same code means the loaded
            ' product is updated.
            If Not Codigo.ReadOnly Then
                MsgBox("Ya existe un producto con el codigo " & Cod & ".", MsgBoxStyle.Information, "POSTrax")
                Exit Sub
            End If
            _SQL.Conect.Consultar("Update Part_Definition set Description=@p1,ID_Group=@p2,UNV=@p3,UNC=@p4,IVAQuote=@p5,StockMinimoTienda=@p6,StockMinimoBodega=@p7,Status=@p8,Users=@p10 where Cod_Product=@p0", Datos)
        Else
            _SQL.Conect.Consultar("Insert into Part_Definition (Cod_Product,Description,ID_Group,UNV,UNC,IVAQuote,StockMinimoTienda,StockMinimoBodega,Status,IDBusiness,Users,Is_Kit) values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,0)", Datos)
        End If
        ' Each save with a supplier chosen appends a cost row with the entered cost, so repeated
        ' saves add repeated rows.
        If CInt(Proveedor.SelectedValue) <> 0 Then
            _SQL.Conect.Consultar("Insert into CostLogProvider (ID_Provider,Part,CostProduct) values (@p0,@p1,@p2)", Proveedor.SelectedValue, Cod.ToString, Compra)
        End If
        ' Locking the code switches to edit mode, so the next save updates and the cost button is
        ' allowed.
        Codigo.ReadOnly = True
        MsgBox("Producto guardado correctamente.", MsgBoxStyle.Information, "POSTrax")
        Listar()
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        _codigoProducto = Nothing
        Using Buscar As New BuscarProducto(0, _IdEmpresa, 0, "Productos")
            ' On any result other than OK the form keeps its current contents.
            If Buscar.ShowDialog() = DialogResult.OK Then Cargar(_codigoProducto)
        End Using
    End Sub

    Private Sub RadMenuItem4_Click(sender As Object, e As EventArgs) Handles RadMenuItem4.Click
        If Not Codigo.ReadOnly Then
            MsgBox("Seleccione o guarde primero un producto.", MsgBoxStyle.Information, "POSTrax")
            Exit Sub
        End If
        Using Costos As New LogProvider With {.Part = Codigo.Text, .StartPosition = FormStartPosition.CenterScreen}
            Costos.ShowDialog()
        End Using
    End Sub

    Private Sub RadMenuItem5_Click(sender As Object, e As EventArgs) Handles RadMenuItem5.Click
        Listar()
    End Sub

    Private Sub RadGridView1_CellDoubleClick(sender As Object, e As Telerik.WinControls.UI.GridViewCellEventArgs) Handles RadGridView1.CellDoubleClick
        ' Cell 0 is Codigo because Listar selects it first.
        If RadGridView1.CurrentRow IsNot Nothing Then Cargar(RadGridView1.CurrentRow.Cells(0).Value.ToString)
    End Sub

End Class
