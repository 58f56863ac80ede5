' Lists quotations or invoices for the current business in Telerik grids and runs the actions
' offered on the selected row. The public _Type field, set before the form loads, picks the mode:
' 0 shows quotations on one page, 1 shows issued invoices and 2 shows annulled invoices on the
' other page, hiding the unused page. Every query and command goes through the shared My_Data
' helper. The row actions read the key held in cell 0 of the current grid row, so the column order
' of the queries matters. Actions that change data, such as turning a quotation into an invoice or
' annulling an invoice, call LoadData afterwards to rebind the grid.
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.XtraReports.UI
Imports GenCode128
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.UI.Export
Public Class ListViewQuotation1
    ''' <summary>
    ''' Shared database helper; each query and command in this form goes through its Conect member.
    ''' </summary>
    Dim SQL As New My_Data
    Dim MSG As New My_Data
    ''' <summary>
    ''' Holds the outcome of the last SQLCommand issued by a handler; each handler that reads it
    ''' assigns it first on the same path.
    ''' </summary>
    Dim Result As Boolean
    Public _ViewType As Boolean
    ''' <summary>
    ''' Mode selector read by Load, LoadData and several handlers: 0 quotations, 1 issued invoices,
    ''' 2 annulled invoices; any other value leaves both grids unbound. It must be set before the
    ''' form is shown, because Load reads it to pick the title and page.
    ''' </summary>
    Public _Type As Integer
    Public _NQoutation As Integer
    Dim Title As New Title_Name
    Public StrTitle As String

    Dim blnEditMode As Boolean
    ''' <summary>
    ''' Sets the heading from _Type, then seeds the two date ranges before the first LoadData.
    ''' MenuPDFFact, which opens the payment dialog, is made visible only in mode 1. An exception
    ''' during this first load is caught and dropped, so the form still opens.
    ''' </summary>
    Private Sub ListViewQuotation1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If _Type = 0 Then
            Title_Name1.LblTituloVenta.Text = "Listado de Cotizaciones Emitidas"
        ElseIf _Type = 1 Then
            Title_Name1.LblTituloVenta.Text = "Listado de Facturas Emitidas"
            MenuPDFFact.Visibility = Telerik.WinControls.ElementVisibility.Visible
        End If
        If _Type = 2 Then
            Title_Name1.LblTituloVenta.Text = "Listado de Facturas Anuladas"
        End If
        Try
            ' Pickers 1 and 2 bound the invoice queries and start 20 days back; pickers 4 and 3
            ' bound the quotation queries and start 2 days back. On the 25th of a month, for
            ' example, the invoice range starts on the 5th.
            RadDateTimePicker1.Value = Date.Now.AddDays(-20)
            RadDateTimePicker2.Value = Date.Now
            RadDateTimePicker4.Value = Date.Now.AddDays(-2)
            RadDateTimePicker3.Value = Date.Now
            LoadData()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Rebinds the grid for the current mode, collapsing the other page's tab and selecting the
    ''' page that stays. Each query is limited to the business id looked up from Business, and dates
    ''' are compared through Convert(date,...), which drops the time so both end days are included.
    ''' Handlers call it again after creating, deleting or annulling records.
    ''' </summary>
    Private Sub LoadData()
        If _Type = 0 Then
            ' Only one tab stays visible per mode; casting Parent to RadPageView lets the code
            ' select the page that remains.
            RadPageViewPage2.Item.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            CType(RadPageViewPage1.Parent, Telerik.WinControls.UI.RadPageView).SelectedPage = RadPageViewPage1
            Dim dt As New DataTable
            ' The display number left-pads QuotationID with zeros to eight characters and prefixes
            ' '000-001-01-': QuotationID 42 has length 2, so '000000'+'42' gives '00000042' and
            ' NCotizacion becomes '000-001-01-00000042'. An ID longer than eight characters
            ' matches no WHEN and yields NULL. Because every number has the same width, ordering
            ' the text descending puts the highest quotation first. Distinct folds the per-product
            ' rows of the joins back to one row per quotation when their other columns agree.
            Dim c As String = "Select Distinct dt.NQuotation,dt.NCotizacion,dt.Cliente,dt.[Fecha Cotización],dt.Vendedor,dt.Estatus,[Total Cotización]='Lps '+CONVERT(varchar,dt.[Total Factura],1)
                                                 from (
                                                 Select 	Q.NQuotation,Case when LEN(Q.QuotationID)=1 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0000000' + Ltrim(Rtrim(Q.QuotationID)),8)) 
                                                                              when LEN(Q.QuotationID)=2 then '000-001-01-'+CONVERT(varchar(8),RIGHT('000000' + Ltrim(Rtrim(Q.QuotationID)),8))  
                                                                              when LEN(Q.QuotationID)=3 then '000-001-01-'+CONVERT(varchar(8),RIGHT('00000' + Ltrim(Rtrim(Q.QuotationID)),8))   
                                                                              when LEN(Q.QuotationID)=4 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0000' + Ltrim(Rtrim(Q.QuotationID)),8))    
                                                                              when LEN(Q.QuotationID)=5 then '000-001-01-'+CONVERT(varchar(8),RIGHT('000' + Ltrim(Rtrim(Q.QuotationID)),8))     
                                                                              when LEN(Q.QuotationID)=6 then '000-001-01-'+CONVERT(varchar(8),RIGHT('00' + Ltrim(Rtrim(Q.QuotationID)),8))      
                                                                              when LEN(Q.QuotationID)=7 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0' + Ltrim(Rtrim(Q.QuotationID)),8))       
                                                                              when LEN(Q.QuotationID)=8 then '000-001-01-'+CONVERT(varchar(8),Ltrim(Rtrim(Q.QuotationID)),8) end AS NCotizacion, 
                                                                    Cliente=isnull(case when Q.ID_Client like '%HN-0002017389%' then Q.Name_Client else C.Name end,''),    
                                                                    [Fecha Cotización]=FORMAT(Q.DateQuotation, 'dd/MM/yyyy, HH:mm:ss'),Vendedor=E.Name + ' ' + E.LastName, 
                                                                    Estatus=case when Q.Status=1 then 'Pendiente'   
                                                                                 when Q.Status=2 then 'Facturada' end,  
                                                                    [Total Factura]=cast(QD.Total as money) 
                                                 from Quotation Q 
													join Quotation_Details QD
														on QD.IdQuotatio=Q.NQuotation
                                                    left join Cliente C  		   
                                                 		on C.Cod_Client=Q.ID_Client  	 
                                                 	left join Employe E  		   
                                                 		on E.Cod_Empleoye=Q.Seller  	 
                                                 	join Part_Definition PD  		   
                                                 		on PD.Cod_Product=Q.Serial_Product
                                                 where Q.ID_Business=" & SQL.Conect.SQLDlookup("b.ID", "Business B", "").ToString & " and Convert(date,Q.DateQuotation) between Convert(date,'" & RadDateTimePicker4.Value.ToString("yyyy-MM-dd") & "') and Convert(date,'" & RadDateTimePicker3.Value.ToString("yyyy-MM-dd") & "')  )dt 
                                                ORDER BY dt.NCotizacion DESC"
            ' Cliente takes the name typed on the quotation when ID_Client contains the fixed code
            ' in the query, otherwise the client's name from Cliente. Estatus maps 1 to
            ' 'Pendiente' and 2 to 'Facturada', other values giving NULL. The total becomes text
            ' through money style 1, with thousands separators and two decimals, so 1234.5 is
            ' shown as 'Lps 1,234.50'.
            dt = SQL.Conect.SQLDataTable(c)
            RadGridView2.DataSource = dt
            ' Column 0 is the NQuotation key; hidden columns are still read through Cells(0) by
            ' the row actions. Column 2 is Cliente.
            RadGridView2.Columns(0).IsVisible = False
            RadGridView2.Columns(2).Width = 250
        End If
        If _Type = 1 Then
            RadPageViewPage1.Item.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            CType(RadPageViewPage2.Parent, Telerik.WinControls.UI.RadPageView).SelectedPage = RadPageViewPage2
            Dim dt As New DataTable
            ' NFactura pads N_Shipper the same way as quotation numbers. Termino Factura comes
            ' from the client's FormatPrinted flag, where 0 gives 'Cliente Detalle'. Nombre
            ' Cliente uses the name stored on the invoice when Type_Shipper is 0. Items sums
            ' Quantity over the invoice's product rows, so rows of 3 and 2 give 5. Estado Pago
            ' compares the detail total with the summed payments, both cast to decimal(18,2), and
            ' reads 'Pagada' only on an exact match: 1500.00 paid against 1500.00 is 'Pagada',
            ' while 1000.00 or 1600.00 stays 'Pendiente'.
            Dim c As String = "Select *  
           from ( 
               SELECT	Q.N_Shipper,Case when LEN(Q.N_Shipper)=1 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0000000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=2 then '000-001-01-'+CONVERT(varchar(8),RIGHT('000000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=3 then '000-001-01-'+CONVERT(varchar(8),RIGHT('00000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=4 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=5 then '000-001-01-'+CONVERT(varchar(8),RIGHT('000' + Ltrim(Rtrim(Q.N_Shipper)),8)) 
                                                    when LEN(Q.N_Shipper)=6 then '000-001-01-'+CONVERT(varchar(8),RIGHT('00' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=7 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=8 then '000-001-01-'+CONVERT(varchar(8),Ltrim(Rtrim(Q.N_Shipper)),8) end AS NFactura, 
            CASE WHEN C.FormatPrinted = 0 THEN 'Cliente Detalle' ELSE 'Cliente Empresarial' END AS [Termino Factura],
                  [Nombre Cliente]=CASE WHEN Q.Type_Shipper = 0 then Q.Name else C.Name end, FechaFactura=FORMAT(Q.Date_Shipper, 'dd/MM/yyyy, HH:mm:ss'),
                  E.Name  AS Vendedor,[Nombre Vendedor]=E.Name+' ' + E.LastName, SUM(Q.Quantity) AS Items, 
                  Estatus= Q.Status,[Estado Pago]=(Select EstdoPago=case when Fact.Total = isnull(Pag.Pagado,0) then 'Pagada' else 'Pendiente' end
												   from (
														 Select IdQuotatio,Total=CAST(ISNULL(Total,0) as decimal(18,2))
														 from Shipper_Details
														 where IdQuotatio=Q.N_Shipper)Fact
												   left join (
														 Select N_shipper,Pagado=CAST(ISNULL(SUM(Value_Payment),0) as decimal(18,2))
														 from Payment_Shipper PS
														 where PS.N_shipper=Q.N_Shipper
														 group by N_shipper) Pag
												   on Fact.IdQuotatio=Pag.N_shipper),
				  [Tipo Factura]=Q.TipoFactura,
               Total='Lps '+CONVERT(varchar,cast(Sd.Total as money),1)
           FROM  Shipper AS Q join Shipper_Details Sd on SD.IdQuotatio=Q.N_Shipper INNER JOIN
                   Cliente AS C ON C.Cod_Client = Q.ID_Client INNER JOIN
                   Employe AS E ON E.Cod_Empleoye = Q.Seller INNER JOIN
                   Part_Definition AS PD ON PD.Cod_Product = Q.Serial_Product
           where Q.ID_Business=" & SQL.Conect.SQLDlookup("b.ID", "Business B", "").ToString & " and Convert(date,Q.Date_Shipper) between Convert(date,'" & RadDateTimePicker1.Value.ToString("yyyy-MM-dd") & "') and Convert(date,'" & RadDateTimePicker2.Value.ToString("yyyy-MM-dd") & "')
  GROUP BY Q.N_Shipper,Q.Type_Shipper,C.FormatPrinted, C.Name, Q.Seller, E.Name,
					Q.Status,Q.TipoFactura,Q.Name,E.LastName,FORMAT(Q.Date_Shipper, 'dd/MM/yyyy, HH:mm:ss'),Sd.Total  )data "
            ' Inner joins to Cliente, Employe and Part_Definition leave out any invoice whose
            ' client, seller or product has no matching row.
            dt = SQL.Conect.SQLDataTable(c)
            ' An empty result keeps whatever the grid was bound to before, instead of clearing it.
            If dt.Rows.Count > 0 Then
                RadGridView1.DataSource = dt
                ' Column order from the query: 0 is the N_Shipper key (hidden), 3 Nombre Cliente,
                ' 6 Nombre Vendedor (hidden), and 10 Tipo Factura, which RadMenuItem4 reads by
                ' index.
                RadGridView1.Columns(6).IsVisible = False
                RadGridView1.Columns(0).IsVisible = False
                RadGridView1.Columns(3).Width = 300
            End If
        End If
        ' Annulled invoices are listed with no date filter. The number is the raw N_Shipper, so
        ' column 0 stays visible and still serves as the key. Termino Factura here follows
        ' Type_Shipper instead of the client flag. The inner join on distinct Object serials keeps
        ' only invoices whose product serial appears in Object, while Cliente is a left join.
        If _Type = 2 Then
            RadPageViewPage1.Item.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            CType(RadPageViewPage2.Parent, Telerik.WinControls.UI.RadPageView).SelectedPage = RadPageViewPage2
            Dim dt As New DataTable
            dt = SQL.Conect.SQLDataTable("SELECT	Q.N_Shipper AS NFactura, CASE WHEN Q.Type_Shipper = 0 THEN 'Cliente Detalle' ELSE 'Cliente Empresarial' END AS [Termino Factura],
		                                            [Nombre Cliente]=CASE WHEN Q.Type_Shipper = 0 then Q.Name else C.Name end, E.Name AS Vendedor,Name=E.Name+' ' + E.LastName, 
		                                            SUM(Q.Quantity) AS Items, Estatus= Q.Status,
                                            Total= SD.Total
                                            FROM  Shipper AS Q join Shipper_Details SD on SD.IdQuotatio=Q.N_Shipper INNER JOIN  
	                                            (select distinct Serial from Object) AS O ON Q.Serial_Product = O.Serial Left JOIN   
	                                            Cliente AS C ON C.Cod_Client = Q.ID_Client INNER JOIN  
	                                            Employe AS E ON E.Cod_Empleoye = Q.Seller INNER JOIN  
	                                            Part_Definition AS PD ON PD.Cod_Product = O.Serial  
                                            where Q.ID_Business=" & SQL.Conect.SQLDlookup("b.ID", "Business B", "").ToString & " and Q.Status='Anulada'
                                            GROUP BY Q.N_Shipper,Q.Type_Shipper, C.Name, Q.Seller, E.Name,Q.Status,Q.Name,E.LastName,Q.Discount,SD.Total")
            RadGridView1.DataSource = dt
            ' RadMenu1 is hidden only in this mode; modes 0 and 1 keep it as laid out.
            RadMenu1.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Re-runs the quotation listing with an extra filter, QuotationID LIKE '%text%', on the raw
    ''' ID, not the padded number, so typing 42 also matches 142 or 420. Single quotes in the search
    ''' box are doubled so they stay inside the literal. It does nothing outside mode 0 and is
    ''' disabled while MenuCrearFact runs.
    ''' </summary>
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        If _Type = 0 Then
            RadPageViewPage2.Item.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            CType(RadPageViewPage1.Parent, Telerik.WinControls.UI.RadPageView).SelectedPage = RadPageViewPage1
            Dim dt As New DataTable
            dt = SQL.Conect.SQLDataTable("Select Distinct dt.NQuotation,dt.NCotizacion,dt.Cliente,dt.[Fecha Cotización],dt.Vendedor,dt.Estatus,[Total Cotización]='Lps '+CONVERT(varchar,dt.[Total Factura],1)
                                                 from (
                                                 Select 	Q.NQuotation,Case when LEN(Q.QuotationID)=1 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0000000' + Ltrim(Rtrim(Q.QuotationID)),8)) 
                                                                              when LEN(Q.QuotationID)=2 then '000-001-01-'+CONVERT(varchar(8),RIGHT('000000' + Ltrim(Rtrim(Q.QuotationID)),8))  
                                                                              when LEN(Q.QuotationID)=3 then '000-001-01-'+CONVERT(varchar(8),RIGHT('00000' + Ltrim(Rtrim(Q.QuotationID)),8))   
                                                                              when LEN(Q.QuotationID)=4 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0000' + Ltrim(Rtrim(Q.QuotationID)),8))    
                                                                              when LEN(Q.QuotationID)=5 then '000-001-01-'+CONVERT(varchar(8),RIGHT('000' + Ltrim(Rtrim(Q.QuotationID)),8))     
                                                                              when LEN(Q.QuotationID)=6 then '000-001-01-'+CONVERT(varchar(8),RIGHT('00' + Ltrim(Rtrim(Q.QuotationID)),8))      
                                                                              when LEN(Q.QuotationID)=7 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0' + Ltrim(Rtrim(Q.QuotationID)),8))       
                                                                              when LEN(Q.QuotationID)=8 then '000-001-01-'+CONVERT(varchar(8),Ltrim(Rtrim(Q.QuotationID)),8) end AS NCotizacion, 
                                                                    Cliente=isnull(case when Q.ID_Client like '%HN-0002017389%' then Q.Name_Client else C.Name end,''),    
                                                                    [Fecha Cotización]=FORMAT(Q.DateQuotation, 'dd/MM/yyyy, HH:mm:ss'),Vendedor=E.Name + ' ' + E.LastName, 
                                                                    Estatus=case when Q.Status=1 then 'Pendiente'   
                                                                                 when Q.Status=2 then 'Facturada' end,  
                                                                    [Total Factura]=cast(QD.Total as money) 
                                                            from Quotation Q 
			                                                join Quotation_Details QD
				                                                on QD.IdQuotatio=Q.NQuotation  	   
                                                            left join Cliente C  		   
                                                                on C.Cod_Client=Q.ID_Client  	 
                                                            left join Employe E  		   
                                                                on E.Cod_Empleoye=Q.Seller  	 
                                                            join Part_Definition PD  		   
                                                                on PD.Cod_Product=Q.Serial_Product
                                                            where Q.ID_Business=" & SQL.Conect.SQLDlookup("b.ID", "Business B", "").ToString & " and Convert(date,Q.DateQuotation) between Convert(date,'" & RadDateTimePicker4.Value.ToString("yyyy-MM-dd") & "') and Convert(date,'" & RadDateTimePicker3.Value.ToString("yyyy-MM-dd") & "')  and Q.QuotationID like '%" & txtBuscarCoti.Text.Replace("'", "''") & "%'  )dt
                                                        ORDER BY dt.NCotizacion DESC")
            RadGridView2.DataSource = dt
            RadGridView2.Columns(0).IsVisible = False
            RadGridView2.Columns(2).Width = 250
        End If

    End Sub

    ''' <summary>
    ''' Opens the 'Cotizacion' report for the NQuotation key of the selected row; the empty strings
    ''' fill the remaining report parameters. Any error, such as having no current row, is shown in
    ''' a message box.
    ''' </summary>
    Private Sub MenuPrintCoti_Click(sender As Object, e As EventArgs) Handles MenuPrintCoti.Click
        Try
            Dim Doc As New Form_ContainerReports(RadGridView2.CurrentRow.Cells(0).Value, "Cotizacion", "", "", "", "", "", "", "")
            Doc.Show()
        Catch ex As Exception
            MsgBox("Ocurrio el siguiente error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Turns the selected quotation into an invoice. The checks run in order and the first failing
    ''' one returns: the user needs a sales warehouse for this business, the quotation must not
    ''' already be linked to a Shipper, and each product row needs enough stock there. Only then
    ''' does SP_CreateQuotation_Shipper run. Afterwards the new invoice is read back, cash invoices
    ''' go to the payment dialog and others are printed, and the list is reloaded.
    ''' </summary>
    Private Sub MenuCrearFact_Click(sender As Object, e As EventArgs) Handles MenuCrearFact.Click
        Try
            Dim dtQuotaion As New DataTable
            ' Refresh stays disabled while the invoice is being built and is turned back on when
            ' it ends, whatever the outcome.
            RadMenuItem1.Enabled = False
            Dim sBodegaVenta As String = ""
            'Validate Bodega de Venta para este usuario
            Dim dtBodVent As New DataTable
            ' The warehouse comes from bodegaventa for the user chosen in Form1's user combo and
            ' the current business; when several rows match, the first one's Locacion is used.
            Dim StrQuery1 As String = "Select Locacion from bodegaventa where users=" & Form1.CboUsuario.SelectedValue & " and empresa=" & SQL.Conect.SQLDlookup("b.ID", "Business B", "").ToString.ToString
            dtBodVent = SQL.Conect.SQLDataTable(StrQuery1)
            ' Count = False is true only when no row came back, because False converts to 0 in the
            ' comparison.
            If dtBodVent.Rows.Count = False Then
                MsgBox("Esta cuenta de usuario no tiene una bodega de venta definida de manera correcta, favor hacerlo.", vbInformation + vbOKOnly, "GarraLix")
                Return
            Else
                sBodegaVenta = dtBodVent.Rows(0).Item("Locacion").ToString
            End If
            Dim nQuotation As Integer = Convert.ToInt32(RadGridView2.CurrentRow.Cells(0).Value)
            ' A quotation already referenced by any Shipper through ID_Quotation has been
            ' invoiced, so the process stops before any stock check.
            dtQuotaion = SQL.Conect.SQLDataTable("Select *
                                                        from Shipper S
	                                                        join Quotation Q
		                                                        on S.ID_Quotation=Q.NQuotation
                                                        where Q.NQuotation=" & nQuotation)
            If dtQuotaion.Rows.Count > 0 Then
                MsgBox("Informacion: Esta cotizacion ya fue factura, imposible continuar", vbInformation + vbOKOnly, "GarraLix")
                Return
            End If
            'Validated that cant egual 0
            Dim dtQuotatiionDetailZero As New DataTable
            ' Each Quotation row for this number carries a Serial_Product and a Quantity, and
            ' every row is checked against the warehouse.
            dtQuotatiionDetailZero = SQL.Conect.SQLDataTable("Select * from Quotation Where NQuotation=" & nQuotation)
            For Each dr As DataRow In dtQuotatiionDetailZero.Rows
                'Nueva logica
                Dim dt As New DataTable
                ' Stock is the summed Object.Quantity for that serial at the sales warehouse;
                ' isnull turns no matching rows into 0. For example, Object rows of 4 and 2 give
                ' 6, so a line asking for 5 passes and one asking for 7 stops the process.
                Dim queryStr As String = "Select Quantity=isnull(sum(Quantity),0) from Object where Location='" & sBodegaVenta.ToString & "' and Serial in (select Serial_Product from Quotation where Serial_Product=" & dr("Serial_Product").ToString & ")"
                dt = SQL.Conect.SQLDataTable(queryStr)
                'Validation 
                Dim QuantityO As Integer = Convert.ToInt32(dt.Rows(0).Item("Quantity"))
                ' The first product with no stock in the sales warehouse, or with less than the
                ' quotation asks for, aborts the whole invoice before the procedure runs.
                If QuantityO = 0 Then
                    MsgBox("El codigo: " & dr("Serial_Product").ToString & " no se encuentra en la bodega de venta correcta.", vbExclamation, "GarraLix")
                    Return
                Else
                    ' A quotation quantity above the warehouse stock also stops the whole invoice;
                    ' an equal quantity passes.
                    If Convert.ToInt32(dr("Quantity")) > QuantityO Then
                        MsgBox("Canitidad Ingresada es mayor que el inventario para el codigo del producto: " & Convert.ToString(dr("Serial_Product")) & ", Facturar una cantidad menor.")
                        Return
                    End If

                End If
            Next
            ' Passes the NQuotation key and the business id to SP_CreateQuotation_Shipper with an
            ' output variable. Only the success flag returned by SQLCommand is checked, not
            ' @intResult.
            Result = SQL.Conect.SQLCommand("declare @intResult int Exec SP_CreateQuotation_Shipper " & RadGridView2.CurrentRow.Cells(0).Value & "," & SQL.Conect.SQLDlookup("b.ID", "Business B", "").ToString & ",@intResult out ")
            If Result = True Then
                'New logic Crear pago por adelantado
                'I´m Gettinn the ID number to make the Payment
                Dim dtPay As New DataTable
                ' Reads back the invoice created for this quotation. Grouping by total and
                ' TipoFactura and taking MAX(N_Shipper) gives the highest invoice number per
                ' group, and the first row is used.
                dtPay = SQL.Conect.SQLDataTable("Select distinct N_Shipper=max(S.N_Shipper),S.TipoFactura,SD.Total from Shipper S join Shipper_Details SD on S.N_Shipper=SD.IdQuotatio where S.ID_Quotation=" & RadGridView2.CurrentRow.Cells(0).Value & " group by SD.Total,S.TipoFactura")
                Dim ShipperNumero As String = dtPay.Rows(0).Item("N_Shipper").ToString
                ' 'Contado' invoices open the payment dialog with the invoice total. Any other
                ' type is flagged PrintCopie=1 and its 'FMayorista' report is shown at once.
                If dtPay.Rows(0).Item("TipoFactura") = "Contado" Then
                    ' ShowDialog keeps the reload below from running until the payment form
                    ' closes.
                    Dim payment As New Payments(ShipperNumero, dtPay.Rows(0).Item("Total"))
                    payment.ShowDialog()
                Else
                    SQL.Conect.SQLCommand("Update Shipper Set PrintCopie=1 where N_Shipper=" & ShipperNumero)
                    'print shipper
                    Dim doc As New Form_ContainerReports(ShipperNumero, "FMayorista", "", "", "", "", "", "", "")
                    doc.Show()

                End If
                ' The reload runs only when the procedure reported success.
                LoadData()
            End If
        Catch ex As Exception
            MsgBox("Ocurrio el siguiente error: " & ex.Message)
        Finally
            RadMenuItem1.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the Quotation rows for the selected NQuotation as soon as the item is clicked; the
    ''' message and the reload happen only when SQLCommand reports success.
    ''' </summary>
    Private Sub MenuAnularCoti_Click(sender As Object, e As EventArgs) Handles MenuAnularCoti.Click
        Result = SQL.Conect.SQLCommand("delete from Quotation where NQuotation=" & RadGridView2.CurrentRow.Cells(0).Value)
        If Result = True Then
            MsgBox("Cotizacion ha sido Borrada")
            LoadData()
        End If
    End Sub

    ''' <summary>
    ''' Writes the quotation grid to a file named Producto with the csv extension in the chosen
    ''' folder. Hidden rows, hidden columns such as the NQuotation key, and summary rows are left
    ''' out.
    ''' </summary>
    Private Sub MenuContPDF_Click(sender As Object, e As EventArgs) Handles MenuContPDF.Click
        Try
            Dim file As New FolderBrowserDialog
            If file.ShowDialog = DialogResult.OK Then
                Dim ex As New ExportToCSV(RadGridView2)
                ex.FileExtension = "csv"
                ex.HiddenColumnOption = HiddenOption.DoNotExport
                ex.HiddenRowOption = HiddenOption.DoNotExport
                ex.SummariesExportOption = SummariesOption.DoNotExport
                ex.RunExport(file.SelectedPath & "\Producto")
            End If
            MsgBox("Listado de Productos exportados, satisfactoriamente.", vbInformation, "GarraLix")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Hands the selected NQuotation to the SendEmail form through its CodProvider property and
    ''' shows that form's default instance.
    ''' </summary>
    Private Sub MenuCotiMail_Click(sender As Object, e As EventArgs) Handles MenuCotiMail.Click
        SendEmail.CodProvider = RadGridView2.CurrentRow.Cells(0).Value
        SendEmail.Show()

    End Sub

    ''' <summary>
    ''' Opens the quotation editor's default instance on the selected quotation with operation code
    ''' 99, the number in its NCotizacion box and the client code looked up from
    ''' Quotation.ID_Client. It is shown modelessly, unlike the double-click path.
    ''' </summary>
    Private Sub MenuAbrirCoti_Click(sender As Object, e As EventArgs) Handles MenuAbrirCoti.Click
        Contenedor_Create_Quotation_New._OptionOperation = 99
        Dim N As Integer = RadGridView2.CurrentRow.Cells(0).Value
        Contenedor_Create_Quotation_New.NCotizacion.Text = N.ToString
        Contenedor_Create_Quotation_New.Cod_Cliente = SQL.Conect.SQLDlookup("ID_Client", "Quotation", "NQuotation=" & N.ToString)
        Contenedor_Create_Quotation_New.Show()

    End Sub

    ''' <summary>
    ''' Numbers the row headers of data rows from 1, so RowIndex 0 shows '1' and RowIndex 9 shows
    ''' '10'. Every other cell clears any locally set TextImageRelation, so the setting stays only
    ''' where a header number is drawn, even when the grid reuses cell elements while scrolling.
    ''' </summary>
    Private Sub RadGridView2_ViewCellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView2.ViewCellFormatting
        If TypeOf e.CellElement Is GridRowHeaderCellElement AndAlso TypeOf e.Row Is GridViewDataRowInfo Then
            e.CellElement.Text = (e.CellElement.RowIndex + 1).ToString()
            e.CellElement.TextImageRelation = TextImageRelation.ImageBeforeText
        Else
            e.CellElement.ResetValue(LightVisualElement.TextImageRelationProperty, Telerik.WinControls.ValueResetFlags.Local)
        End If
    End Sub

    Private Sub RadGridView1_ViewCellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView1.ViewCellFormatting

    End Sub
    ''' <summary>
    ''' Refreshes the issued-invoice list for the current range of pickers 1 and 2, with the same
    ''' query and column setup as mode 1 of LoadData. It runs only in mode 1, and database errors
    ''' are shown in a message box.
    ''' </summary>
    Private Sub MenuFactActu_Click(sender As Object, e As EventArgs) Handles MenuFactActu.Click
        Try
            If _Type = 1 Then
                RadPageViewPage1.Item.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
                CType(RadPageViewPage2.Parent, Telerik.WinControls.UI.RadPageView).SelectedPage = RadPageViewPage2
                Dim dt As New DataTable
                Dim c As String = "Select *  
           from ( 
               SELECT	Q.N_Shipper,Case when LEN(Q.N_Shipper)=1 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0000000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=2 then '000-001-01-'+CONVERT(varchar(8),RIGHT('000000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=3 then '000-001-01-'+CONVERT(varchar(8),RIGHT('00000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=4 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=5 then '000-001-01-'+CONVERT(varchar(8),RIGHT('000' + Ltrim(Rtrim(Q.N_Shipper)),8)) 
                                                    when LEN(Q.N_Shipper)=6 then '000-001-01-'+CONVERT(varchar(8),RIGHT('00' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=7 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=8 then '000-001-01-'+CONVERT(varchar(8),Ltrim(Rtrim(Q.N_Shipper)),8) end AS NFactura, 
            CASE WHEN C.FormatPrinted = 0 THEN 'Cliente Detalle' ELSE 'Cliente Empresarial' END AS [Termino Factura],
                  [Nombre Cliente]=CASE WHEN Q.Type_Shipper = 0 then Q.Name else C.Name end, FechaFactura=FORMAT(Q.Date_Shipper, 'dd/MM/yyyy, HH:mm:ss'),
                  E.Name  AS Vendedor,[Nombre Vendedor]=E.Name+' ' + E.LastName, SUM(Q.Quantity) AS Items,  
                  Estatus= Q.Status,[Estado Pago]=(Select EstdoPago=case when Fact.Total = isnull(Pag.Pagado,0) then 'Pagada' else 'Pendiente' end
												   from (
														 Select IdQuotatio,Total=CAST(ISNULL(Total,0) as decimal(18,2))
														 from Shipper_Details
														 where IdQuotatio=Q.N_Shipper)Fact
												   left join (
														 Select N_shipper,Pagado=CAST(ISNULL(SUM(Value_Payment),0) as decimal(18,2))
														 from Payment_Shipper PS
														 where PS.N_shipper=Q.N_Shipper
														 group by N_shipper) Pag
												   on Fact.IdQuotatio=Pag.N_shipper),
				  [Tipo Factura]=Q.TipoFactura,
               Total='Lps '+CONVERT(varchar,cast(Sd.Total as money),1)
           FROM  Shipper AS Q join Shipper_Details Sd on SD.IdQuotatio=Q.N_Shipper INNER JOIN
                   Cliente AS C ON C.Cod_Client = Q.ID_Client INNER JOIN
                   Employe AS E ON E.Cod_Empleoye = Q.Seller INNER JOIN
                   Part_Definition AS PD ON PD.Cod_Product = Q.Serial_Product
           where Q.ID_Business=" & SQL.Conect.SQLDlookup("b.ID", "Business B", "").ToString & " and Convert(date,Q.Date_Shipper) between Convert(date,'" & RadDateTimePicker1.Value.ToString("yyyy-MM-dd") & "') and Convert(date,'" & RadDateTimePicker2.Value.ToString("yyyy-MM-dd") & "')
  GROUP BY Q.N_Shipper,Q.Type_Shipper,C.FormatPrinted, C.Name, Q.Seller, E.Name,
					Q.Status,Q.TipoFactura,Q.Name,E.LastName,FORMAT(Q.Date_Shipper, 'dd/MM/yyyy, HH:mm:ss'),Sd.Total  )data "
                dt = SQL.Conect.SQLDataTable(c)
                If dt.Rows.Count > 0 Then
                    RadGridView1.DataSource = dt
                    RadGridView1.Columns(6).IsVisible = False
                    RadGridView1.Columns(0).IsVisible = False
                    RadGridView1.Columns(3).Width = 300
                    RadGridView1.Columns(6).IsVisible = False
                End If

            End If
        Catch ex As Exception
            MsgBox("Ocurrio el siguiente error:" & ex.Message.ToString, vbInformation, "")
        End Try

    End Sub

    ''' <summary>
    ''' Pressing Enter searches issued invoices in the current date range, matching the text
    ''' anywhere in the client name or in the formatted number, so '00042' finds
    ''' '000-001-01-00000042'. The outer query keeps at most 20 distinct rows; with no ORDER BY,
    ''' which 20 come back is up to the server. Quotes are doubled before the text goes into the
    ''' LIKE patterns.
    ''' </summary>
    Private Sub txtBuscarFactura_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBuscarFactura.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                If _Type = 1 Then
                    RadPageViewPage1.Item.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
                    CType(RadPageViewPage2.Parent, Telerik.WinControls.UI.RadPageView).SelectedPage = RadPageViewPage2
                    Dim dt As New DataTable
                    Dim c As String = "Select distinct Top 20 *  from (  SELECT	Q.N_Shipper,Case when LEN(Q.N_Shipper)=1 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0000000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=2 then '000-001-01-'+CONVERT(varchar(8),RIGHT('000000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=3 then '000-001-01-'+CONVERT(varchar(8),RIGHT('00000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=4 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=5 then '000-001-01-'+CONVERT(varchar(8),RIGHT('000' + Ltrim(Rtrim(Q.N_Shipper)),8)) 
                                                    when LEN(Q.N_Shipper)=6 then '000-001-01-'+CONVERT(varchar(8),RIGHT('00' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=7 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                    when LEN(Q.N_Shipper)=8 then '000-001-01-'+CONVERT(varchar(8),Ltrim(Rtrim(Q.N_Shipper)),8) end AS NFactura, 
            CASE WHEN C.FormatPrinted = 0 THEN 'Cliente Detalle' ELSE 'Cliente Empresarial' END AS [Termino Factura],
                  [Nombre Cliente]=CASE WHEN Q.Type_Shipper = 0 then Q.Name else C.Name end, FechaFactura=FORMAT(Q.Date_Shipper, 'dd/MM/yyyy, HH:mm:ss'),
                  E.Name  AS Vendedor,[Nombre Vendedor]=E.Name+' ' + E.LastName, SUM(Q.Quantity) AS Items,  
                  Estatus= Q.Status,[Estado Pago]=(Select EstdoPago=case when Fact.Total = isnull(Pag.Pagado,0) then 'Pagada' else 'Pendiente' end
												   from (
														 Select IdQuotatio,Total=CAST(ISNULL(Total,0) as decimal(18,2))
														 from Shipper_Details
														 where IdQuotatio=Q.N_Shipper)Fact
												   left join (
														 Select N_shipper,Pagado=CAST(ISNULL(SUM(Value_Payment),0) as decimal(18,2))
														 from Payment_Shipper PS
														 where PS.N_shipper=Q.N_Shipper
														 group by N_shipper) Pag
												   on Fact.IdQuotatio=Pag.N_shipper),
				  [Tipo Factura]=Q.TipoFactura,
               Total='Lps '+CONVERT(varchar,cast(Sd.Total as money),1)
           FROM  Shipper AS Q join Shipper_Details Sd on SD.IdQuotatio=Q.N_Shipper INNER JOIN
                   Cliente AS C ON C.Cod_Client = Q.ID_Client INNER JOIN 
                   Employe AS E ON E.Cod_Empleoye = Q.Seller INNER JOIN 
                   Part_Definition AS PD ON PD.Cod_Product = Q.Serial_Product  		
            where Q.ID_Business=" & SQL.Conect.SQLDlookup("b.ID", "Business B", "").ToString & " and Convert(date,Q.Date_Shipper) between Convert(date,'" & RadDateTimePicker1.Value.ToString("yyyy-MM-dd") & "') and Convert(date,'" & RadDateTimePicker2.Value.ToString("yyyy-MM-dd") & "')
  GROUP BY Q.N_Shipper,Q.Type_Shipper,C.FormatPrinted, C.Name, Q.Seller, E.Name,Q.Status,Q.TipoFactura,Q.Name,E.LastName,Q.Discount,FORMAT(Q.Date_Shipper, 'dd/MM/yyyy, HH:mm:ss'),Sd.Total  )data  where ([Nombre Cliente] like '%" & txtBuscarFactura.Text.Replace("'", "''") & "%' or NFactura like '%" & txtBuscarFactura.Text.Replace("'", "''") & "%')"
                    dt = SQL.Conect.SQLDataTable(c)
                    If dt.Rows.Count > 0 Then
                        RadGridView1.DataSource = dt
                        RadGridView1.Columns(0).IsVisible = False
                    Else
                        ' With no match the grid keeps its earlier rows and only this message is
                        ' shown.
                        MsgBox("No hay facturas en el rango de fecha establecido establecido", vbInformation, "GarraLix")
                    End If

                    ' Column 6, the seller's full name, is hidden in both outcomes.
                    RadGridView1.Columns(6).IsVisible = False
                End If
            Catch ex As Exception
                MsgBox("Ocurrio el siguiente error:" & ex.Message.ToString, vbInformation, "")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Prints the original of the selected invoice. A 'Contado' invoice picks its layout from the
    ''' client's FormatPrinted, found through Shipper.IdCliente: 0 gives 'FDetalle' and any other
    ''' value gives 'FMayorista'. Every other invoice type goes straight to 'FMayorista'. All three
    ''' paths set PrintCopie to 1 before opening the report, while MenuPrintFactCopia sets it to 0.
    ''' </summary>
    Private Sub MenuPrintFacOriginal_Click(sender As Object, e As EventArgs) Handles MenuPrintFacOriginal.Click
        Dim dtFormat As New DataTable
        Dim dt As New DataTable
        ' This first query only decides whether the invoice is 'Contado'; its rows are not read
        ' further.
        dt = SQL.Conect.SQLDataTable("Select * from Shipper where TipoFactura='Contado' and N_shipper=" & RadGridView1.CurrentRow.Cells(0).Value.ToString)
        If dt.Rows.Count > 0 Then
            dtFormat = SQL.Conect.SQLDataTable("Select C.*
                                              From Shipper S
	                                              left join Cliente C
		                                              on	s.IdCliente=C.ID
	                                                where TipoFactura!='Crédito' and S.N_shipper=" & RadGridView1.CurrentRow.Cells(0).Value.ToString)
            ' The first returned client row decides the layout.
            Dim ClientFormatTyppe As Integer = Convert.ToInt32(dtFormat.Rows(0).Item("FormatPrinted"))
            If ClientFormatTyppe = 0 Then
                'Change Format Printed=True
                SQL.Conect.SQLCommand("Update Shipper set PrintCopie=1 where N_Shipper=" & RadGridView1.CurrentRow.Cells(0).Value.ToString)
                Dim doc As New Form_ContainerReports(RadGridView1.CurrentRow.Cells(0).Value.ToString, "FDetalle", "", "", "", "", "", "", "")
                doc.Show()
            Else
                'Change Format Printed=True
                SQL.Conect.SQLCommand("Update Shipper set PrintCopie=1 where N_Shipper=" & RadGridView1.CurrentRow.Cells(0).Value.ToString)
                Dim doc As New Form_ContainerReports(RadGridView1.CurrentRow.Cells(0).Value.ToString, "FMayorista", "", "", "", "", "", "", "")
                doc.Show()
            End If

        Else
            'Change Format Printed=True
            SQL.Conect.SQLCommand("Update Shipper set PrintCopie=1 where N_Shipper=" & RadGridView1.CurrentRow.Cells(0).Value.ToString)
            Dim doc As New Form_ContainerReports(RadGridView1.CurrentRow.Cells(0).Value.ToString, "FMayorista", "", "", "", "", "", "", "")
            doc.Show()
        End If
    End Sub

    Private Sub RadMenuItem4_Click(sender As Object, e As EventArgs) Handles RadMenuItem4.Click
        ' Payments open only when column 10 (Tipo Factura) of the current row reads exactly "Crédito".
        If RadGridView1.CurrentRow.Cells(10).Value.ToString = "Crédito" Then
            ' The invoice total and the summed payments are compared exactly. A total of 2000 with
            ' payments of 1200 and 800 sums to 2000 and is refused, while 1200 alone lets the
            ' payment form open. ISNULL makes an invoice with no payments count as 0.
            Dim mdd As Decimal = Convert.ToDecimal(SQL.Conect.SQLDlookup("ISNULL(Total,0)", "Shipper_Details", "IdQuotatio=" & Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value)))
            Dim pagshipper As Decimal = Convert.ToDecimal(SQL.Conect.SQLDlookup("ISNULL(SUM(Value_Payment),0)", "Payment_Shipper", "N_shipper=" & Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value)))
            If mdd = pagshipper Then
                MsgBox("Advertencia, imposible continuar con el proceso indicado, esta factura ya tiene Pago Completo.", vbExclamation, "GarraLix")
                Return
            End If
            ' The dialog opens modelessly and receives the full invoice total, not the remaining
            ' balance.
            Dim payfact As New Payments(RadGridView1.CurrentRow.Cells(0).Value.ToString, SQL.Conect.SQLDlookup("Total", "Shipper_Details", "IdQuotatio=" & RadGridView1.CurrentRow.Cells(0).Value.ToString))
            payfact.Show()
        End If

    End Sub

    ''' <summary>
    ''' Marks the invoice with PrintCopie=0 and opens the 'Shipper' report in RportViwer modally,
    ''' passing the invoice number as its first parameter.
    ''' </summary>
    Private Sub MenuPrintFactCopia_Click(sender As Object, e As EventArgs) Handles MenuPrintFactCopia.Click
        SQL.Conect.SQLCommand("Update Shipper set PrintCopie=0 where N_Shipper=" & RadGridView1.CurrentRow.Cells(0).Value)
        RportViwer.NameParameter1 = RadGridView1.CurrentRow.Cells(0).Value
        RportViwer.NameReport = "Shipper"
        RportViwer.ShowDialog()
    End Sub

    ''' <summary>
    ''' Annuls an issued invoice and puts its quantities back into stock. The Yes/No prompt is
    ''' always shown. The status changes only if the answer is Yes and the invoice is still
    ''' 'Emitida'; otherwise the warning about an earlier annulment appears and nothing changes.
    ''' After a successful status update, each product row of the invoice goes back to the seller's
    ''' sales warehouse, audit rows are written before and after, and the list is reloaded.
    ''' </summary>
    Private Sub MenuAnularFact_Click(sender As Object, e As EventArgs) Handles MenuAnularFact.Click
        Dim dtCheke As New DataTable
        Dim WarehouseO As String
        Dim dtObject As New DataTable
        ' dtCheke holds the invoice's Shipper rows; each carries Serial_Product, Quantity and
        ' ID_Business, and the loop returns every one of them.
        Dim queryStrO As String = "Select * from Shipper where Status='Emitida' and N_Shipper=" & Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value)
        dtCheke = SQL.Conect.SQLDataTable(queryStrO)
        If MsgBox("Esta seguro que desea Anular la Factura Seleccionada", vbYesNo, "GarraLix") = vbYes And dtCheke.Rows.Count > 0 Then
            'Changing the Status
            Result = SQL.Conect.SQLCommand("Update Shipper set Status='Anulada' where N_Shipper=" & RadGridView1.CurrentRow.Cells(0).Value)
        Else
            MsgBox("Advertencia, imposible continuar con el proceso indicado esta factura ya fue Anulada.", vbExclamation, "GarraLix")
            Exit Sub
        End If

        If Result = True Then
            'Getting the Warehouse
            WarehouseO = SQL.Conect.SQLDlookup("Locacion", "bodegaventa", "users=" & dtCheke.Rows(0).Item("seller") & " and empresa=" & SQL.Conect.SQLDlookup("b.ID", "Business B", "").ToString).ToString
            'Returning the qty by Serial
            For Each row As DataRow In dtCheke.Rows
                'Verify the existence
                Dim _sqlO As String = "Select * from Object where idbusiness=" & Convert.ToInt32(row("ID_Business")) & " and Location='" & WarehouseO & "' and serial=" & Convert.ToInt32(row("Serial_Product"))
                dtObject = SQL.Conect.SQLDataTable(_sqlO)
                Dim query2 As String
                Dim query4 As String
                Dim query3 As String
                ' When an Object row exists for that business, warehouse and serial, the batch
                ' logs the current stock, adds the invoice quantity to it, then logs the return.
                ' Stock of 10 with an invoice line of 3 ends at 13.
                If dtObject.Rows.Count > 0 Then
                    'update
                    query2 = "Insert into Audit_trial (Serial,Description,TransferATType,To_From,Quantity,Date_Stamp,Users) 
                             Select Serial,'Anulación Previo a devolucion, por anulación de Fact:'+CAST(" & Convert.ToInt32(row("N_Shipper")) & " as varchar),'A','',Quantity,Date_Stemp,Users from Object where Location='" & WarehouseO & "' and serial=" & Convert.ToInt32(row("Serial_Product"))
                    query3 = "update Object set  Location='" & WarehouseO & "', Quantity=Quantity+" & Convert.ToInt32(row("Quantity")) & " where Location='" & WarehouseO & "' and idbusiness=" & Convert.ToInt32(row("ID_Business")) & " and serial=" & Convert.ToInt32(row("Serial_Product"))
                    query4 = "Insert into Audit_trial (Serial,Description,TransferATType,To_From,Quantity,Date_Stamp,Users) 
                             values (" & Convert.ToInt32(row("Serial_Product")) & ", 'Anulación de Factura:'+CAST(" & Convert.ToInt32(row("N_Shipper")) & " as varchar),'A','" & WarehouseO & "'," & Convert.ToInt32(row("Quantity")) & ",GETDATE(),'" & Form1.CboUsuario.SelectedValue.ToString & "')"
                Else
                    'Insert
                    query2 = "Insert into Audit_trial (Serial,Description,TransferATType,To_From,Quantity,Date_Stamp,Users) 
                                    Select Serial,'Anulación Previo, por anulación de Fact:'+CAST(" & Convert.ToInt32(row("N_Shipper")) & " as varchar),'A','',Quantity,Date_Stemp,Users from Object where Location='" & WarehouseO & "' and serial=" & Convert.ToInt32(row("Serial_Product"))
                    ' No stock row exists, so the returned quantity starts a new Object row at the
                    ' warehouse, tagged with the invoice number and the current user.
                    query3 = "Insert into Object (idbusiness,Location,Serial,Quantity,Date_Stemp,Users,Description)
                              values (" & Convert.ToInt32(row("ID_Business")) & ",'" & WarehouseO & "'," & Convert.ToInt32(row("Serial_Product")) & "," & Convert.ToInt32(row("Quantity")) & ",Getdate(), '" & Form1.CboUsuario.SelectedValue.ToString & "', 'Anulacion de Factura numero:'+ CAST(" & Convert.ToInt32(row("N_Shipper")) & "  as varchar))"
                    query4 = "Insert into Audit_trial (Serial,Description,TransferATType,To_From,Quantity,Date_Stamp,Users) 
                             values (" & Convert.ToInt32(row("Serial_Product")) & ", 'Anulación de Factura:'+CAST(" & Convert.ToInt32(row("N_Shipper")) & " as varchar),'A','" & WarehouseO & "'," & Convert.ToInt32(row("Quantity")) & ",GETDATE(),'" & Form1.CboUsuario.SelectedValue.ToString & "')"
                End If
                'Update the Object table
                Dim SqlStrAll As String = query2 & vbNewLine & query3 & vbNewLine & query4
                ' The three statements go to the server as one batch separated by newlines, in the
                ' order snapshot, stock change, audit of the return.
                SQL.Conect.SQLCommand(SqlStrAll)
            Next

            'ReLoad the Grid
            LoadData()
            'Confirm the Process
            MsgBox("Proceso de Anulacion Factura correctamente", vbInformation, "")
        End If

    End Sub

    ''' <summary>
    ''' Opens the payment dialog for the selected invoice unless it is still 'Emitida' and already
    ''' has at least one Payment_Shipper row, in which case it warns and stops. The dialog is modal
    ''' and receives the invoice total from Shipper_Details as text.
    ''' </summary>
    Private Sub MenuPDFFact_Click(sender As Object, e As EventArgs) Handles MenuPDFFact.Click
        Dim dtCheke As New DataTable
        Dim queryStrO As String = "Select * from Shipper where Status='Emitida' and N_Shipper in (Select N_shipper from Payment_Shipper where N_shipper=" & Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value) & ") and N_Shipper=" & Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value)
        dtCheke = SQL.Conect.SQLDataTable(queryStrO)
        If dtCheke.Rows.Count > 0 Then
            MsgBox("Advertencia, imposible continuar con el proceso indicado esta factura ya tiene Pago realizado.", vbExclamation, "GarraLix")
            Exit Sub
        Else
            'Realizamos el Pago
            Dim Pay As New Payments(RadGridView1.CurrentRow.Cells(0).Value.ToString, SQL.Conect.SQLDlookup("Total", "Shipper_Details", "IdQuotatio=" & RadGridView1.CurrentRow.Cells(0).Value.ToString).ToString)
            Pay.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Opens the return form for the selected invoice unless it is 'Emitida' and a Shipper_Dev row
    ''' already references it through ID_Quotation.
    ''' </summary>
    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        Dim dtCheke As New DataTable
        Dim queryStrO As String = "Select * from Shipper where Status='Emitida' and N_Shipper in (Select ID_Quotation from Shipper_Dev where ID_Quotation=" & Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value) & ") and N_Shipper=" & Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value)
        dtCheke = SQL.Conect.SQLDataTable(queryStrO)
        If dtCheke.Rows.Count > 0 Then
            MsgBox("Advertencia, imposible continuar con el proceso indicado esta factura ya tiene una Devolucion.", vbExclamation, "GarraLix")
            Exit Sub
        Else
            Dim devo As New Contenedor_Devolucion(RadGridView1.CurrentRow.Cells(0).Value)
            devo.Show()
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking opens the quotation editor for changes, but only while no Shipper references
    ''' the quotation. The editor receives the quotation number twice, as NQuotation and
    ''' _editarCotizacion, plus both the numeric idCliente and the ID_Client code from Quotation. It
    ''' is shown modally, so this list waits until it closes.
    ''' </summary>
    Private Sub RadGridView2_CellDoubleClick(sender As Object, e As GridViewCellEventArgs) Handles RadGridView2.CellDoubleClick
        'Verificamos si ya existe una factura con esta cotizacion
        Dim dtQuotaion As New DataTable
        dtQuotaion = SQL.Conect.SQLDataTable("Select * from Shipper where ID_Quotation=" & Convert.ToInt32(RadGridView2.CurrentRow.Cells(0).Value))
        If dtQuotaion.Rows.Count > 0 Then
            MsgBox("Advertencia, Imposible continuar cotización ya tiene generada una factura no es posible editar.", vbExclamation, "GarraLix")
        Else
            Contenedor_Create_Quotation_New.Title_Name1.LblTituloVenta.Text = "Generacion de Cotizacion/Factura a Cliente"
            Contenedor_Create_Quotation_New.NQuotation = Convert.ToInt32(RadGridView2.CurrentRow.Cells(0).Value)
            Contenedor_Create_Quotation_New._editarCotizacion = Convert.ToInt32(RadGridView2.CurrentRow.Cells(0).Value)
            Contenedor_Create_Quotation_New.Id_Cliente = Convert.ToInt32(SQL.Conect.SQLDlookup("idCliente", "Quotation", "NQuotation=" & RadGridView2.CurrentRow.Cells(0).Value))
            Contenedor_Create_Quotation_New.Cod_Cliente = SQL.Conect.SQLDlookup("ID_Client", "Quotation", "NQuotation=" & RadGridView2.CurrentRow.Cells(0).Value)
            Contenedor_Create_Quotation_New.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Runs the same CSV export as the quotation menu on the invoice grid, using the same Producto
    ''' file name and leaving out hidden columns such as the N_Shipper key.
    ''' </summary>
    Private Sub MenuEmialFact_Click(sender As Object, e As EventArgs) Handles MenuEmialFact.Click
        Try
            Dim file As New FolderBrowserDialog
            If file.ShowDialog = DialogResult.OK Then
                Dim ex As New ExportToCSV(RadGridView1)
                ex.FileExtension = "csv"
                ex.HiddenColumnOption = HiddenOption.DoNotExport
                ex.HiddenRowOption = HiddenOption.DoNotExport
                ex.SummariesExportOption = SummariesOption.DoNotExport
                ex.RunExport(file.SelectedPath & "\Producto")
            End If
            MsgBox("Listado de Productos exportados, satisfactoriamente.", vbInformation, "GarraLix")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the quick view of the products on the selected invoice, passing its N_Shipper key.
    ''' </summary>
    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        ViewShipper.Title_Name1.LblTituloVenta.Text = "Vista Rapida a Productos Facturados"
        ViewShipper.NShipper = RadGridView1.CurrentRow.Cells(0).Value
        ViewShipper.Show()
    End Sub

End Class
