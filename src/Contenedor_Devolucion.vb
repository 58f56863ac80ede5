''' <summary>
''' Return of goods of an issued invoice: the user writes in "Devolver" how much of each line comes
''' back. Saving writes the lines to Shipper_Dev under the next Parameters.N_Credito number, with the
''' invoice in ID_Quotation, puts the stock back in the seller's sales warehouse and offers the
''' "Devolucion" report.
''' </summary>
Partial Public Class Contenedor_Devolucion
    Dim _SQL As New My_Data
    ''' <summary>
    ''' The invoice number, fixed when the screen is built.
    ''' </summary>
    Private ReadOnly _NShipper As Integer
    ''' <summary>
    ''' Set by the save and read by the report option.
    ''' </summary>
    Private _NDevolucion As Integer

    Public Sub New(ByVal nShipper As String)
        InitializeComponent()
        _NShipper = CInt(nShipper)
        Title_Name1.LblTituloVenta.Text = "Devolucion de Factura " & _NShipper
        ' Only issued lines are listed; Facturado falls back to Quantity_Complete when Quantity is
        ' null, and Devolver starts at 0.
        RadGridView1.DataSource = _SQL.Conect.Consultar("Select S.ID, Codigo=S.Serial_Product, Descripcion=PD.Description, Facturado=isnull(S.Quantity,S.Quantity_Complete), Devolver=0
                                                         from Shipper S left join Part_Definition PD on PD.Cod_Product=cast(S.Serial_Product as varchar(50))
                                                         where S.N_Shipper=@p0 and S.Status='Emitida' order by S.ID", _NShipper)
        ' Columns 0 to 3 are locked, so only Devolver can be typed in.
        For i As Integer = 0 To 3
            RadGridView1.Columns(i).ReadOnly = True
        Next
        RadGridView1.Columns(0).IsVisible = False
    End Sub

    ' Runs Texto with @p0 the return's number, @p1 the invoice line's ID, @p2 the quantity, @p3 Total
    ' or Parcial and @p4 the user.
    Private Sub Ejecutar(ByVal Texto As String, ByVal ID As Object, ByVal Cantidad As Integer, ByVal Termino As String)
        ' @p4 is the user chosen in Form1's user list.
        _SQL.Conect.Consultar(Texto, _NDevolucion, ID, Cantidad, Termino, Form1.CboUsuario.SelectedValue.ToString)
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        ' Val turns an empty or non-numeric cell into 0, so only lines with a positive quantity
        ' are returned.
        Dim Lineas = RadGridView1.Rows.Where(Function(r) Val(r.Cells(4).Value) > 0).ToList
        If Lineas.Count = 0 Then
            MsgBox("Indique la cantidad a devolver de al menos un producto.", MsgBoxStyle.Information, "POSTrax")
            Exit Sub
        End If
        If Lineas.Any(Function(r) Val(r.Cells(4).Value) > Val(r.Cells(3).Value)) Then
            MsgBox("La cantidad a devolver no puede ser mayor a la facturada.", MsgBoxStyle.Information, "POSTrax")
            Exit Sub
        End If
        ' Total only when every listed line comes back in full, e.g. 3 of 5 on one line gives
        ' Parcial.
        Dim Termino As String = If(RadGridView1.Rows.All(Function(r) Val(r.Cells(4).Value) = Val(r.Cells(3).Value)), "Total", "Parcial")
        ' Parameters.N_Credito is the return's number; a null gives 1.
        _NDevolucion = CInt(_SQL.Conect.SQLDlookup("isnull(max(N_Credito),1)", "Parameters", ""))
        For Each r In Lineas
            Dim ID = r.Cells(0).Value, Cantidad = CInt(Val(r.Cells(4).Value))
            ' Copies the invoice line with the returned quantity, Total or Parcial in
            ' Part_Complete, and the client's name from Cliente when the line has none.
            Ejecutar("Insert into Shipper_Dev (N_Shipper,ID_Quotation,Type_Shipper,ID_Client,IdCliente,Name,Seller,Serial_Product,Part_Complete,Quantity_Complete,Status,Discount,ID_Business,Users)
                          Select @p0,S.N_Shipper,S.Type_Shipper,S.ID_Client,S.IdCliente,isnull(S.Name,C.Name),S.Seller,S.Serial_Product,@p3,@p2,'Emitida',S.Discount,S.ID_Business,@p4
                          from Shipper S left join Cliente C on C.Cod_Client=S.ID_Client where S.ID=@p1", ID, Cantidad, Termino)
            ' The goods go back to the sales warehouse of the invoice's seller, as a void does.
            Ejecutar("Insert into Object (Serial,Part,Location,Quantity,idbusiness,Users,Description)
                          Select S.Serial_Product,cast(S.Serial_Product as varchar(50)),B.Locacion,0,S.ID_Business,@p4,'Devolucion: '+cast(@p0 as varchar(20))
                          from Shipper S join bodegaventa B on B.users=S.Seller and B.empresa=S.ID_Business
                          where S.ID=@p1 and not exists (Select * from Object O where O.Serial=S.Serial_Product and O.Location=B.Locacion)", ID, Cantidad, Termino)
            ' Adds the quantity to the lowest-ID stock row at the seller's sales location; the
            ' insert above makes sure one exists.
            Ejecutar("Update Object set Quantity=Quantity+@p2 where ID_Object_Stock=(Select min(O.ID_Object_Stock) from Object O join Shipper S on S.Serial_Product=O.Serial
                          join bodegaventa B on B.users=S.Seller and B.empresa=S.ID_Business and B.Locacion=O.Location where S.ID=@p1)", ID, Cantidad, Termino)
            ' Each returned line is logged with type D and the return and invoice numbers.
            Ejecutar("Insert into Audit_trial (Serial,Part,To_From,To_Loc,Description,Quantity,Users,TransferATType,Date_Stamp)
                          Select Serial_Product,cast(Serial_Product as varchar(50)),'','','Devolucion '+cast(@p0 as varchar(20))+' de Factura: '+cast(N_Shipper as varchar(20)),@p2,@p4,'D',GETDATE() from Shipper where ID=@p1", ID, Cantidad, Termino)
        Next
        ' Moves the counter past this return; the zero ID and quantity are not used by this query.
        Ejecutar("Update Parameters set N_Credito=@p0+1", 0, 0, Termino)
        ' Saving is disabled so the same return cannot be written twice, and printing is enabled.
        RadMenuItem1.Enabled = False
        RadMenuItem2.Enabled = True
        If MsgBox("Devolucion generada, numero: " & _NDevolucion & ". ¿Desea imprimirla?", MsgBoxStyle.YesNo, "POSTrax") = MsgBoxResult.Yes Then RadMenuItem2.PerformClick()
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        ' The report takes the return number, which is set only after a save.
        Dim Reporte As New Form_ContainerReports(CStr(_NDevolucion), "Devolucion", "", "", "", "", "", "", "")
        Reporte.Show()
    End Sub
End Class
