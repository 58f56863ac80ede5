''' <summary>
''' Purchase-order log: lists Purchase_Header and starts Add_Purchase in the chosen mode (Valor).
''' </summary>
Partial Public Class Ver_LogPurchase
    Dim _SQL As New My_Data
    ''' <summary>
    ''' Shared mode for Add_Purchase, set before each instance is created.
    ''' </summary>
    Public Shared Valor As Integer

    Private Sub LoadData()
        ' Total is the sum of Qty*Precie over the order's details, or 0 when it has none.
        RadGridView1.DataSource = _SQL.Conect.SQLDataTable("Select [Orden Compra]=H.Purchase_Code,Fecha=H.Date_Purchase,Proveedor=P.Company,Vendedor=H.name_provider,Factura=H.N_Shipper," &
            "Total=(Select isnull(sum(D.Qty*D.Precie),0) from Purchase_Details D where D.Purchase_Code=H.Purchase_Code),Estado=H.Status from Purchase_Header H left join Provider P on P.Code_Provider=H.Code_Provider order by H.Purchase_Code desc")
    End Sub

    Private Sub Ver_LogPurchase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Ordenes de Compra"
        LoadData()
    End Sub

    Private Sub AbrirCompra(Modo As Add_Purchase.VAL_LIST)
        ' Valor must be set before Add_Purchase is constructed.
        Valor = Modo
        Dim f As New Add_Purchase
        ' The Container is sized to the control before hosting it, as in Form1.AbrirEnContainer.
        My.Forms.Container.Width = f.Width
        My.Forms.Container.Height = f.Height
        My.Forms.Container.AbrirControlUserInPanel(f)
        My.Forms.Container.StartPosition = FormStartPosition.CenterScreen
        My.Forms.Container.Show()
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        AbrirCompra(Add_Purchase.VAL_LIST.Ingreso_Nuevo)
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        AbrirCompra(Add_Purchase.VAL_LIST.Ingreso_Plantilla)
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Cell 0 is the [Orden Compra] column, because of the order of the query's columns.
        RportViwer.NameParameter1 = CStr(RadGridView1.CurrentRow.Cells(0).Value)
        RportViwer.NameReport = "Orden_Compra"
        RportViwer.Show()
    End Sub

    Private Sub RadMenuItem4_Click(sender As Object, e As EventArgs) Handles RadMenuItem4.Click
        LoadData()
    End Sub
End Class
