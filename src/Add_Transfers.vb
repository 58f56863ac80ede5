''' <summary>
''' A transfer order: "nuevo" (or "") hosts Transfercias_Proceso_Completar to create one; an order
''' number shows its lines and completes it, moving the stock from Origen to Ubicacion.
''' </summary>
Partial Public Class Add_Transfers
    Public Shared _codigoProducto As String
    Dim _MSG As New My_Data
    Dim Norden As Integer

    Public Sub New(ByVal Parameter As String)
        InitializeComponent()
        ' A numeric parameter is the order number and keeps the designed screen; nuevo or an empty
        ' text falls through to the creation control.
        If Integer.TryParse(Parameter, Norden) Then Exit Sub
        Dim Nueva As New Transfercias_Proceso_Completar With {.Dock = DockStyle.Fill}
        ' The window takes the creation control's size before it replaces every designed control.
        Size = Nueva.Size
        Controls.Clear()
        Controls.Add(Nueva)
    End Sub

    Private Function Lineas() As DataTable
        ' An order's lines in entry order; the left join keeps lines whose code has no product
        ' definition.
        Return _MSG.Conect.Consultar("Select T.Codigo,Producto=PD.Description,T.Cantidad,Origen=T.Origen,EmpresaOrigen=T.IdbusinessOrigen,Destino=T.Ubicacion,Empresa=T.Idbusiness,T.Status_Transfer,T.Comentario from TansferenciaOrden T left join Part_Definition PD on PD.Cod_Product=T.Codigo where T.Norden=@p0 order by T.ID", Norden)
    End Function

    Private Sub Add_Transfers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' In creation mode Norden stays 0 and the designed grid is not loaded.
        If Norden = 0 Then Exit Sub
        Title_Name1.LblTituloVenta.Text = "Orden de Transferencia " & Norden.ToString("00000")
        RadGridView1.DataSource = Lineas()
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Dim dt = Lineas()
        ' The order needs at least one line with Status_Transfer 0; a null status counts as
        ' completed.
        If dt.Rows.Count = 0 OrElse dt.Select("isnull(Status_Transfer,1)=0").Length = 0 Then
            _MSG.SetMessage("La orden no está pendiente de completar", True, "POSTrax")
            Exit Sub
        End If
        For Each r As DataRow In dt.Rows
            ' Sums the positive quantities of that product at the origin location and origin
            ' company.
            Dim Existe = _MSG.Conect.Consultar("Select isnull(sum(Quantity),0) from Object where Serial=@p0 and Location=@p1 and idbusiness=@p2 and Quantity>0", CInt(r("Codigo")), r("Origen"), r("EmpresaOrigen")).Rows(0)(0)
            ' Every line is checked before anything moves, so one short line stops the whole
            ' order.
            If CInt(Existe) < CInt(r("Cantidad")) Then
                _MSG.SetMessage("Inventario insuficiente del producto " & CStr(r("Codigo")) & " en la ubicación " & CStr(r("Origen")), True, "POSTrax")
                Exit Sub
            End If
        Next
        If MsgBox("Esta seguro de completar la transferencia?", vbYesNo, "MIBENIA") <> vbYes Then Exit Sub
        For Each r As DataRow In dt.Rows
            ' Each line's stock moves from its origin location and company to its destination,
            ' tagged with the order number.
            Receiving_Production.MoverStock(CStr(r("Codigo")), CInt(r("Cantidad")), r("Origen"), r("EmpresaOrigen"), CStr(r("Destino")), CInt(r("Empresa")), "Transferencia: " & Norden, "T")
        Next
        ' All lines of the order are marked completed together.
        _MSG.Conect.Consultar("Update TansferenciaOrden set Status_Transfer=1 where Norden=@p0", Norden)
        _MSG.SetMessage("Transferencia completada", True, "POSTrax")
        RadGridView1.DataSource = Lineas()
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        Dim frm As New Form_ContainerReports(CStr(Norden), "OrderTransfer", "", "", "", "", "", "", "")
        frm.Show()
    End Sub
End Class
