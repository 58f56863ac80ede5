Imports SQLOperations
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.Data
Imports Telerik.WinControls
Imports System.Data.SqlClient

''' <summary>
''' Builds or shows a sales quotation whose lines are rows of the Quotation table sharing the number
''' held in NCotizacion. LoadData fills the selection lists and takes the next number from
''' Parameters, then each Enter in QTY inserts one product line through AddProductQuotation. After
''' each insert or delete, CalcMoney recomputes the subtotal, tax and total. RadMenuItem1 then
''' writes the header values (currency, seller, payment, condition, user, discount) onto every row
''' of that number and advances the counter in Parameters. Type_Qout chooses between a client picked
''' from the cliente list and one typed by hand, and _ViewType with _ViewQuotation load an existing
''' quotation instead.
''' </summary>
Public Class Create_Quotation
    ''' <summary>
    ''' Both fields have the same type: this one is used only for its Conect database calls, and
    ''' _MSG only for SetMessage.
    ''' </summary>
    Private _SQL As New My_Data
    Private _MSG As New My_Data
    ''' <summary>
    ''' Holds the result of the last SQLCommand; it decides whether the grid is refreshed after an
    ''' insert and whether the counter is advanced after a save.
    ''' </summary>
    Dim Ingreso As Boolean
    Dim dtClient As New DataTable
    Dim dtMoneda As New DataTable
    Dim dtPago As New DataTable
    Dim dtCondicion As New DataTable
    Dim dtProduct As New DataTable
    Dim dtSeller As New DataTable
    Public Type_Qout As Integer ' 0 Cliente Existente, 1 Cliente anonimo
    Public SerialProduct As Integer
    ''' <summary>
    ''' Overwritten both by the stock lookup in AddProductQuotation and by
    ''' ComboBox2_SelectedValueChanged; the lookup in AddProductQuotation is the value that gates
    ''' the insert.
    ''' </summary>
    Public QuantityProduct As Integer
    Public _ISV As Integer
    Public AddQuotation As Integer ' 0, Crear una cotizacion, 1 Editar Cotizacion
    Public _ViewQuotation As Integer
    Public MonitoreoQuotatio As Boolean ' Monitoreo para poder cargar informancion de cliente seleccioando para ver cotizacion
    Public _ViewType As Boolean
    Dim CodClient As String
    ''' <summary>
    ''' Fills every list on the form, each from a SELECT; the fixed lists come from constant UNION
    ''' ALL queries, so their values never depend on table contents.
    ''' </summary>
    Private Sub LoadData()
        Try
            ' The picker's date becomes the date part of Validate_Quotation when the quotation is
            ' saved.
            RadDateTimePicker1.Value = Date.Today

            If Type_Qout = 0 Then
                 ' The placeholder row HN-0000 / Seleccione is first, so the combo opens on it,
                 ' and AddProductQuotation refuses to add lines while its text is still
                 ' Seleccione.
                 dtClient = _SQL.Conect.SQLDataTable("Select Cod_Client='HN-0000', Name='Seleccione' union all Select Cod_Client, Name from cliente")
                If dtClient.Rows.Count > 0 Then
                    Me.ComboBox1.DataSource = dtClient

                    Me.ComboBox1.DisplayMember = "Name"
                    Me.ComboBox1.ValueMember = "Cod_Client"
                End If
            End If

             ' Currency values are 0 and 1; the selected value is stored as Type_Money on save.
             dtMoneda = _SQL.Conect.SQLDataTable("Select value=0,Data='Lempiras' union all Select value=1,Data='Dolar'")
            If dtMoneda.Rows.Count > 0 Then
                Me.Moneda.DataSource = dtMoneda
                Me.Moneda.DisplayMember = "Data"
                Me.Moneda.ValueMember = "value"
            End If

             ' Payment values 1 to 3 are stored in the Paypal column on save.
             dtPago = _SQL.Conect.SQLDataTable("Select value=1,data='Efectivo' union all Select value=2,data='Credito' union all Select value=3,data='Tarjeta Credito'")
            If dtPago.Rows.Count > 0 Then
                Me.Pago.DataSource = dtPago

                Me.Pago.DisplayMember = "data"
                Me.Pago.ValueMember = "value"
            End If

             ' Condition values 0 and 1 are stored in Condition_Paypal on save.
             dtCondicion = _SQL.Conect.SQLDataTable("Select value=0,data='Inmediata' union all Select value=1,data='Programada'")
            If dtCondicion.Rows.Count > 0 Then
                Me.Condicion.DataSource = dtCondicion

                Me.Condicion.DisplayMember = "data"
                Me.Condicion.ValueMember = "value"
            End If

            ' Tabs are removed only while MonitoreoQuotatio is False; the save sets it True before
            ' calling LoadData again, so the already reduced TabControl does not lose its one
            ' remaining page.
            If Type_Qout = 0 And MonitoreoQuotatio = False Then

                ' Right after binding, the selected value is the placeholder code, so the client
                ' panel starts on it.
                Me.Clinet_Information1.Operation(Me.ComboBox1.SelectedValue.ToString)
                ' An existing client keeps page 0 and loses page 1; a typed client loses page 0
                ' instead.
                Me.TabControl1.TabPages.Remove(Me.TabControl1.TabPages(1))
            ElseIf Type_Qout = 1 And MonitoreoQuotatio = False Then
                Me.TabControl1.TabPages.Remove(Me.TabControl1.TabPages(0))
            End If

            If _ViewType = False Then
                ' The number comes from Parameters.N_Quotation, with 201601 when it is null; the
                ' box is locked so every insert, update and reload uses the same number. In view
                ' mode the Load handler has already placed _ViewQuotation there.
                Me.NCotizacion.Text = _SQL.Conect.SQLDlookup("isnull(N_Quotation,201601)", "Parameters", "")
                Me.NCotizacion.Enabled = False
            End If


            ' Only employees with status 0 are listed, behind a code 0 placeholder; the save
            ' refuses while the seller text is still Seleccione.
            dtSeller = _SQL.Conect.SQLDataTable("Select Cod_Empleoye=0, Name='Seleccione' union all Select Cod_Empleoye,Name=Name from Employe where status=0 ")
            If dtSeller.Rows.Count > 0 Then
                Me.Vendedor.DataSource = dtSeller

                Me.Vendedor.DisplayMember = "Name"
                Me.Vendedor.ValueMember = "Cod_Empleoye"
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The print item stays disabled until a save succeeds. Only view mode for an existing client
    ''' reads stored lines; every other case just fills the lists.
    ''' </summary>
    Private Sub Create_Quotation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RadMenuItem2.Enabled = False
        If _ViewType = True And Type_Qout = 0 Then
            Dim dtQuotation As New DataTable
            ' Grouping by Q.ID keeps one grid row per inserted line. Prices are divided by 1.15 to
            ' drop the tax, so a line with UNV 115 and Quantity 3 shows Precio 100 and Subtotal
            ' 300.
            dtQuotation = _SQL.Conect.SQLDataTable("Select Q.ID_Client,Q.ID, Codigo=Q.Serial_Product,O.Description,Q.Quantity,Discount, Precio=Round(SUm((PD.UNV/1.15)),0.5),  Subtotal=Round(Sum((Q.Quantity*PD.UNV)/1.15),0.5)  from Quotation Q  join Object O  on Q.Serial_Product=O.Serial  join Part_Definition PD  on PD.Cod_Product=o.Part  where Q.NQuotation=" & _ViewQuotation & " and Type_Quotation=0 group by Q.ID_Client, Q.ID,Q.Serial_Product,O.Description,Q.Quantity,Discount")
            If dtQuotation.Rows.Count > 0 Then
                ' The discount is read from the first row before CalcMoney runs, so the total
                ' shown already has it subtracted.
                Descuento.Text = dtQuotation.Rows(0).Item("Discount").ToString
                DataGridView1.DataSource = dtQuotation
                NCotizacion.Text = _ViewQuotation
                CalcMoney(_ViewQuotation)
                ' The client panel is loaded from the stored ID_Client, not from the combo.
                Clinet_Information1.Operation(dtQuotation.Rows(0).Item("ID_Client"))
                If AddQuotation = 0 Then
                    ' Because _ViewType is True here, LoadData leaves the shown quotation number
                    ' in place.
                    LoadData()
                Else
                    LoadData()

                End If

            End If
        Else

            If AddQuotation = 0 Then
                LoadData()
            Else
                LoadData()
            End If

        End If


    End Sub

    ''' <summary>
    ''' Every change of the selected client reloads the client panel; a failure is shown as a
    ''' message instead of being raised.
    ''' </summary>
    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedValueChanged
        Try
            Clinet_Information1.Operation(ComboBox1.SelectedValue.ToString)
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, True, "POSTrax")
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one line for the part shown in ComboBox2 with the quantity in QTY, then rebinds the
    ''' grid and totals. The stock lookup sits outside the Try, so a failure there goes to the
    ''' caller's handler.
    ''' </summary>
    Private Sub AddProductQuotation()


        ' Stock is read for the part text where Quantity is above 0, and doubled quotes keep the
        ' text inside the SQL literal.
        QuantityProduct = _SQL.Conect.SQLDlookup("Quantity", "Object", "Quantity>0  and Part='" & Replace(Me.ComboBox2.Text, "'", "''") & "'")
        Try

            ' The Integer-to-text comparison converts QTY to a number: with 5 in stock, a QTY of 7
            ' stops here. QTY_KeyDown has already refused empty text before calling.
            If QuantityProduct < Me.QTY.Text Then
                _MSG.SetMessage("Cantidad ingresada es mayor a la de inventario o esta vacio, Rvisar", True, "POSTrax")
                Exit Sub
            End If

            ' A typed client needs a name other than the placeholder text and a seller before any
            ' row is written.
            If Type_Qout = 1 Then
                If Me.NameClient.Text.ToString = "Seleccione" Then
                    _MSG.SetMessage("Digite nombre de Cliente", True, "POSTrax")
                    Exit Sub
                End If

                If Vendedor.Text = "" Then
                    _MSG.SetMessage("Seleccione Vendedor Correcto", True, "POSTrax")
                    Exit Sub
                End If


                ' Only the number, name, type, product serial and quantity are stored now; the
                ' other header columns are filled on every row of the number when the quotation is
                ' saved.
                Ingreso = _SQL.Conect.SQLCommand("Insert into Quotation (NQuotation,Name_Client,Type_Quotation,Serial_Product,Quantity) " & _
                                                         " values (" & Me.NCotizacion.Text & ",'" & Replace(Me.NameClient.Text.ToString, "'", "''") & "'," & Type_Qout & "," & Me.ComboBox2.SelectedValue & "," & Me.QTY.Text & ") ")
                If Ingreso = True Then
                    Dim dtQuotation As New DataTable
                    ' All lines of the number are reloaded so the new one appears; Q.ID in column
                    ' 0 is the key DeleteQuotation deletes by.
                    dtQuotation = _SQL.Conect.SQLDataTable("Select Q.ID, Codigo=Q.Serial_Product,O.Description,Q.Quantity, Precio=Round(SUm((PD.UNV/1.15)),0.5),  Subtotal=Round(Sum((Q.Quantity*PD.UNV)/1.15),0.5)  from Quotation Q  join Object O  on Q.Serial_Product=O.Serial  join Part_Definition PD  on PD.Cod_Product=o.Part  where Q.NQuotation=" & Me.NCotizacion.Text & " group by Q.ID,Q.Serial_Product,O.Description,Q.Quantity")
                    DataGridView1.DataSource = dtQuotation
                    ' CalcMoney takes an Integer, so the box text is converted on the call.
                    CalcMoney(NCotizacion.Text)
                    ' QTY is cleared so the next Enter needs a new quantity instead of repeating
                    ' the line.
                    Me.QTY.Text = ""

                End If
            ElseIf Type_Qout = 0 Then


                ' An existing client must have moved off the Seleccione placeholder.
                If Me.ComboBox1.Text.ToString = "Seleccione" Then
                    _MSG.SetMessage("Seleccione nombre de Cliente", True, "POSTrax")
                    Exit Sub
                End If

                If Vendedor.Text = "" Then
                    _MSG.SetMessage("Seleccione Vendedor Correcto", True, "POSTrax")
                    Exit Sub
                End If
                ' The address and phone text are also stored with each line at insert time.
                Ingreso = _SQL.Conect.SQLCommand("Insert into Quotation (NQuotation,Type_Quotation,Name_Client,Address_Client,Phone_Client,Serial_Product,Quantity) " & _
                                                         " values (" & Me.NCotizacion.Text & "," & Type_Qout & ",'" & Replace(Me.NameClient.Text.ToString, "'", "''") & "','" & Replace(Me.Address.Text.ToString, "'", "''") & "','" & Replace(Me.Phone.Text.ToString, "'", "''") & "'," & Me.ComboBox2.SelectedValue & "," & Me.QTY.Text & ") ")

                If Ingreso = True Then
                    Dim dtQuotation As New DataTable
                    dtQuotation = _SQL.Conect.SQLDataTable("Select Q.ID, Codigo=Q.Serial_Product,O.Description,Q.Quantity,  Precio=Round(SUm((PD.UNV/1.15)),0.5), Subtotal=Round(Sum((Q.Quantity*PD.UNV)/1.15),0.5)  from Quotation Q  join Object O  on Q.Serial_Product=O.Serial  join Part_Definition PD  on PD.Cod_Product=o.Part  where Q.NQuotation=" & Me.NCotizacion.Text & " group by Q.ID,Q.Serial_Product,O.Description,Q.Quantity")
                    DataGridView1.DataSource = dtQuotation

                    ' Column 1 is Codigo, the product serial, hidden after each rebind in this
                    ' branch.
                    DataGridView1.Columns(1).Visible = False
                    Me.QTY.Text = ""
                    CalcMoney(NCotizacion.Text)
                End If

            End If


        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, True, "POSTrax")
        End Try
    End Sub
    ''' <summary>
    ''' Sums all lines of the given number into one row, treating UNV as a price that includes 15%
    ''' tax. One line with UNV 230 and Quantity 1 gives subtotal 200, Imp 30 and Total 230; isnull
    ''' turns an empty quotation into 0 for all three.
    ''' </summary>
    Private Sub CalcMoney(ByVal NQuotation As Integer)
        ''' Cargando Calculos de Subtotal e Impuesto
        _ISV = 15

        Dim dtCalc As New DataTable
        dtCalc = _SQL.Conect.SQLDataTable("Select subtotal=isnull(Round(Sum((Q.Quantity*PD.UNV)/1.15),0.5),0),  Imp=isnull(Round(Sum(((PD.UNV/1.15)*Q.Quantity)*0.15),0.5),0),Total=isnull(Round(Sum(((PD.UNV/1.15)*Q.Quantity)*0.15),0.5)+Round(Sum((Q.Quantity*PD.UNV)/1.15),0.5),0)  from Quotation Q join Object O  on Q.Serial_Product=O.Serial  join Part_Definition PD  on PD.Cod_Product=O.Part where NQuotation=" & NQuotation & "")
        If dtCalc.Rows.Count > 0 Then
            subtotal.Text = dtCalc.Rows(0).Item("Subtotal")
            impuesto.Text = dtCalc.Rows(0).Item("Imp") & "%"


            ' The discount is subtracted as an amount read by Val: a Total of 230 and a Descuento
            ' of 30 show 200. Val yields 0 for text that does not start with a number.
            If Me.Descuento.Text.Length > 0 Then
                total.Text = dtCalc.Rows(0).Item("Total")
                total.Text = Val(Me.total.Text) - Val(Me.Descuento.Text)
            Else

                total.Text = dtCalc.Rows(0).Item("Total")
            End If


        End If
    End Sub

    Private Sub AddColumnChek()
        Dim chk As New DataGridViewCheckBoxColumn
        DataGridView1.Columns.Add(chk)
        chk.HeaderText = "Selec"
        chk.Name = "chk"
    End Sub

    ''' <summary>
    ''' Shows the available quantity for the part text; the grouping by serial and location minimum
    ''' can return several rows, and only the first is used.
    ''' </summary>
    Private Sub ComboBox2_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedValueChanged
        Try
            Dim dtQty As New DataTable
            dtQty = _SQL.Conect.SQLDataTable("Select Serial,o.Description,Quantity=sum(Quantity),L.Stock_MinimoB  from Object o   join Location L   on o.Location=l.Code  where o.Part='" & Replace(ComboBox2.Text, "'", "''") & "' group  by Serial,o.Description,L.Stock_MinimoB")
            If dtQty.Rows.Count > 0 Then
                Me.RadLabel16.Text = "Qty Disponible: " & dtQty.Rows(0).Item("Quantity")
                QuantityProduct = dtQty.Rows(0).Item("Quantity")


            End If
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, True, "POSTrax")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes each ticked line by the Q.ID in its first cell, then reloads the lines and totals.
    ''' </summary>
    Private Sub DeleteQuotation()
        Try
            For Each fila As DataGridViewRow In DataGridView1.Rows
                Dim celcheXX As New DataGridViewCheckBoxCell
                ' The tick is read from cell index 6, the position just after the six columns the
                ' line query returns.
                celcheXX = fila.Cells(6)

                ' A checkbox that was never touched has no value; it is set to False so ToString
                ' below cannot fail.
                If celcheXX.Value Is Nothing Then
                    celcheXX.Value = "False"
                End If
                Dim checkValue As String = celcheXX.Value.ToString
                Select Case checkValue
                    Case "True"
                        Ingreso = _SQL.Conect.SQLCommand("Delete from Quotation where ID=" & fila.Cells(0).Value & "")

                    Case Else

                End Select

            Next
            ' The grid is shown again once every ticked line is deleted: rebinding it inside the loop ends the loop.
            Dim dtQuotation As New DataTable
            dtQuotation = _SQL.Conect.SQLDataTable("Select Q.ID, Codigo=Q.Serial_Product,O.Description,Q.Quantity, Precio=Round(SUm((PD.UNV/1.15)),0.5), Subtotal=Round(Sum((Q.Quantity*PD.UNV)/1.15),0.5)  from Quotation Q  join Object O  on Q.Serial_Product=O.Serial  join Part_Definition PD  on PD.Cod_Product=o.Part  where Q.NQuotation=" & Me.NCotizacion.Text & " group by Q.ID,Q.Serial_Product,O.Description,Q.Quantity")
            DataGridView1.DataSource = dtQuotation
            CalcMoney(NCotizacion.Text)
            DataGridView1.Columns(1).Visible = False
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio el siguiente error: " & ex.Message, True, "POSTrax")
        End Try
    End Sub
    ''' <summary>
    ''' Saves the header values for the shown number, then advances the counter and resets the form
    ''' for the next quotation.
    ''' </summary>
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Try
            ' Reset so that a rejected check or a No on the confirmation leaves the counter in
            ' Parameters untouched.
            Ingreso = False
            If Type_Qout = 0 Then
                If Vendedor.Text = "Seleccione" Then
                    _MSG.SetMessage("Es necesario Indicar Vendedor valido para Procesar Cotizacion", True, "POSTrax")
                    Exit Sub
                End If


                If MsgBox("Esta seguro que desea Crear Cotizacion", MsgBoxStyle.YesNo, "MIBENIA Cotizacion") = MsgBoxResult.Yes Then

                    ' A discount opens the authorization dialog; an empty discount is replaced by
                    ' 0.
                    If Me.Descuento.Text.Length > 0 Then
                        MsgBox("Es necesario Solicitar autorizacion para Aplicar Descuento", MsgBoxStyle.Information, "Cotizacion MIBENIA")
                        Autorization.ShowDialog()

                    Else
                        Me.Descuento.Text = 0
                    End If

                    ' After the 0 above, the discount text is never empty, so this test depends
                    ' only on the authorization flag; without it, the update that leaves Discount
                    ' out is used.
                    If Me.Descuento.Text.Length > 0 And Autorization._UserValidate = True Then
                        ' The date is written as yyyyMMdd in invariant culture, and SQL Server
                        ' appends the current time in style 108 (hh:mi:ss). The update covers
                        ' every row of the number, because each line carries the header columns.
                        ' The invariant format keeps a dot as the decimal mark of the discount.
                        Ingreso = _SQL.Conect.SQLCommand("Update Quotation set ID_Business=1, Type_Money=" & Moneda.SelectedValue & ",Validate_Quotation='" & Me.RadDateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'+ ' ' + CONVERT(varchar(25), GETDATE(), 108), " & _
                                                                  " Seller=" & Vendedor.SelectedValue & ",Condition_Paypal=" & Condicion.SelectedValue & ",Paypal=" & Pago.SelectedValue & ",Users='" & Form1.CboUsuario.SelectedValue & "', " & _
                                                                  " Discount=" & Val(Me.Descuento.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & " where NQuotation=" & Me.NCotizacion.Text & "  ")
                    Else
                        Ingreso = _SQL.Conect.SQLCommand("Update Quotation set ID_Business=1, Type_Money=" & Moneda.SelectedValue & ",Validate_Quotation='" & Me.RadDateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'+ ' ' + CONVERT(varchar(25), GETDATE(), 108), " & _
                           " Seller=" & Vendedor.SelectedValue & ",Condition_Paypal=" & Condicion.SelectedValue & ",Paypal=" & Pago.SelectedValue & ",Users='" & Form1.CboUsuario.SelectedValue & "' " & _
                           " where NQuotation=" & Me.NCotizacion.Text & "  ")

                    End If


                End If


            ElseIf Type_Qout = 1 Then


                ' A typed client also needs a name before saving.
                If Vendedor.Text = "Seleccione" Or Me.NameClient.Text.Length = 0 Then
                    _MSG.SetMessage("Es necesario Indicar Vendedor valido o Ingresar Nombre de Cliente para Procesar Cotizacion", True, "POSTrax")
                    Exit Sub
                End If


                If MsgBox("Esta segura que desea Crear Cotizacion", MsgBoxStyle.YesNo, "MIBENIA Cotizacion") = MsgBoxResult.Yes Then

                    If Me.Descuento.Text.Length > 0 Then
                        MsgBox("Es necesario Solicitar autorizacion para Aplicar Descuento", MsgBoxStyle.Information, "Cotizacion MIBENIA")
                        Autorization.ShowDialog()

                    Else
                        Me.Descuento.Text = 0
                    End If

                    If Me.Descuento.Text.Length > 0 And Autorization._UserValidate = True Then
                        ' Along with the header, the typed name, address and phone are written on
                        ' every line of the number.
                        Ingreso = _SQL.Conect.SQLCommand("Update Quotation set ID_Business=1, Type_Money=" & Moneda.SelectedValue & ",Validate_Quotation='" & Me.RadDateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'+ ' ' + CONVERT(varchar(25), GETDATE(), 108), " & _
                                                                  " Seller=" & Vendedor.SelectedValue & ",Condition_Paypal=" & Condicion.SelectedValue & ",Paypal=" & Pago.SelectedValue & ",Users='" & Form1.CboUsuario.SelectedValue & "', " & _
                                                                  " Name_Client='" & Replace(Me.NameClient.Text.ToString, "'", "''") & "', Address_Client='" & Replace(Me.Address.Text.ToString, "'", "''") & "', Phone_Client='" & Replace(Me.Phone.Text.ToString, "'", "''") & "', " & _
                                                                  " Discount=" & Val(Me.Descuento.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & " where NQuotation=" & Me.NCotizacion.Text & "  ")
                    Else
                        Ingreso = _SQL.Conect.SQLCommand("Update Quotation set ID_Business=1, Type_Money=" & Moneda.SelectedValue & ",Validate_Quotation='" & Me.RadDateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'+ ' ' + CONVERT(varchar(25), GETDATE(), 108), " & _
                           " Seller=" & Vendedor.SelectedValue & ",Condition_Paypal=" & Condicion.SelectedValue & ",Paypal=" & Pago.SelectedValue & ",Users='" & Form1.CboUsuario.SelectedValue & "', " & _
                           " Name_Client='" & Replace(Me.NameClient.Text.ToString, "'", "''") & "', Address_Client='" & Replace(Me.Address.Text.ToString, "'", "''") & "', Phone_Client='" & Replace(Me.Phone.Text.ToString, "'", "''") & "', " & _
                           " Discount=" & Val(Me.Descuento.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & " where NQuotation=" & Me.NCotizacion.Text & "  ")
                    End If

                End If
            End If

            ' Only a successful update advances the counter: a shown number of 201601 stores
            ' 201602 in Parameters.
            If Ingreso = True Then
                Dim nextQuotation As Integer
                nextQuotation = Me.NCotizacion.Text + 1
                _SQL.Conect.SQLCommand("Update Parameters set N_Quotation=" & nextQuotation & "")
                ' Set before LoadData so the tab pages removed on the first load are not removed
                ' again.
                MonitoreoQuotatio = True
                _MSG.SetMessage("Cotizacion Ingresada Correctamente.", True, "POSTrax")

                ' When not viewing, LoadData reads the newly stored counter into NCotizacion, so
                ' the next lines go to a new quotation.
                LoadData()
                Me.QTY.Text = ""
                Me.subtotal.Text = ""
                Me.impuesto.Text = ""
                Me.total.Text = ""
                Me.Descuento.Text = ""
                DataGridView1.DataSource = Nothing
                RadMenuItem2.Enabled = True

            End If

        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, True, "POSTrax")
        End Try
    End Sub

    ''' <summary>
    ''' Only formatting and preferred-size errors are suppressed; the grid raises every other data
    ''' error as before.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        If e.Context = DataGridViewDataErrorContexts.Formatting Or e.Context = DataGridViewDataErrorContexts.PreferredSize Then
            e.ThrowException = False
        End If
    End Sub
    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click

        Try
            Dim UserLogin As String = ""
            ' Users is written only by the save, so an empty value means the header update has not
            ' run for this number.
            UserLogin = _SQL.Conect.SQLDlookup("Users", "Quotation", "NQuotation=" & Me.NCotizacion.Text & "")

            If UserLogin = "" Then
                _MSG.SetMessage("Cotizacion aun no ha sido Salvada Completamente.", True, "POSTrax")
                Exit Sub
            End If

            ' The report receives the quotation number as its first parameter.
            RportViwer.NameParameter1 = NCotizacion.Text
            RportViwer.NameReport = "Quotation"
            RportViwer.Show()

        Catch ex As Exception

        End Try



    End Sub

    ''' <summary>
    ''' Enter in the quantity box is the only shown way to add a line.
    ''' </summary>
    Private Sub QTY_KeyDown(sender As Object, e As KeyEventArgs) Handles QTY.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                If Me.QTY.Text.Length = 0 Then
                    _MSG.SetMessage("Es necesario ingresar cantidad para agregar producto a Cotizacion.", True, "")
                    Exit Sub
                Else
                    AddProductQuotation()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
          DeleteQuotation()
    End Sub

    ''' <summary>
    ''' The discount box is editable only while the checkbox is ticked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Me.Descuento.Enabled = True
        Else
            Me.Descuento.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Shared by the handler below, which points it at the first cell of each row in turn.
    ''' </summary>
    Dim ch1 As New DataGridViewCheckBoxCell
    ''' <summary>
    ''' Runs after any cell change and scans all rows; each ticked row copies its serial and part
    ''' into the form, so with several rows ticked the last one wins.
    ''' </summary>
    Private Sub dgProduct_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgProduct.CellValueChanged
        Try
            For Each fila As DataGridViewRow In Me.dgProduct.Rows
                ch1 = fila.Cells(0)
                DataGridView1.EditMode = DataGridViewEditMode.EditOnEnter
                If ch1.Value Is Nothing Then
                    ch1.Value = "False"
                End If
                Dim checkValue As String = ch1.Value.ToString

                Select Case checkValue
                    Case "True"
                        ' Cells 1 and 2 are Serial and Part, in the order the search query in
                        ' txtMedida_KeyDown selects them.
                        SerialProduct = fila.Cells(1).Value
                        Me.ComboBox2.Text = fila.Cells(2).Value
                        ' Focus moves to QTY so the user can type a quantity and press Enter to
                        ' add the line.
                        Me.QTY.Focus()

                    Case Else
                End Select
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enter searches parts whose name contains the typed text and still have stock above 0.
    ''' </summary>
    Private Sub txtMedida_KeyDown(sender As Object, e As KeyEventArgs) Handles txtMedida.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Me.txtMedida.Text.Length = 0 Then
                _MSG.SetMessage("Es necesario ingresar una medida.", True, "")
                Exit Sub

            Else
                dtProduct = _SQL.Conect.SQLDataTable("Select Serial,Part,Quantity from Object where Quantity>0 and Part like '%" & Replace(txtMedida.Text.ToString, "'", "''") & "%'")
                ' When nothing matches, both lists keep their previous contents.
                If dtProduct.Rows.Count > 0 Then
                    ' The same table feeds the product combo and the dgProduct grid, so a tick in
                    ' the grid and the combo refer to the same rows.
                    Me.ComboBox2.DataSource = dtProduct

                    Me.ComboBox2.DisplayMember = "Part"
                    Me.ComboBox2.ValueMember = "Serial"

                    Me.dgProduct.DataSource = dtProduct


                End If
            End If
        End If
    End Sub
End Class
