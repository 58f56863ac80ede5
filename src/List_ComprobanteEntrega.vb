''' <summary>
''' Lists invoices within a date range, shows whether each already has a delivery receipt, and lets
''' the user create or cancel that receipt. LoadDataShipper builds the query from the two date
''' pickers, plus an optional filter chosen in ComboBox1 using the text in RadTextBox1, and binds
''' the result to the grid. The search menu item and the Enter key call it directly, and the create
''' and cancel actions call it again afterwards so the grid shows the change. Receipt numbers come
''' from a counter in the Parameters table, which the insert batch advances.
''' </summary>
Public Class List_ComprobanteEntrega
    Dim MSG As New My_Data
    Private SQL As New My_Data
    Dim dt As New DataTable
    Dim SQLstring As String
    Private Sub LoadDataShipper()
        Dim CodigoWhere, NombreWhere As String
        ' DISTINCT collapses the repeated rows the product joins give an invoice with several
        ' items. The range runs from midnight of the first day to the last second of the second.
        SQLstring = "SELECT distinct Q.N_Shipper AS NFactura, CASE WHEN Q.Type_Shipper = 0 THEN 'Cliente Detalle' ELSE 'Cliente Empresarial' END AS[Tipo Factura],  [Nombre Cliente]=CASE WHEN Q.Type_Shipper = 0 then Q.Name else C.Name end,  Q.Seller AS Vendedor,Name=E.Name+' ' + E.LastName, Estatus= Q.Status,  [Existe Comprobante]=dbo.Comprobante(q.N_Shipper)  FROM  Shipper AS Q INNER JOIN   Object AS O ON Q.Serial_Product = O.Serial Left JOIN    Cliente AS C ON C.Cod_Client = Q.ID_Client INNER JOIN   Employe AS E ON E.Cod_Empleoye = Q.Seller INNER JOIN   Part_Definition AS PD ON PD.Cod_Product = O.Part  where Q.Date_Shipper between '" & DateTimePicker1.Value.Date & "' and '" & DateTimePicker2.Value.Date.AddDays(1).AddSeconds(-1) & "'"
        CodigoWhere = String.Empty
        NombreWhere = String.Empty
        ' Only "NFactura" and "Cliente" add a filter; any other combo text leaves both fragments
        ' empty. Quotes in the search text are doubled so it stays inside one SQL literal, e.g.
        ' O'Neil becomes O''Neil.
        If ComboBox1.Text = "NFactura" Then
            If RadTextBox1.Text.Length > 0 Then
                CodigoWhere = " and Q.N_Shipper like '%" & RadTextBox1.Text.ToString.Replace("'", "''") & "%'"
            End If
        ElseIf ComboBox1.Text = "Cliente" Then
            If RadTextBox1.Text.Length > 0 Then
                ' Matches the same name expression the grid shows: the shipper's own name for
                ' detail customers (type 0), otherwise the client record's name.
                NombreWhere = " and CASE WHEN Q.Type_Shipper = 0 then Q.Name else C.Name end like '%" & RadTextBox1.Text.ToString.Replace("'", "''") & "%'"
            End If
        End If
        If ComboBox1.Text = "" Then
            SQLstring = SQLstring
        Else
            SQLstring += CodigoWhere + NombreWhere
        End If
        ' Assigning a new table replaces the grid contents on every call instead of appending.
        dt = SQL.Conect.SQLDataTable(SQLstring)
        ' When no rows match, the grid is emptied.
        RadGridView1.DataSource = dt
    End Sub

    Private Sub RadMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem1.Click
        LoadDataShipper()
    End Sub

    Private Sub List_ComprobanteEntrega_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form opens with a thirty-day window ending today, and nothing loads until the user
        ' searches.
        DateTimePicker1.Value = Date.Today.AddDays(-30)
        DateTimePicker2.Value = Date.Today
    End Sub

    Private Sub RadTextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadTextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            LoadDataShipper()
        End If
    End Sub

    Private Sub RadMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem2.Click
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim Fila = RadGridView1.CurrentRow
        ' Blocks a second receipt for the same invoice, using the value the Comprobante function
        ' returned at the last load.
        If CStr(Fila.Cells("Existe Comprobante").Value) = "Si" Then
            MSG.SetMessage("La factura ya tiene comprobante de entrega", True, "POSTrax")
            Exit Sub
        End If
        ' Reads the next receipt number; the Isnull fallback supplies a starting value when the
        ' column is null.
        Dim Id As Integer = CInt(SQL.Conect.SQLDlookup("Isnull(ID_Delivery,2016001)", "Parameters", ""))
        ' One batch inserts the receipt and advances the counter. TOP 1 is needed because the
        ' query joins Shipper to one product per row, so an invoice can span several rows. The
        ' client name fills both Nombre and Atencion. With Id 5, the receipt gets 5 and the
        ' counter becomes 6.
        SQL.Conect.Consultar("Insert into Delivery_Receipt (ID_Delivery,Nombre,Purchase_Code,Atencion,Address,Seller) Select top 1 @p0,@p1,@p2,@p1,Address,Seller from Shipper where N_Shipper=@p2 " &
                                       "Update Parameters set ID_Delivery=@p0+1", Id, Fila.Cells("Nombre Cliente").Value, CStr(Fila.Cells("NFactura").Value))
        MSG.SetMessage("Comprobante de entrega generado con numero: " & Id, True, "POSTrax")
        LoadDataShipper()
    End Sub

    Private Sub RadMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem3.Click
        ' Cancelling applies only to rows whose receipt exists.
        If RadGridView1.CurrentRow Is Nothing OrElse CStr(RadGridView1.CurrentRow.Cells("Existe Comprobante").Value) <> "Si" Then Exit Sub
        If MsgBox("Esta seguro de anular el comprobante de la factura?", vbYesNo, "MIBENIA") = vbYes Then
            ' Removes every receipt tied to the invoice. The Parameters counter is left unchanged,
            ' so numbers are not reused.
            SQL.Conect.Consultar("Delete from Delivery_Receipt where Purchase_Code=@p0", CStr(RadGridView1.CurrentRow.Cells("NFactura").Value))
            LoadDataShipper()
        End If
    End Sub
End Class
