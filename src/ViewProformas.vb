' Lists proforma shipments for business 2 dated within the last 20 days, optionally narrowed by
' client name, and lets the user print a proforma or turn it into an invoice. LoadData builds and
' runs the grid query and binds the result. It runs on form load, on Enter in the search box, from
' the refresh menu item, and after a successful conversion. Conversion runs in this order: find
' the user's sales warehouse, check stock for each proforma row, refuse proformas already
' invoiced, run the stored procedure, then open either payment or report depending on the shared
' _FormaPago value.
Imports SQLOperations
Imports Telerik.WinControls.UI
Public Class ViewProformas
    ''' <summary>
    ''' Connection wrapper behind every query and command on this screen.
    ''' </summary>
    Dim _SQL As New SQLOperations.My_Data()
    Dim _MSG As New SQLOperations.My_Data()
    Dim _Result As Boolean
    Public _ViewType As Boolean
    Public _Type, _NQoutation As Integer
    Dim Title As New Title_Name()
    Public StrTitle As String
    Dim blnEditMode As Boolean = False
    ''' <summary>
    ''' Shared, so one value serves every instance of this form; only the exact text "Contado" sends
    ''' a new invoice to the payment dialog.
    ''' </summary>
    Public Shared _FormaPago As String
    Private Sub LoadData()
        ' The pickers are reset on every call, so each reload covers the 20 days up to now
        ' regardless of what the user picked.
        RadDateTimePicker4.Value = DateTime.Now.AddDays(-20)
        RadDateTimePicker3.Value = DateTime.Now


        Dim filtro As String

        ' The fragment ends in " and " so it joins the date condition; single quotes are doubled
        ' for the SQL literal, e.g. O'Neil becomes O''Neil.
        If txtBuscarCoti.Text.Length > 0 Then
            filtro = "data.[Nombre Cliente] like '%" + txtBuscarCoti.Text.Replace("'", "''") + "%' and "
        Else
            filtro = ""

        End If

        Dim dt As New DataTable
        ' NFactura pads N_Shipper to 8 digits behind a prefix: 42 has length 2, giving
        ' '000-001-01-00000042', while a 1-digit number gets the '000-002-01-' prefix. Estatus is
        ' 'Facturada' once a Shipper row points at the proforma through id_quotation. BETWEEN on
        ' the date-only column includes both end days.
        dt = _SQL.Conect.SQLDataTable("Select *  
                                            from ( 
                                                SELECT	Q.N_Shipper,Case when LEN(Q.N_Shipper)=1 then '000-002-01-'+CONVERT(varchar(8),RIGHT('0000000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                    when LEN(Q.N_Shipper)=2 then '000-001-01-'+CONVERT(varchar(8),RIGHT('000000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                    when LEN(Q.N_Shipper)=3 then '000-001-01-'+CONVERT(varchar(8),RIGHT('00000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                    when LEN(Q.N_Shipper)=4 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                    when LEN(Q.N_Shipper)=5 then '000-001-01-'+CONVERT(varchar(8),RIGHT('000' + Ltrim(Rtrim(Q.N_Shipper)),8)) 
                                                                                    when LEN(Q.N_Shipper)=6 then '000-001-01-'+CONVERT(varchar(8),RIGHT('00' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                    when LEN(Q.N_Shipper)=7 then '000-001-01-'+CONVERT(varchar(8),RIGHT('0' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                    when LEN(Q.N_Shipper)=8 then '000-001-01-'+CONVERT(varchar(8),Ltrim(Rtrim(Q.N_Shipper)),8) end AS NFactura, 
                                            CASE WHEN C.FormatPrinted = 0 THEN 'Cliente Detalle' ELSE 'Cliente Empresarial' END AS [Termino Factura],
                                                    [Nombre Cliente]=CASE WHEN Q.Type_Shipper = 0 then Q.Name else C.Name end, FechaFactura=Convert(date,Q.Date_Shipper),
                                                    E.Name  AS Vendedor,[Nombre Vendedor]=E.Name+' ' + E.LastName, SUM(Q.Quantity) AS Cantidad, 
													[Estatus]=case when (select top 1 N_Shipper from shipper ss where ss.id_quotation=q.N_Shipper)>0 then 'Facturada' else 'No Facturada' end,
                                                Total='Lps '+CONVERT(varchar,cast(Sd.Total as money),1)
                                            FROM  Shipper_Proforma AS Q join Shipper_Proforma_Details Sd on SD.IdQuotatio=Q.N_Shipper INNER JOIN
                                                    Cliente AS C ON C.Cod_Client = Q.ID_Client INNER JOIN
                                                    Employe AS E ON E.Cod_Empleoye = Q.Seller INNER JOIN
                                                    Part_Definition AS PD ON PD.Cod_Product = Q.Serial_Product
                                            where Q.ID_Business=2
                                    GROUP BY Q.N_Shipper,Q.Type_Shipper,C.FormatPrinted, C.Name, Q.Seller, E.Name,
					                                Q.Status,Q.TipoFactura,Q.Name,E.LastName,Q.Discount,Convert(date,Q.Date_Shipper),Sd.Total  )data  where " + filtro + " data.FechaFactura between '" & RadDateTimePicker4.Value.ToString("yyyy-MM-dd") & "' and '" & RadDateTimePicker3.Value.ToString("yyyy-MM-dd") & "'")
        RadGridView2.DataSource = dt
        ' Column 0 is N_Shipper; it stays hidden but the print and convert handlers read it
        ' through Cells(0).
        RadGridView2.Columns(0).IsVisible = False
        ' By the select order, column 2 is [Termino Factura].
        RadGridView2.Columns(2).Width = 300
    End Sub
    Private Sub MenuPrintCoti_Click(sender As Object, e As EventArgs) Handles MenuPrintCoti.Click
        Try

            ' If no row is selected, CurrentRow is Nothing and the resulting exception is caught
            ' and shown as a message.
            Dim Reports As New Form_ContainerReports(RadGridView2.CurrentRow.Cells(0).Value, "FProforma", "", "", "", "", "", "", "")
            Reports.Show()

        Catch ex As Exception
            MsgBox("Ocurrio el siguiente error: " & ex.Message)
        End Try
    End Sub
    Private Sub MenuCrearFact_Click(sender As Object, e As EventArgs) Handles MenuCrearFact.Click
        Dim dt As New DataTable
        Dim dtQuery As DataTable


        'revisar que todos los productos de la cotizacion existan en bodega de venta establecida
        Dim Bodega = ""
        Dim Servicio As Int32
        ' The warehouse is keyed on the user chosen in Form1's combo and on the business ID that
        ' SQLDlookup returns from Business with no criteria.
        Dim query = "Select Locacion from bodegaventa where users=" & Form1.CboUsuario.SelectedValue & " and empresa=" & _SQL.Conect.SQLDlookup("b.ID", "Business B", "").ToString
        Dim dtBodega As DataTable = _SQL.Conect.SQLDataTable(query)
        If dtBodega.Rows.Count > 0 Then

            Bodega = dtBodega.Rows(0)("Locacion").ToString

        Else
            MsgBox("Esta cuenta de usuario no tiene una bodega de venta definida de manera correcta, favor hacerlo.", MsgBoxStyle.Information, "POSTrax")
            Exit Sub
        End If

        If RadGridView2.CurrentRow Is Nothing Then Exit Sub
        Dim q = "select * from shipper_proforma where n_shipper=" & CInt(RadGridView2.CurrentRow.Cells(0).Value).ToString()
        dt = _SQL.Conect.SQLDataTable(q)
        Dim dtServicio As New DataTable
        If dt.Rows.Count > 0 Then
            ' Each proforma row must be covered by stock summed over that product in the sales
            ' warehouse; for example, a quantity of 5 against a sum of 3 stops the conversion.
            For Each row As DataRow In dt.Rows
                'validar existencias en bodega de venta
                dtQuery = _SQL.Conect.SQLDataTable("Select idbusiness,Location, Quantity=sum(Quantity) from object where idbusiness=" & Convert.ToInt32(row("ID_Business").ToString) & " and serial=" & Convert.ToInt32(row("Serial_Product").ToString) & " and Location='" & Bodega.Replace("'", "''") & "' group by  idbusiness,Location")
                ' Is_Kit is cast to int with NULL read as 0; a value of 1 marks the product as a
                ' service and skips the stock check.
                dtServicio = _SQL.Conect.SQLDataTable(" Select Servicio=ISNULL(CAST(Is_Kit As int),0) from PartClientMayoreo where idCliente=" & Convert.ToInt32(row("IdCliente").ToString) & " And Cod_Product=" & Convert.ToInt32(row("Serial_Product").ToString))
                Servicio = 0
                If dtServicio.Rows.Count > 0 Then
                    Servicio = Convert.ToInt32(dtServicio.Rows(0)("Servicio"))
                End If
                If Servicio <> 1 Then
                    If dtQuery.Rows.Count = 0 Then
                        MsgBox("Existe un producto que no se encuentra en la bodega de venta establecida favor revisar.", MsgBoxStyle.Exclamation, "POSTrax")
                        Exit Sub
                    Else
                        If Convert.ToInt32(row("Quantity").ToString) > Convert.ToInt32(dtQuery.Rows(0)("Quantity")) Then
                            MsgBox("Existe un producto que no se encuentra en la bodega de venta establecida favor revisar.", MsgBoxStyle.Exclamation, "POSTrax")
                            Exit Sub
                        End If
                    End If
                End If
            Next
        End If


        Try

            Dim Quotations As New DataTable

            ' Disabling the refresh item is undone in Finally, which also runs on the Exit Sub
            ' paths inside this Try.
            RadMenuItem1.Enabled = False

            Dim _NQoutationface = CInt(RadGridView2.CurrentRow.Cells(0).Value)

            Quotations = _SQL.Conect.SQLDataTable("Select *
                                                        from Shipper S
	                                                        join Shipper_Proforma Q
		                                                        on S.ID_Quotation=Q.N_Shipper
                                                        where Q.N_Shipper=" & _NQoutationface)

            ' A Shipper row already linked to this proforma means it was invoiced, so a second
            ' invoice is not created.
            If (Quotations.Rows.Count > 0) Then
                MsgBox("Informacion: Esta cotizacion ya fue factura, imposible continuar", MsgBoxStyle.Information, "POSTrax")
                Exit Sub
            End If
            Dim NoFactura As String

            Dim YesAndNot As New FormYesNo

            YesAndNot.ShowDialog()


            ' The procedure receives the proforma number and the business ID; SQLCommand's Boolean
            ' result decides whether the follow-up steps run.
            _Result = _SQL.Conect.SQLCommand("declare @intResult int Exec SP_CreateQuotation_ShipperProforma " & _NQoutationface & "," & _SQL.Conect.SQLDlookup("b.ID", "Business B", "").ToString & ", @intResult out ")


            If _Result = True Then
                ' The invoice number is taken as the highest N_Shipper whose ID_Quotation is this
                ' proforma.
                NoFactura = _SQL.Conect.SQLDlookup("distinct max(N_Shipper)", "Shipper", "ID_Quotation=" & _NQoutationface)
                If _FormaPago = "Contado" Then

                    ' Payment is opened with the invoice number and the proforma detail total.
                    Dim Payment As New Payments(NoFactura, _SQL.Conect.SQLDlookup("Total", "Shipper_Proforma_Details", "IdQuotatio=" & _NQoutationface))
                    Payment.ShowDialog()

                Else
                    ' Non-cash invoices are shown modally with the "FMayorista" report instead of
                    ' taking payment.
                    Dim Reports As New Form_ContainerReports(NoFactura, "FMayorista", "", "", "", "", "", "", "")
                    Reports.ShowDialog()


                End If

                ' Reloading shows the new Facturada status, and the date range returns to the
                ' default 20 days.
                LoadData()
            End If

        Catch ex As Exception
            MsgBox("Ocurrio el siguiente error: " & ex.Message)
        Finally
            RadMenuItem1.Enabled = True
        End Try
    End Sub
    Private Sub txtBuscarCoti_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBuscarCoti.KeyDown
        ' KeyData includes modifier keys, so only a plain Enter triggers the search.
        If e.KeyData = Keys.Enter Then

            LoadData()
        End If

    End Sub
    Private Sub ViewProformas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Proformas Creadas"
        LoadData()
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click

        LoadData()

    End Sub

    ''' <summary>
    ''' Grid cell elements are reused while scrolling, so the local TextImageRelation set on row
    ''' headers must be cleared on every other cell.
    ''' </summary>
    Private Sub RadGridView2_ViewCellFormatting(sender As Object, e As CellFormattingEventArgs) Handles RadGridView2.ViewCellFormatting

        If TypeOf e.CellElement Is GridRowHeaderCellElement AndAlso TypeOf e.Row Is GridViewDataRowInfo Then
            ' Row headers show a 1-based row number, e.g. RowIndex 0 displays "1".
            e.CellElement.Text = (e.CellElement.RowIndex + 1).ToString()
            e.CellElement.TextImageRelation = TextImageRelation.ImageBeforeText
        Else
            e.CellElement.ResetValue(LightVisualElement.TextImageRelationProperty, Telerik.WinControls.ValueResetFlags.Local)
        End If

    End Sub
End Class
