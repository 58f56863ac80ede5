Imports System.Data.SqlClient
''' <summary>
''' Wholesale prices of a client (PartClientMayoreo): pick the client, pick or type the product
''' (BuscarProducto "Mayorista" leaves it in the shared _codigoProducto), give price, tax and
''' whether it is a service, and save; a second save of the same product changes its price.
''' </summary>
Partial Public Class AddDetailMayoreo
    Dim _SQL As New My_Data
    Public Shared _codigoProducto As String
    Private _Empresa As Integer

    Private Function Tabla(ByVal Texto As String) As DataTable
        Dim dt As New DataTable
        Using cn As New SqlConnection(_SQL.OldDataConnect), da As New SqlDataAdapter(Texto, cn)
            da.SelectCommand.Parameters.AddWithValue("@C", If(ComboBox1.SelectedValue, 0))
            da.SelectCommand.Parameters.AddWithValue("@B", _Empresa)
            da.SelectCommand.Parameters.AddWithValue("@P", CInt(Val(txtCodigo.Text)))
            da.SelectCommand.Parameters.AddWithValue("@U", Decimal.Parse("0" & txtPrecio.Text.Trim, Globalization.CultureInfo.InvariantCulture))
            da.SelectCommand.Parameters.AddWithValue("@I", Decimal.Parse("0" & txtIVA.Text.Trim, Globalization.CultureInfo.InvariantCulture))
            da.SelectCommand.Parameters.AddWithValue("@K", chkServicio.Checked)
            da.SelectCommand.Parameters.AddWithValue("@ID", If(RadGridView1.CurrentRow Is Nothing, 0, RadGridView1.CurrentRow.Cells(0).Value))
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Private Sub AddDetailMayoreo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Precios Mayoristas por Cliente"
        _Empresa = CInt(_SQL.Conect.SQLDlookup("b.ID", "Business B", ""))
        ComboBox1.DataSource = Tabla("Select ID, Name from Cliente where Status=1 and IdBusiness=@B order by Name")
        ComboBox1.DisplayMember = "Name"
        ComboBox1.ValueMember = "ID"
    End Sub

    Private Sub Cargar() Handles ComboBox1.SelectedIndexChanged
        If _Empresa = 0 Then Exit Sub
        RadGridView1.DataSource = Tabla("Select PM.ID, Codigo=PM.Cod_Product, Producto=PD.Description, Precio=PM.UNV, IVA=PM.IVAQuote, Servicio=isnull(cast(PM.Is_Kit as int),0)
                                         from PartClientMayoreo PM left join Part_Definition PD on PD.Cod_Product=cast(PM.Cod_Product as varchar(50))
                                         where PM.idCliente=@C and PM.idBusiness=@B order by PM.Cod_Product")
        If RadGridView1.Columns.Count > 0 Then RadGridView1.Columns(0).IsVisible = False
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        _codigoProducto = ""
        Using Buscar As New BuscarProducto(CInt(If(ComboBox1.SelectedValue, 0)), _Empresa, 0, "Mayorista")
            Buscar.ShowDialog()
        End Using
        If _codigoProducto <> "" Then
            txtCodigo.Text = _codigoProducto
            Dim Producto = Tabla("Select UNV from Part_Definition where Cod_Product=cast(@P as varchar(50))")
            If Producto.Rows.Count > 0 Then txtPrecio.Text = Convert.ToString(Producto.Rows(0)(0))
        End If
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        If ComboBox1.SelectedValue Is Nothing Or Tabla("Select * from Part_Definition where Cod_Product=cast(@P as varchar(50))").Rows.Count = 0 Or Val(txtPrecio.Text) <= 0 Then
            MsgBox("Seleccione cliente, un producto existente y un precio mayor a cero.", MsgBoxStyle.Information, "POSTrax")
            Exit Sub
        End If
        Tabla("Update PartClientMayoreo set UNV=@U, IVAQuote=@I, Is_Kit=@K where idCliente=@C and idBusiness=@B and Cod_Product=@P
               Insert into PartClientMayoreo (Cod_Product, UNV, IVAQuote, idBusiness, idCliente, Is_Kit)
               Select @P, @U, @I, @B, @C, @K where not exists (Select * from PartClientMayoreo where idCliente=@C and idBusiness=@B and Cod_Product=@P)")
        MsgBox("Precio mayorista guardado.", MsgBoxStyle.Information, "POSTrax")
        Cargar()
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        Tabla("Delete from PartClientMayoreo where ID=@ID")
        Cargar()
    End Sub
End Class
