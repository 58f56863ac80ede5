Public Class List_ComprobanteEntrega
    Dim MSG As New My_Data
    Private SQL As New My_Data
    Dim dt As New DataTable
    Dim SQLstring As String
    Private Sub LoadDataShipper()
        Dim CodigoWhere, NombreWhere As String
        ' DISTINCT collapses the repeated rows the product joins give an invoice with several
        ' items. Both picker values are cut to midnight before use.
        SQLstring = "SELECT distinct Q.N_Shipper AS NFactura, CASE WHEN Q.Type_Shipper = 0 THEN 'Cliente Detalle' ELSE 'Cliente Empresarial' END AS[Tipo Factura],  [Nombre Cliente]=CASE WHEN Q.Type_Shipper = 0 then Q.Name else C.Name end,  Q.Seller AS Vendedor,Name=E.Name+' ' + E.LastName, Estatus= Q.Status,  [Existe Comprobante]=dbo.Comprobante(q.N_Shipper)  FROM  Shipper AS Q INNER JOIN   Object AS O ON Q.Serial_Product = O.Serial Left JOIN    Cliente AS C ON C.Cod_Client = Q.ID_Client INNER JOIN   Employe AS E ON E.Cod_Empleoye = Q.Seller INNER JOIN   Part_Definition AS PD ON PD.Cod_Product = O.Part  where Q.Date_Shipper between '" & DateTimePicker1.Value.Date & "' and '" & DateTimePicker2.Value.Date & "'"
        CodigoWhere = String.Empty
        NombreWhere = String.Empty
        If ComboBox1.Text = "NFactura" Then
            If RadTextBox1.Text.Length > 0 Then
                ' Doubling single quotes keeps the search text inside the SQL literal.
                CodigoWhere = " and Q.N_Shipper like '%" & RadTextBox1.Text.ToString.Replace("'", "''") & "%'"
            End If
        ElseIf ComboBox1.Text = "Cliente" Then
            If RadTextBox1.Text.Length > 0 Then
                ' The filter repeats the CASE expression because SQL cannot use the [Nombre
                ' Cliente] alias in WHERE.
                NombreWhere = " and CASE WHEN Q.Type_Shipper = 0 then Q.Name else C.Name end like '%" & RadTextBox1.Text.ToString.Replace("'", "''") & "%'"
            End If
        End If
        If ComboBox1.Text = "" Then
            SQLstring = SQLstring
        Else
            SQLstring += CodigoWhere + NombreWhere
        End If
        dt = SQL.Conect.SQLDataTable(SQLstring)
        ' When no rows match, the grid keeps the previous result.
        If dt.Rows.Count > 0 Then
            RadGridView1.DataSource = dt
        End If
    End Sub

    Private Sub RadMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem1.Click
        LoadDataShipper()
    End Sub

    Private Sub List_ComprobanteEntrega_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default range covers the last 30 days, including today.
        DateTimePicker1.Value = Date.Today.AddDays(-30)
        DateTimePicker2.Value = Date.Today
    End Sub

    Private Sub RadTextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadTextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            LoadDataShipper()
        End If
    End Sub

    Private Sub RadMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem2.Click

    End Sub
End Class
