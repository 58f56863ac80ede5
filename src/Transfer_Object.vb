''' <summary>
''' One line of a transfer order (product and quantity), docked in ShowDialoGeneral; "Agregar"
''' closes the dialog with OK once the product exists and the quantity is a whole number above 0.
''' </summary>
Partial Public Class Transfer_Object
    Public Empresa As Integer
    Dim _MSG As New My_Data

    Private Sub Transfer_Object_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Producto a Transferir"
    End Sub

    Private Sub RadButton1_Click(sender As Object, e As EventArgs) Handles RadButton1.Click
        Add_Transfers._codigoProducto = Nothing
        Using f As New BuscarProducto(0, Empresa, 0, "Transferencia")
            f.ShowDialog()
        End Using
        If Not String.IsNullOrEmpty(Add_Transfers._codigoProducto) Then Codigo.Text = Add_Transfers._codigoProducto
        Codigo_Leave(Nothing, Nothing)
    End Sub

    Private Sub Codigo_Leave(sender As Object, e As EventArgs) Handles Codigo.Leave
        Dim dt = _MSG.Conect.Consultar("Select Description from Part_Definition where Cod_Product=@p0", Codigo.Text.Trim)
        Descripcion.Text = If(dt.Rows.Count > 0, CStr(dt.Rows(0)(0)), "")
    End Sub

    Private Sub RadButton2_Click(sender As Object, e As EventArgs) Handles RadButton2.Click
        Codigo_Leave(Nothing, Nothing)
        Dim Qty As Integer
        If Descripcion.Text = "" OrElse Not Integer.TryParse(Cantidad.Text, Qty) OrElse Qty <= 0 Then
            _MSG.SetMessage("Debe indicar un producto existente y una cantidad válida", True, "POSTrax")
            Exit Sub
        End If
        ParentForm.DialogResult = DialogResult.OK
    End Sub
End Class
