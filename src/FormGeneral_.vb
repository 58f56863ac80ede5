''' <summary>
''' Delivery receipts: View_OC on the left picks a purchase order, the grid shows its receipts
''' (all receipts until one is picked).
''' </summary>
Partial Public Class FormGeneral_
    Dim _SQL As New My_Data

    Private Sub LoadData()
        RadGridView1.DataSource = _SQL.Conect.Consultar("Select Comprobante=D.ID_Delivery,[Orden Compra]=D.Purchase_Code,D.Nombre,D.Atencion,Direccion=D.Address,Vendedor=E.Name+' '+E.LastName,Fecha=D.DateRegister from Delivery_Receipt D left join Employe E on E.Cod_Empleoye=D.Seller where @p0=1 or D.Purchase_Code=@p1 order by D.ID_Delivery",
                                                        If(View_OC1._validate, 0, 1), CStr(View_OC1.ValueOC))
    End Sub

    Private Sub FormGeneral__Load(sender As Object, e As EventArgs) Handles MyBase.Load
        View_OC1.Title_Name1.LblTituloVenta.Text = "Ordenes de Compra"
        AddHandler View_OC1.DataGridView1.CellClick, Sub() LoadData()
        LoadData()
    End Sub
End Class
