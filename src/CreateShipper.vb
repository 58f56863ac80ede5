Imports SQLOperations
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports GenCode128
Imports System.Globalization


Public Class CreateShipper
    ''' <summary>
    ''' _SQL supplies the connection (Conect) behind every query and command in this form, while
    ''' _MSG is only used to show messages through SetMessage.
    ''' </summary>
    Dim _SQL As New My_Data
    Dim _MSG As New My_Data
    ''' <summary>
    ''' Holds the result of the most recent insert or delete command; SaveShipper does nothing
    ''' unless it is True, and SaveShipper resets it to False once a shipper is finished.
    ''' </summary>
    Dim Ingreso As Boolean
    ''' <summary>
    ''' Together with Type_Qout, picks the branch LoadDatas takes; SaveShipper sets it to True, so
    ''' later LoadDatas calls refresh the client panel and skip removing tabs again.
    ''' </summary>
    Public MonitoreoQuotatio As Boolean
    Public _ViewType As Boolean
    Dim dtClient, dtMoneda, dtPago, dtCondicion, dtProduct, dtSeller, dtObject, dtType_Pay As New DataTable
    ''' <summary>
    ''' SerialProduct and QuantityProduct are filled by a double-click on dtgObject and read by
    ''' AddProductQuotation; Type_Qout 0 or 1 decides which client columns a new row stores.
    ''' </summary>
    Public Type_Qout, SerialProduct, QuantityProduct, _ISV, _ViewNShipper As Integer
    Public Type_QoutView As String
    Dim Rpt As New ReportDocument()
    ''' <summary>
    ''' Becomes True only after a shipper has been saved, printed and the counter advanced.
    ''' </summary>
    Public _IsShipper As Boolean = False


    ''' <summary>
    ''' Fills the form's lists and the shipper number; it runs on Load and again after every save to
    ''' prepare the form for the next number.
    ''' </summary>
    Private Sub LoadDatas()
        If _ViewType Then
            NFactura.Enabled = False
        Else
            ' A new shipper takes the number stored in Parameters, or 2016001 when that column is
            ' null; SaveShipper advances this stored value after printing.
            NFactura.Text = _SQL.Conect.SQLDlookup("isnull(N_Shipper,2016001)", "Parameters", "")
            NFactura.Enabled = False
            lblBarCodNShipper.Text = NFactura.Text
        End If


        QTY.Enabled = False

        'BUSCANDO PRODUCTOS
        dtProduct = _SQL.Conect.SQLDataTable("Select top 50 Codigo=Serial,Tornillo=Part,[Cant Inventario]=Quantity from Object where Quantity>0")
        ' Only the first 50 parts with stock above zero are listed; a search from txtBuscar
        ' replaces this list, and an empty result leaves the grid's previous source in place.
        If dtProduct.Rows.Count > 0 Then
            dtgObject.DataSource = dtProduct
        End If

        'Cargando Tipo de Pago
        dtType_Pay = _SQL.Conect.SQLDataTable("Select ID=0,Descripcion='Seleccione' union all Select ID,Descripcion from Type_Payment")
        ' The union prepends an ID 0 'Seleccione' row so the combo starts on a placeholder rather
        ' than a real payment type.
        If dtType_Pay.Rows.Count > 0 Then
            ComboBox3.DataSource = dtType_Pay
            ComboBox3.DisplayMember = "Descripcion"
            ComboBox3.ValueMember = "ID"
        End If


        'Loading datas products
        If Type_Qout = 0 And MonitoreoQuotatio = False Then

            ' For type 0, any rows already stored under the current number restore name, address
            ' and phone; with no rows the fields keep their text.
            dtClient = _SQL.Conect.SQLDataTable("Select Name=isnull(Name,' '),Address=isnull(Address,' ' ),Phone=isnull(Phone,' ') from Shipper where N_Shipper=" & NFactura.Text & "")
            If dtClient.Rows.Count > 0 Then
                NameClient.Text = dtClient.Rows(0)("Name")
                Address.Text = dtClient.Rows(0)("Address")
                Phone.Text = dtClient.Rows(0)("Phone")
            End If

        Else

            If Type_Qout = 1 And MonitoreoQuotatio = True Then
                ' After a save the client list is already bound, so only the information panel is
                ' refreshed for the selected client.
                Clinet_Information1.Operation(ComboBox1.SelectedValue.ToString)

            Else
                ' The 'HN-0000' / 'Seleccione' placeholder row is the value AddProductQuotation
                ' rejects for type 1 shippers.
                dtClient = _SQL.Conect.SQLDataTable("Select Cod_Client='HN-0000', Name='Seleccione' union all Select Cod_Client, Name from cliente")

                ' The client list is bound to ComboBox1 only for type 1.
                If dtClient.Rows.Count > 0 And Type_Qout = 1 Then

                    ComboBox1.DataSource = dtClient
                    ComboBox1.DisplayMember = "Name".ToString
                    ComboBox1.ValueMember = "Cod_Client".ToString

                End If
            End If

        End If

        ''Vendedor
        dtSeller = _SQL.Conect.SQLDataTable("Select Cod_Empleoye=0,Nombre='Seleccione' union all Select Cod_Empleoye,Nombre=Name from Employe where Status=0")
        ' Lists employees with Status 0 behind a 'Seleccione' placeholder; AddProductQuotation
        ' checks the displayed text against that placeholder.
        If dtSeller.Rows.Count > 0 Then
            Vendedor.DataSource = dtSeller
            Vendedor.DisplayMember = "Nombre"
            Vendedor.ValueMember = "Cod_Empleoye"
        End If


        'Disabled tapages
        If Type_Qout = 0 And MonitoreoQuotatio = False Then
            ' Removing page 0 shifts the old page 1 to index 0, which is the page shown; with
            ' MonitoreoQuotatio True neither removal runs, so repeated LoadDatas calls keep the
            ' remaining tabs.
            TabControl1.TabPages.Remove(TabControl1.TabPages(0))
            TabControl1.TabPages(0).Show()

        ElseIf Type_Qout = 1 And MonitoreoQuotatio = False Then
            TabControl1.TabPages.Remove(TabControl1.TabPages(1))

        End If
    End Sub

    Private Sub CreateShipper_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim dt As New DataTable
        'Loading Shipper on View type
        dt = _SQL.Conect.SQLDataTable("Select Q.ID,Codigo=Q.Serial_Product,O.Description,Q.Quantity, Precio=Round(SUm((PD.UNV/1.15)),0.5), Subtotal=Round(Sum((Q.Quantity*PD.UNV)/1.15),0.5)  from Shipper Q  join Object O  on Q.Serial_Product=O.Serial  join Part_Definition PD  on PD.Cod_Product=o.Part  where Q.N_Shipper=" & _ViewNShipper & " group by Q.ID,Q.Serial_Product,O.Description,Q.Quantity")
        ' Both view types run the same steps; any other Type_QoutView, or a shipper with no rows,
        ' leaves the grid empty while LoadDatas still runs.
        If _ViewType And Type_QoutView = "Cliente Detalle" Then


            If dt.Rows.Count > 0 Then

                RadGridView1.DataSource = dt
                NFactura.Text = _ViewNShipper
                lblBarCodNShipper.Text = _ViewNShipper

                ' Totals are filled from the database, and CalcMoney also hides grid column 1,
                ' which holds the row ID.
                CalcMoney(_ViewNShipper)

                RadMenuItem1.Enabled = False
                ComboBox2.Enabled = False
                Vendedor.Enabled = False
                QTY.Enabled = False
            End If

        ElseIf _ViewType And Type_QoutView = "Cliente Empresarial" Then

            If dt.Rows.Count > 0 Then

                RadGridView1.DataSource = dt
                NFactura.Text = _ViewNShipper
                lblBarCodNShipper.Text = _ViewNShipper

                CalcMoney(_ViewNShipper)

                RadMenuItem1.Enabled = False
                ComboBox2.Enabled = False
                Vendedor.Enabled = False
                QTY.Enabled = False
            End If
        End If

        ' Both branches call LoadDatas, so every open of the form goes through it after the
        ' view-mode block.
        If Type_Qout = 0 Then
            LoadDatas()
        Else
            LoadDatas()
        End If

    End Sub


    ''' <summary>
    ''' Refreshes the client panel whenever the selection changes; an error, such as a missing value
    ''' while the list is being bound, is shown as a message instead of being raised.
    ''' </summary>
    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedValueChanged
        Try
            Clinet_Information1.Operation(ComboBox1.SelectedValue.ToString)

        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, True, "Create Shipper")
        End Try
    End Sub

    ''' <summary>
    ''' Validates seller, stock and client, inserts one Shipper row for the current number with the
    ''' chosen product, then rebinds the grid and totals; Ingreso records whether the insert
    ''' succeeded.
    ''' </summary>
    Private Sub AddProductQuotation()
        Dim dt As New DataTable

        Try


            If Vendedor.Text = "Seleccione" Then
                _MSG.SetMessage("Seleccione Vendedor", True, "POSTrax")
                Exit Sub
            End If
            ' QTY.Text is converted implicitly for the comparison, so "5" against a stock of 3 is
            ' rejected; non-numeric text raises an error that the handler reports.
            If QTY.Text > QuantityProduct Then
                _MSG.SetMessage("La cantidad Digitada supera la cantidad en Inventario", True, "")
                Exit Sub
            End If

            ' A type 1 shipper cannot take products while the client is still the placeholder
            ' code.
            If ComboBox1.SelectedValue = "HN-0000" And Type_Qout = 1 Then
                _MSG.SetMessage("Es necesario seleccionar cliente, para ingresar producto a Factura Empresarial", True, "")
                Exit Sub

            End If

            ' Rewrites the quantity with a dot decimal so the SQL literal does not depend on the
            ' machine culture, e.g. "2.5" stays "2.5"; NumberStyles.Float does not allow group
            ' separators, so "2,5" fails to parse and is reported.
            Dim quantity As String = Decimal.Parse(QTY.Text, NumberStyles.Float, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture)

            If Type_Qout = 0 Then

                Type_Qout = 0

                ' Type 0 rows store the client code, while type 1 rows store the typed name,
                ' address and phone, with single quotes doubled to keep the string literals
                ' intact.
                Ingreso = _SQL.Conect.SQLCommand("Insert into Shipper (N_Shipper,Type_Shipper,ID_Client,Date_Shipper,Seller,Serial_Product,Quantity) " &
                                    " values (" & NFactura.Text & "," & Type_Qout & ",'" & ComboBox1.SelectedValue & "',Getdate()," & Vendedor.SelectedValue & "," & SerialProduct & "," & quantity & ") ")


                Dim dt2 As New DataTable
                ' Grouping by row ID keeps each inserted line separate; Precio strips the 15% from
                ' UNV, so UNV 115 with quantity 2 shows Precio 100 and Subtotal 200.
                dt2 = _SQL.Conect.SQLDataTable("Select Q.ID,Codigo=Q.Serial_Product,O.Description,Q.Quantity, Precio=Round(SUm((PD.UNV/1.15)),0.5), Subtotal=Round(Sum((Q.Quantity*PD.UNV)/1.15),0.5)  from Shipper Q  join Object O  on Q.Serial_Product=O.Serial  join Part_Definition PD  on PD.Cod_Product=o.Part  where Q.N_Shipper=" & NFactura.Text & " group by Q.ID,Q.Serial_Product,O.Description,Q.Quantity")
                RadGridView1.DataSource = dt2

            Else
                Type_Qout = 1

                Ingreso = _SQL.Conect.SQLCommand("Insert into Shipper (N_Shipper,Type_Shipper,Name,Address,Phone,Date_Shipper,Seller,Serial_Product,Quantity) " &
                                    " values (" & NFactura.Text & "," & Type_Qout & ",'" & NameClient.Text.Replace("'", "''") & "','" & Address.Text.Replace("'", "''") & "','" & Phone.Text.Replace("'", "''") & "',Getdate()," & Vendedor.SelectedValue & "," & SerialProduct & "," & quantity & ") ")

                Dim dt3 As New DataTable
                dt3 = _SQL.Conect.SQLDataTable("Select Q.ID,Codigo=Q.Serial_Product,O.Description,Q.Quantity, Precio=Round(SUm((PD.UNV/1.15)),0.5), Subtotal=Round(Sum((Q.Quantity*PD.UNV)/1.15),0.5)  from Shipper Q  join Object O  on Q.Serial_Product=O.Serial  join Part_Definition PD  on PD.Cod_Product=o.Part  where Q.N_Shipper=" & NFactura.Text & " group by Q.ID,Q.Serial_Product,O.Description,Q.Quantity")
                RadGridView1.DataSource = dt3
            End If
            ' Totals are recomputed over all rows of the number, then the search and quantity
            ' boxes are cleared for the next product.
            CalcMoney(NFactura.Text)
            txtBuscar.Text = ""
            QTY.Text = ""
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, True, "Create Shipper")
        End Try
    End Sub
    ''' <summary>
    ''' Sums every row of the shipper: with UNV 115 and quantity 2, subtotal is 230/1.15 = 200, Imp
    ''' is 100*2*0.15 = 30, and Total is 230; callers pass NFactura.Text, which is converted to
    ''' Integer.
    ''' </summary>
    Private Sub CalcMoney(ByVal NShipper As Integer)
        Dim dt As DataTable
        Dim itbms As Decimal
        Try
            dt = New DataTable
            dt = _SQL.Conect.SQLDataTable("Select subtotal=Sum((Q.Quantity*PD.UNV)/1.15),  Imp=Sum(((PD.UNV/1.15)*Q.Quantity)*0.15),Total=Round(Sum(((PD.UNV/1.15)*Q.Quantity)*0.15) + Sum((Q.Quantity*PD.UNV)/1.15),0.5)  from Shipper Q join Object O  on Q.Serial_Product=O.Serial join Part_Definition PD on PD.Cod_Product=O.Part  where q.N_Shipper=" & NShipper & "")
            ' An aggregate without GROUP BY returns one row even when the shipper has no lines,
            ' with null sums; assigning those to Text raises an error that the handler below
            ' reports.
            If dt.Rows.Count > 0 Then
                subtotal.Text = dt.Rows(0)("Subtotal")
                impuesto.Text = dt.Rows(0)("Imp")
                total.Text = dt.Rows(0)("Total")

            End If
            'ocultando columnas
            RadGridView1.Columns(1).Visible = False

        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, True, "Create Shipper")
        End Try
    End Sub

    Private Sub RadMenuButtonItem1_Click(sender As Object, e As EventArgs) Handles RadMenuButtonItem1.Click
        SaveShipper()
    End Sub
    ''' <summary>
    ''' The order is: take stock, stamp header fields on every row, report, print, advance the
    ''' counter, then reset the form; printing comes before the counter so the report uses the
    ''' number just saved.
    ''' </summary>
    Private Sub SaveShipper()
        Dim t As Integer = 0
        Try
            If Ingreso = True Then

                ' Stock is reduced first, and RebarInv flags the processed rows so a later call
                ' for the same number does not subtract them again.
                RebarInv(NFactura.Text)


                ' Set before LoadDatas runs below, so the tab pages are not removed a second time.
                MonitoreoQuotatio = True

                ' An empty discount becomes 0 so the parse below succeeds.
                If RadTextBox1.Text.Length = 0 Then
                    RadTextBox1.Text = 0
                End If

                Dim discount As String = Decimal.Parse(RadTextBox1.Text, NumberStyles.Float, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture)

                If Type_Qout = 0 Then
                    ' The update carries no row filter beyond N_Shipper, so every line of the
                    ' shipper gets the same payment type, user, business 1 and discount.
                    _SQL.Conect.SQLCommand("Update Shipper set ID_Type_Payment=" & ComboBox3.SelectedValue & ",ID_Business=1, Users='" & Form1.CboUsuario.SelectedValue & "', Name='" & NameClient.Text.ToString.Replace("'", "''") & "',Address='" & Address.Text.ToString.Replace("'", "''") & "',Phone='" & Phone.Text.ToString.Replace("'", "''") & "',Discount=" & discount & " where N_Shipper=" & NFactura.Text.ToString & "")
                Else
                    _SQL.Conect.SQLCommand("Update Shipper set ID_Type_Payment=" & ComboBox3.SelectedValue & ",ID_Business=1, Users='" & Form1.CboUsuario.SelectedValue & "', ID_Client='" & ComboBox1.SelectedValue.ToString & "',Discount=" & discount & " where N_Shipper=" & NFactura.Text.ToString & "")
                End If


                _MSG.SetMessage("Factura Creada Correctamente", True, "POSTrax")

                ' Without the discount option the box is reset to 0 after the value has been
                ' saved, ready for the next shipper.
                If CheckBox1.Checked = False Then
                    RadTextBox1.Text = 0
                End If

                DirectPrintShipper()


                ' The next number is the current one plus 1, e.g. 2016001 becomes 2016002; it is
                ' written to Parameters and read back by the LoadDatas call that follows.
                Dim CorrelShipper As Integer = (NFactura.Text) + 1
                _SQL.Conect.SQLCommand("Update Parameters set N_Shipper=" & CorrelShipper & "")

                LoadDatas()

                RadGridView1.DataSource = Nothing
                QTY.Text = ""
                Phone.Text = ""
                Address.Text = ""
                NameClient.Text = ""
                If CheckBox1.Checked = True Then

                    RadTextBox1.Text = ""
                End If


                subtotal.Text = ""
                impuesto.Text = ""
                total.Text = ""
                txtBuscar.Text = ""
                QTY.Text = ""
                _IsShipper = True
                Ingreso = False
            End If
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, True, "Create Shipper")

        End Try
    End Sub
    ''' <summary>
    ''' For each row not yet flagged, reads the part's stock, subtracts the row quantity, writes the
    ''' result back and flags the row; any error is rethrown so SaveShipper's handler stops the save
    ''' and shows it.
    ''' </summary>
    Private Sub RebarInv(ByVal Shipper As Integer)
        Try
            Dim dt As DataTable
            Dim Serial, CantShipper, QuantityInv, ID As Integer

            dt = New DataTable
            dt = _SQL.Conect.SQLDataTable("Select ID,Serial_Product,Quantity  from Shipper Where N_Shipper=" & Shipper & " and Status_SerialObject=0")

            Serial = 0
            CantShipper = 0
            QuantityInv = 0
            ID = 0

            For Each rows As DataRow In dt.Rows
                ID = rows("ID")
                Serial = rows("Serial_Product")
                CantShipper = rows("Quantity")


                ' E.g. a stock of 10 and a row quantity of 3 write 7; the flag update matches on
                ' serial and number, so it also flags other rows of the same part, which were
                ' already read into dt and are still subtracted.
                QuantityInv = _SQL.Conect.SQLDlookup("Quantity", "Object", "Serial=" & Serial & "")

                'DEscontando de inventario cantidad orden de trabajo
                QuantityInv = QuantityInv - CantShipper

                'Update Inventory
                _SQL.Conect.SQLCommand("Update object set Quantity=" & QuantityInv & " where Serial=" & Serial & "")

                'Mrare como salido de inventario el Catalogo seleccionado
                _SQL.Conect.SQLCommand("update Shipper set Status_SerialObject=1  where Serial_Product=" & Serial & " and N_Shipper=" & Shipper & " and Status_SerialObject=0")


            Next
        Catch ex As Exception
            Throw
        End Try


    End Sub

    ''' <summary>
    ''' Choosing a product enables the quantity box.
    ''' </summary>
    Private Sub ComboBox2_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedValueChanged
        Try
            QTY.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enter in the quantity box is the only path that adds a product line.
    ''' </summary>
    Private Sub QTY_KeyDown(sender As Object, e As KeyEventArgs) Handles QTY.KeyDown
        If e.KeyCode = Keys.Enter Then
            AddProductQuotation()
        End If
    End Sub

    ''' <summary>
    ''' Deletes each grid row whose checkbox in column 0 is ticked, using the ID in column 1; if
    ''' nothing is ticked, Ingreso keeps its earlier value and may still trigger the refresh.
    ''' </summary>
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Try
            For Each row As DataGridViewRow In RadGridView1.Rows
                ' The new cell is replaced at once by the row's own cell; an unset value is
                ' treated as "False".
                Dim currentCell As New DataGridViewCheckBoxCell()
                currentCell = row.Cells(0)
                If currentCell.Value Is Nothing Then
                    currentCell.Value = "False"
                End If
                Dim stringVal As String = currentCell.Value.ToString()
                If stringVal = "True" Then
                    Ingreso = _SQL.Conect.SQLCommand("Delete from Shipper where ID=" & row.Cells(1).Value & "")
                End If
            Next

            If Ingreso Then

                Dim dt2 As New DataTable
                dt2 = _SQL.Conect.SQLDataTable("Select Q.ID,Codigo=Q.Serial_Product,O.Description,Q.Quantity, Precio=Round(SUm((PD.UNV/1.15)),0.5), Subtotal=Round(Sum((Q.Quantity*PD.UNV)/1.15),0.5)  from Shipper Q  join Object O  on Q.Serial_Product=O.Serial  join Part_Definition PD  on PD.Cod_Product=o.Part  where Q.N_Shipper=" & NFactura.Text & " group by Q.ID,Q.Serial_Product,O.Description,Q.Quantity")
                RadGridView1.DataSource = dt2

                CalcMoney(NFactura.Text)
            End If

        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, True, "Create Shipper")
        End Try


    End Sub

    ''' <summary>
    ''' The discount box can be edited only while the checkbox is ticked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            RadTextBox1.Enabled = True
        Else
            RadTextBox1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Searches parts by partial name on Enter; no match keeps the current list, and errors are
    ''' ignored.
    ''' </summary>
    Private Sub txtBuscar_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBuscar.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                If txtBuscar.Text.Length > 0 Then
                    dtObject = _SQL.Conect.SQLDataTable("Select Codigo=Serial,Tornillo=Part,[Cant Inventario]=Quantity from Object where Part like '%" & txtBuscar.Text.ToString.Replace("'", "''") & "%'")
                    If dtObject.Rows.Count > 0 Then

                        dtgObject.DataSource = dtObject
                    End If
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Cells 0, 1 and 2 map to SerialProduct, the product text and QuantityProduct; a header
    ''' double-click gives row index -1, and the resulting error is swallowed.
    ''' </summary>
    Private Sub dtgObject_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dtgObject.CellDoubleClick
        Try
            SerialProduct = dtgObject.Rows(e.RowIndex).Cells(0).Value

            ComboBox2.Text = dtgObject.Rows(e.RowIndex).Cells(1).Value

            QuantityProduct = dtgObject.Rows(e.RowIndex).Cells(2).Value

            QTY.Enabled = True
            QTY.Focus()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the report viewer on the "Shipper" report, passing the current number as its first
    ''' parameter.
    ''' </summary>
    Private Sub DirectPrintShipper()
        Try

            RportViwer.NameParameter1 = NFactura.Text
            RportViwer.NameReport = "Shipper"
            RportViwer.Show()
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message.ToString, True, "")
        End Try

    End Sub

End Class
