''' <summary>
''' Receives products into a company's location: raises Object stock and logs it in Audit_trial.
''' </summary>
Partial Public Class Receiving_Production
    ''' <summary>
    ''' RadMenuItem1 clears this before showing BuscarProducto and reads it afterwards. An empty
    ''' value means no product was picked.
    ''' </summary>
    Public Shared _codigoProducto As String
    Dim _MSG As New My_Data

    Friend Shared Sub MoverStock(Codigo As String, Cantidad As Integer, Origen As Object, EmpresaOrigen As Object, Destino As String, Empresa As Integer, Descripcion As String, Tipo As String)
        ' Arguments go to SP_MoveStock by position, with the user taken from Form1's combo.
        ' Nothing for the origin becomes NULL, as a receipt passes. Errors reach the caller.
        Call New My_Data().Conect.Consultar("Exec dbo.SP_MoveStock @p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8", Codigo, Cantidad, Origen, EmpresaOrigen, Destino, Empresa, Form1.CboUsuario.SelectedValue.ToString, Descripcion, Tipo)
    End Sub

    Friend Shared Sub Ubicaciones(Empresa As ComboBox, Ubicacion As ComboBox)
        Ubicacion.DisplayMember = "Description"
        Ubicacion.ValueMember = "Code"
        ' With no company selected, the query uses IDBusiness=0.
        Ubicacion.DataSource = New My_Data().Conect.Consultar("Select Code,Description from Location where IDBusiness=@p0 order by Description", If(Empresa.SelectedValue, 0))
    End Sub

    Private Sub Receiving_Production_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Recibir Productos"
        cboEmpresa.DisplayMember = "ShortName"
        cboEmpresa.ValueMember = "ID"
        ' Only companies granted to the user in AccesoEmpresa are listed.
        cboEmpresa.DataSource = _MSG.Conect.Consultar("Select B.ID,B.ShortName from Business B join AccesoEmpresa A on A.IdBusiness=B.ID where A.Users=@p0", Form1.CboUsuario.SelectedValue.ToString)
        Ubicaciones(cboEmpresa, cboUbicacion)
        LoadData()
    End Sub

    Private Sub LoadData()
        ' This shows the last 100 receipts, type 'R' as MoverStock writes them, newest first.
        RadGridView1.DataSource = _MSG.Conect.Consultar("Select top 100 Fecha=A.Date_Stamp,Producto=A.Part,Descripcion=PD.Description,Ubicacion=A.To_Loc,Cantidad=A.Quantity,Referencia=A.Description,Usuario=A.Users from Audit_trial A left join Part_Definition PD on PD.Cod_Product=A.Part where A.TransferATType='R' order by A.ID desc")
    End Sub

    Private Sub cboEmpresa_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboEmpresa.SelectionChangeCommitted
        Ubicaciones(cboEmpresa, cboUbicacion)
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        _codigoProducto = Nothing
        Using f As New BuscarProducto(0, CInt(If(cboEmpresa.SelectedValue, 0)), 0, "Recibo")
            f.ShowDialog()
        End Using
        If Not String.IsNullOrEmpty(_codigoProducto) Then Codigo.Text = _codigoProducto
        ' The description is refreshed whether or not a product was picked.
        Codigo_Leave(Nothing, Nothing)
    End Sub

    Private Sub Codigo_Leave(sender As Object, e As EventArgs) Handles Codigo.Leave
        Dim dt = _MSG.Conect.Consultar("Select Description from Part_Definition where Cod_Product=@p0", Codigo.Text.Trim)
        ' An empty description marks an unknown code, and RadMenuItem2 relies on that.
        Descripcion.Text = If(dt.Rows.Count > 0, CStr(dt.Rows(0)(0)), "")
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        ' The lookup is repeated in case Leave did not fire after the code was typed.
        Codigo_Leave(Nothing, Nothing)
        Dim Qty As Integer
        ' For example, a quantity of "2.5", "0" or "-3" is rejected.
        If Descripcion.Text = "" OrElse cboUbicacion.SelectedValue Is Nothing OrElse Not Integer.TryParse(Cantidad.Text, Qty) OrElse Qty <= 0 Then
            _MSG.SetMessage("Debe indicar producto, ubicación y una cantidad válida", True, "POSTrax")
            Exit Sub
        End If
        ' The reference is stored with a "Recibo: " prefix, and the empty origin makes this an
        ' entry into stock.
        MoverStock(Codigo.Text.Trim, Qty, Nothing, Nothing, CStr(cboUbicacion.SelectedValue), CInt(cboEmpresa.SelectedValue), "Recibo: " & Referencia.Text, "R")
        _MSG.SetMessage("Producto recibido en inventario", True, "POSTrax")
        Codigo.Text = "" : Descripcion.Text = "" : Cantidad.Text = "" : Referencia.Text = ""
        LoadData()
    End Sub
End Class
