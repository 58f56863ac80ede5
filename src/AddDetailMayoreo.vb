''' <summary>
''' Wholesale prices of a client (PartClientMayoreo): pick the client, pick or type the product
''' (BuscarProducto "Mayorista" leaves it in the shared _codigoProducto), give price, tax and
''' whether it is a service, and save; a second save of the same product changes its price.
''' </summary>
Partial Public Class AddDetailMayoreo
    Dim _SQL As New My_Data
    Public Shared _codigoProducto As String
    Private _Empresa As Integer

    ' Runs Texto with the screen's values: @p0 client, @p1 company, @p2 product, @p3 price, @p4 tax,
    ' @p5 service, @p6 the chosen row's ID.
    Private Function Tabla(ByVal Texto As String) As DataTable
        ' All seven values are computed on each call, whatever the query uses: no client gives 0,
        ' Val reads a code like 12ab as 12, and the leading "0" turns an empty price or tax box
        ' into 0.
        Return _SQL.Conect.Consultar(Texto, If(ComboBox1.SelectedValue, 0), _Empresa, CInt(Val(txtCodigo.Text)),
                                     Decimal.Parse("0" & txtPrecio.Text.Trim, Globalization.CultureInfo.InvariantCulture),
                                     Decimal.Parse("0" & txtIVA.Text.Trim, Globalization.CultureInfo.InvariantCulture),
                                     chkServicio.Checked, If(RadGridView1.CurrentRow Is Nothing, 0, RadGridView1.CurrentRow.Cells(0).Value))
    End Function

    Private Sub AddDetailMayoreo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Precios Mayoristas por Cliente"
        ' _Empresa must be set before the first Tabla call, since every query here filters on @p1.
        _Empresa = CInt(_SQL.Conect.SQLDlookup("b.ID", "Business B", ""))
        ' Binding the list can raise SelectedIndexChanged, which runs Cargar for the first client.
        ComboBox1.DataSource = Tabla("Select ID, Name from Cliente where Status=1 and IdBusiness=@p1 order by Name")
        ComboBox1.DisplayMember = "Name"
        ComboBox1.ValueMember = "ID"
    End Sub

    Private Sub Cargar() Handles ComboBox1.SelectedIndexChanged
        ' Cargar waits until Load has set the company, because its query filters on it.
        If _Empresa = 0 Then Exit Sub
        ' The left join keeps wholesale rows whose product has no definition, with an empty
        ' Producto; a null Is_Kit shows as Servicio 0.
        RadGridView1.DataSource = Tabla("Select PM.ID, Codigo=PM.Cod_Product, Producto=PD.Description, Precio=PM.UNV, IVA=PM.IVAQuote, Servicio=isnull(cast(PM.Is_Kit as int),0)
                                         from PartClientMayoreo PM left join Part_Definition PD on PD.Cod_Product=cast(PM.Cod_Product as varchar(50))
                                         where PM.idCliente=@p0 and PM.idBusiness=@p1 order by PM.Cod_Product")
        ' The ID column stays as Cells(0) though hidden, because Tabla sends it as @p6 for the
        ' delete.
        If RadGridView1.Columns.Count > 0 Then RadGridView1.Columns(0).IsVisible = False
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        ' Cleared first so a closed search with no pick leaves the code and price untouched.
        _codigoProducto = ""
        Using Buscar As New BuscarProducto(CInt(If(ComboBox1.SelectedValue, 0)), _Empresa, 0, "Mayorista")
            Buscar.ShowDialog()
        End Using
        If _codigoProducto <> "" Then
            txtCodigo.Text = _codigoProducto
            ' The product's regular UNV is offered as the starting price, which the user can still
            ' change.
            Dim Producto = Tabla("Select UNV from Part_Definition where Cod_Product=cast(@p2 as varchar(50))")
            If Producto.Rows.Count > 0 Then txtPrecio.Text = Convert.ToString(Producto.Rows(0)(0))
        End If
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        ' A missing client, a code not in Part_Definition, or an empty, zero or negative price all
        ' stop the save.
        If ComboBox1.SelectedValue Is Nothing Or Tabla("Select * from Part_Definition where Cod_Product=cast(@p2 as varchar(50))").Rows.Count = 0 Or Val(txtPrecio.Text) <= 0 Then
            MsgBox("Seleccione cliente, un producto existente y un precio mayor a cero.", MsgBoxStyle.Information, "POSTrax")
            Exit Sub
        End If
        ' Update first, then insert only if no row matched, so this screen keeps one row per
        ' client, company and product.
        Tabla("Update PartClientMayoreo set UNV=@p3, IVAQuote=@p4, Is_Kit=@p5 where idCliente=@p0 and idBusiness=@p1 and Cod_Product=@p2
               Insert into PartClientMayoreo (Cod_Product, UNV, IVAQuote, idBusiness, idCliente, Is_Kit)
               Select @p2, @p3, @p4, @p1, @p0, @p5 where not exists (Select * from PartClientMayoreo where idCliente=@p0 and idBusiness=@p1 and Cod_Product=@p2)")
        MsgBox("Precio mayorista guardado.", MsgBoxStyle.Information, "POSTrax")
        Cargar()
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Deletes the current grid row by its hidden ID.
        Tabla("Delete from PartClientMayoreo where ID=@p6")
        Cargar()
    End Sub
End Class
