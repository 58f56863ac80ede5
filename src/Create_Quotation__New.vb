Imports SQLOperations.My_Data
Imports Telerik.WinControls.UI
Imports System.Data

''' <summary>
''' Builds a sales quotation for one client. Products are searched and picked in DataGridView1, and
''' each accepted quantity is written straight into the Quotation table under the number shown in
''' NCotizacion. Mostrar then rebuilds DataGridView2 and the totals boxes from the database. Kits
''' become one Quotation row per active component, and CalcMoney switches to a kit-based total query
''' once any line carries a component part. Both grids share blnEditMode, set on CellLeave and read
''' in CellParsing, so only edits that were in progress are acted on. Saving through RadMenuItem1
''' stamps the lines, advances the stored quotation counter and closes the container; if the form is
''' destroyed while closing without that save, its draft lines are deleted.
''' </summary>
Public Class Create_Quotation__New
    Private _SQL As New My_Data()
    Private _MSG As New My_Data()
    ''' <summary>
    ''' Set by the caller when the form is being closed; together with _IngresoSalvarFactura it
    ''' decides whether HandleDestroyed discards the draft lines.
    ''' </summary>
    Public _ISClosing As Boolean = False
    Private Ingreso As Boolean
    ''' <summary>
    ''' Becomes True only when the final save update succeeds, which stops HandleDestroyed from
    ''' deleting the quotation.
    ''' </summary>
    Public _IngresoSalvarFactura As Boolean
    Dim _dtViewData As New DataTable

    Dim dtClient As New DataTable
    Dim dtMoneda As New DataTable
    Dim dtPago As New DataTable
    Dim dtCondicion As New DataTable
    Dim dtProduct As New DataTable
    Dim dtSeller As New DataTable
    ''' <summary>
    ''' Serial and Qty carry the picked grid row and typed quantity from DataGridView1_CellParsing
    ''' into AddProductQuotation, which reads them as fields rather than parameters.
    ''' </summary>
    Private Serial As Integer
    Private Qty As Integer
    Private IDEmpresa As Integer
    Private NumberShipper As Integer
    Private DeleteItemQuotation As Integer
    ''' <summary>
    ''' Shared by both grids: CellLeave records whether the cell was being edited, and CellParsing
    ''' does nothing unless it is True.
    ''' </summary>
    Private blnEditMode As Boolean = False
    Public Id_Cliente As Integer
    Public _ViewType As Integer
    Public SerialProduct As Integer
    Public QuantityProduct As Integer
    Public _ISV As Integer
    Public AddQuotation As Integer
    Public _ViewShipper As Integer
    Public _NewShipper As Integer
    Public _ViewQuotation As Integer
    Public NQuotation As Integer
    Public Cod_Cliente As String
    Public Name_Client As String
    Public _CodigoProduct, Kits, KitsPartFather As String
    Public Cliente_Titulo As String
    Public _FormatViewShipperorQuotation As String
    ''' <summary>
    ''' Discount percentage written to Quotation.Discount; as a field it keeps its last value (5 or
    ''' 10) across rows and later edits.
    ''' </summary>
    Public _Descuento As Decimal


    ''' <summary>
    ''' Removes every Quotation row with this number and client, whatever its status, so the draft
    ''' lines added while the form was open disappear.
    ''' </summary>
    Private Sub VerifitedQuotationISShipper(ByVal NQuotation As Integer, ByVal IdCliente As Integer)
        _SQL.Conect.SQLCommand("delete from Quotation where NQuotation=" & NQuotation & " and idCliente=" & IdCliente)
    End Sub

    Private Sub Create_Quotation__New_HandleDestroyed(sender As Object, e As EventArgs) Handles Me.HandleDestroyed
        ' Rows are inserted as soon as a quantity is accepted, so closing without a successful
        ' save would otherwise leave orphan lines under this number.
        If _ISClosing = True And _IngresoSalvarFactura = False Then
            ' NCotizacion.Text is converted implicitly to Integer for the parameter.
            VerifitedQuotationISShipper(Me.NCotizacion.Text, Id_Cliente)
        End If
    End Sub

    Private Sub Create_Quotation__New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Load_Data()
    End Sub

    ''' <summary>
    ''' Fills the lookup combos, reads the next quotation number, chooses which client panel to show
    ''' and loads the in-stock product list; any exception is reported in a message and the rest of
    ''' the setup is skipped.
    ''' </summary>
    Private Sub Load_Data()
        Try
            ' The union adds a placeholder row first, so the combo starts on "Seleccione", the
            ' text the save routine rejects.
            dtClient = _SQL.Conect.SQLDataTable("Select Cod_Client='HN-0000', Name='Seleccione' union all Select Cod_Client, Name from cliente")
            If dtClient.Rows.Count > 0 Then
                Me.Vendedor.DataSource = dtClient
                Me.Vendedor.DisplayMember = "Name"
                Me.Vendedor.ValueMember = "Cod_Client"
                ' Cod_Cliente is read here, so the caller must set it before the form loads. This
                ' lookup returns the Cod_Client column, so Name_Client holds the client code
                ' itself, which the padded-code check below compares against.
                Name_Client = _SQL.Conect.SQLDlookup("Cod_Client", "cliente", "Cod_Client='" & Replace(Cod_Cliente, "'", "''") & "'")
                ' Id_Cliente is the numeric key every Quotation query and insert in this form
                ' filters or stamps by.
                Id_Cliente = _SQL.Conect.SQLDlookup("ID", "cliente", "Cod_Client='" & Replace(Cod_Cliente, "'", "''") & "'")
            End If
            ' Payment choices are built from literals; value 0 is the placeholder, and the
            ' selected value is later stored in the Paypal column.
            dtPago = _SQL.Conect.SQLDataTable("Select value=0,data='Seleccione' union all Select value=1,data='Efectivo' union all Select value=2,data='Credito' union all Select value=3,data='Tarjeta Credito'")
            If dtPago.Rows.Count > 0 Then
                Me.Pago.DataSource = dtPago
                Me.Pago.DisplayMember = "data"
                Me.Pago.ValueMember = "value"
            End If
            ' Falls back to a fixed starting number when N_Quotation is null; the field is
            ' disabled because the number is only advanced by a successful save.
            Me.NCotizacion.Text = _SQL.Conect.SQLDlookup("isnull(N_Quotation,201601)", "Parameters", "")
            Me.NCotizacion.Enabled = False
            ' Only employees with status=0 are offered, again with a "Seleccione" row of code 0
            ' first. The seller table is bound to the same Vendedor combo as the client list
            ' above, so the combo ends up showing sellers.
            dtSeller = _SQL.Conect.SQLDataTable("Select Cod_Empleoye=0, Name='Seleccione' union all Select Cod_Empleoye,Name=Name from Employe where status=0 ")
            If dtSeller.Rows.Count > 0 Then
                Me.Vendedor.DataSource = dtSeller
                Me.Vendedor.DisplayMember = "Name"
                Me.Vendedor.ValueMember = "Cod_Empleoye"

            End If
            Title_Name1.LblTituloVenta.Text = If(Cliente_Titulo Is Nothing, "", Cliente_Titulo)


            ' For this one padded client code the form shows free-text name and tax-number boxes,
            ' prefilled with "Consumido Final"; every other client gets the Clinet_Information1
            ' panel filled from its code. The save routine applies the same test to choose where
            ' the client name comes from.
            If Name_Client.Contains("HN-0002017389                                     ") Then
                lblCliente.Visible = True
                lblRtn.Visible = True
                txtCliente.Visible = True
                txtCliente.Text = "Consumido Final"
                txtrtn.Visible = True
                Clinet_Information1.Visible = False
            Else
                lblCliente.Visible = False
                lblRtn.Visible = False
                txtCliente.Visible = False
                txtrtn.Visible = False
                Clinet_Information1.Operation(Cod_Cliente)
            End If
            ' Initial product list: only physical items with stock above zero, with their serial
            ' as Codigo.
            dtProduct = _SQL.Conect.SQLDataTable("select Codigo=Serial,Descripcion=Part from Object where Quantity>0")
            DataGridView1.DataSource = dtProduct
            DataSet1.Merge(dtProduct)
            Me.RadDateTimePicker1.Value = System.DateTime.Today
            ' Both discount checkbox columns start locked; CalcMoney unlocks them only when the
            ' total exceeds 100.
            DataGridView2.Columns(8).ReadOnly = True
            DataGridView2.Columns(9).ReadOnly = True
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio un error:" & ex.Message.ToString, True, "CREATE QUOTATION")
        End Try
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Formatting and preferred-size errors are swallowed so a bad display value does not
        ' raise; other contexts keep the default behaviour.
        If e.Context = DataGridViewDataErrorContexts.Formatting _
             Or e.Context = DataGridViewDataErrorContexts.PreferredSize Then
            e.ThrowException = False
        End If
    End Sub

    Private Sub DataGridView2_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellLeave
        ' CellLeave is raised before CellParsing when an edited cell is left, so this captures
        ' whether that parse comes from a real edit.
        blnEditMode = Me.DataGridView2.IsCurrentCellInEditMode
    End Sub

    ''' <summary>
    ''' Applies a discount when one of the discount checkbox columns is parsed: Desc6 (cell 8) means
    ''' 5 percent, Desc7 (cell 9) means 10 percent. Exceptions are swallowed.
    ''' </summary>
    Private Sub DataGridView2_CellParsing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs) Handles DataGridView2.CellParsing
        Try
            If blnEditMode Then

                If Me.DataGridView2.Columns(e.ColumnIndex).Name = "Desc6" Then
                    ' Each grid row's checkbox is inspected, but the update always targets the ID
                    ' in cell 1 of the current row, and once _Descuento is above zero each
                    ' remaining iteration repeats that update and recalculation.
                    For Each item As DataGridViewRow In DataGridView2.Rows

                        Dim cboSelec As New DataGridViewCheckBoxCell
                        cboSelec = item.Cells(8)
                        ' An unset checkbox value is treated as unchecked so ToString below does
                        ' not fail on Nothing.
                        If cboSelec.Value Is Nothing Then cboSelec.Value = "False"
                        Dim ID As Integer = 0
                        Select Case cboSelec.Value.ToString
                            Case "True"
                                _Descuento = 5D
                                ID = DataGridView2.CurrentRow.Cells(1).Value

                            Case "False"

                        End Select
                        If _Descuento > 0 Then
                            ' For example a row of 2 units at a net price of 100 with Discount=5
                            ' makes CalcMoney show Descuento 10 and total 220 instead of 230.
                            Ingreso = _SQL.Conect.SQLCommand("Update Quotation Set Discount=" & _Descuento & " Where ID=" & DataGridView2.CurrentRow.Cells(1).Value)
                            If Ingreso Then
                                CalcMoney(Me.NCotizacion.Text)
                            End If
                        End If
                    Next
                ElseIf Me.DataGridView2.Columns(e.ColumnIndex).Name = "Desc7" Then
                    For Each item As DataGridViewRow In DataGridView2.Rows

                        Dim cboSelec As New DataGridViewCheckBoxCell
                        cboSelec = item.Cells(9)
                        If cboSelec.Value Is Nothing Then cboSelec.Value = "False"
                        Dim ID As Integer = 0
                        Select Case cboSelec.Value.ToString
                            Case "True"
                                _Descuento = 10D
                                ID = DataGridView2.CurrentRow.Cells(1).Value

                            Case "False"

                        End Select
                        If _Descuento > 0 Then
                            Ingreso = _SQL.Conect.SQLCommand("Update Quotation Set Discount=" & _Descuento & " Where ID=" & DataGridView2.CurrentRow.Cells(1).Value)
                            If Ingreso Then
                                CalcMoney(Me.NCotizacion.Text)
                            End If
                        End If
                    Next

                End If

                ' Restarts editing on the current cell without selecting its text, so the user
                ' stays in the grid after the update.
                Me.DataGridView2.BeginEdit(False)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DataGridView2_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellValueChanged
        Try


        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridView2_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView2.DataError
        If e.Context = DataGridViewDataErrorContexts.Formatting _
             Or e.Context = DataGridViewDataErrorContexts.PreferredSize Then
            e.ThrowException = False
        End If
    End Sub

    ''' <summary>
    ''' A quantity typed into DataGridView1's quantity column adds that product to the quotation and
    ''' refreshes the lines and totals.
    ''' </summary>
    Private Sub DataGridView1_CellParsing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs) Handles DataGridView1.CellParsing
        Try
            If blnEditMode Then
                If Me.DataGridView1.Columns(e.ColumnIndex).Name = "QuantityDataGridViewTextBoxColumn" Then
                    ' Cell 0 is Codigo (the object serial, or 0 for kit rows) and cell 1 is
                    ' Descripcion, which also serves as the kit code for the Part_Kits lookup.
                    Serial = DataGridView1.CurrentRow.Cells(0).Value
                    _CodigoProduct = DataGridView1.CurrentRow.Cells(1).Value
                    ' The typed value is converted implicitly; non-numeric text throws and is
                    ' silently absorbed by the Catch, so nothing is added.
                    Qty = e.Value

                    ' Zero or negative quantities are rejected with a message and no database
                    ' write.
                    If Qty > 0 Then
                        AddProductQuotation()
                        Mostrar()
                    Else
                        _MSG.SetMessage("Debe Ingresar Cantidad Mayor a cero", True, "")
                    End If
                End If

                Me.DataGridView1.BeginEdit(False)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridView1_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        blnEditMode = Me.DataGridView1.IsCurrentCellInEditMode
    End Sub


    ''' <summary>
    ''' Rebinds DataGridView2 to the current quotation lines. The branch depends on _CodigoProduct,
    ''' the last product picked, not on the quotation's contents.
    ''' </summary>
    Private Sub DataProduct(ByVal NQuotation As Integer, ByVal IdCliente As Integer)
        Dim dtProduct As New DataTable
        Dim dtViewDataProduct As New DataTable
        ' Any active Part_Kits row whose father equals the last picked code means that product is
        ' a kit.
        dtProduct = _SQL.Conect.SQLDataTable("Select * from Part_Kits where Status=1 and Part_KitFather='" & Replace(_CodigoProduct, "'", "''") & "'")
        If dtProduct.Rows.Count > 0 Then

            ' Kit view: one row per kit father and component quantity, with ID and Codigo fixed at
            ' 0. Prices are summed over the components and divided by 1.15 to show them without
            ' tax, e.g. components at 69 and 46 give a Precio of 100.
            dtViewDataProduct = _SQL.Conect.SQLDataTable("Select	ID=0," &
                                                         "Codigo=0, " &
                                                         "  Description=PK.Part_KitFather, " &
                                                         "  Quantity=isnull(Q.Quantity_Complete,0), " &
                                                         "Precio = sum((isnull(PD.UNV,0))) / 1.15, " &
                                                         "subtotal = sum((isnull(Q.Quantity_Complete,0) * (isnull(PD.UNV,0)))) / 1.15 " &
                                                         " from Part_Kits PK  " &
                                                         " join Part_Definition PD   " &
                                                         "   on PD.Cod_Product=PK.Part_KitSon  " &
                                                         " join Quotation Q   " &
                                                         "   on Q.Part_Product=PK.Part_KitSon  " &
                                                         " where Q.Status=0 and Q.NQuotation=" & NQuotation & " and Q.idCliente=" & IdCliente _
                                                         & " group by PK.Part_KitFather,Q.Quantity_Complete")
            DataGridView2.DataSource = dtViewDataProduct
        Else
            ' Item view: one row per Quotation line, with its real ID in cell 1, which the
            ' discount and delete handlers rely on, and the net price UNV/1.15, e.g. UNV 115 and
            ' Quantity 3 give Precio 100 and Subtotal 300.
            dtViewDataProduct = _SQL.Conect.SQLDataTable("Select Q.ID, " &
                                                           " Codigo=Q.Serial_Product," &
                                                           "PD.Description," &
                                                           "Quantity=isnull(Q.Quantity,0), " &
                                                           "Precio=(isnull(PD.UNV,0)/1.15), " &
                                                           " Subtotal=(isnull(Q.Quantity,0)*(isnull(PD.UNV,0)/1.15))" &
                                                           " from Quotation Q " &
                                                           " join Object O " &
                                                           " on Q.Serial_Product=O.Serial " &
                                                           " join Part_Definition PD " &
                                                           " on PD.Cod_Product=o.Part " &
                                                           " where Q.Status=0 and q.idCliente=" & IdCliente & " and Q.NQuotation=" & NQuotation _
                                                           & " group by Q.ID,Q.Serial_Product,PD.Description,Q.Quantity,PD.UNV")
            DataGridView2.DataSource = dtViewDataProduct
        End If
    End Sub

    ''' <summary>
    ''' Enter runs a text search unless the kit checkbox is ticked; when it is ticked, any key
    ''' reloads the list from the kit chosen in ViewAllKits. In both cases the grid is rebound to
    ''' dtProduct at the end.
    ''' </summary>
    Friend Sub RadTextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles RadTextBox2.KeyDown
        If e.KeyCode = Keys.Enter And CheckBox1.Checked = False Then
            If RadTextBox2.Text.Length = 0 Then
                ' With empty text dtProduct is left as it was, so the rebind below shows the
                ' previous list again.
                _MSG.SetMessage("Es necesario ingresar una medida.", True, "")
            Else
                Dim Medida As String = Replace(Me.RadTextBox2.Text.ToString, "'", "''")
                ' Kit definitions come back with Codigo=0 and their code as Descripcion, and
                ' in-stock objects with their serial; that 0 is what later marks a pick as a kit
                ' rather than a serial.
                dtProduct = _SQL.Conect.SQLDataTable("select Codigo=0,Descripcion=Cod_Product " &
                       " from Part_Definition " &
                       " where Cod_Product like '%" & Medida & "%' and is_kit=1 " &
                       " union all Select Codigo=Serial,Descripcion=Part " &
                       " from Object where Quantity>0 and Part like '%" & Medida & "%'")

            End If

        ElseIf CheckBox1.Checked = True Then
            ' Takes the kit code from the current row of the ViewAllKits grid, so that dialog must
            ' have been shown and left with a row selected.
            Kits = ViewAllKits.RadGridView1.CurrentRow.Cells(0).Value
            dtProduct = _SQL.Conect.SQLDataTable("select Codigo=0,Descripcion=Cod_Product " &
                       " from Part_Definition " &
                       " where Cod_Product like '%" & Replace(Kits, "'", "''") & "%' and is_kit=1 " &
                       " union all Select Codigo=Serial,Descripcion=Part " &
                       " from Object where Quantity>0 and Part like '%" & Replace(Kits, "'", "''") & "%'")
        End If
        DataGridView1.DataSource = dtProduct
    End Sub

    ''' <summary>
    ''' Refresh order: lines first, then totals, which also sets whether the discount columns are
    ''' editable.
    ''' </summary>
    Friend Sub Mostrar()
        DataProduct(Me.NCotizacion.Text, Id_Cliente)
        CalcMoney(Me.NCotizacion.Text)
    End Sub

    ''' <summary>
    ''' Writes 0 to 49 to the console with a 100 ms pause after each, blocking the calling thread
    ''' for about five seconds.
    ''' </summary>
    Private Sub DoSomeHardWork()
        For i As Integer = 0 To 49
            Console.WriteLine(i)

            System.Threading.Thread.Sleep(100)
        Next
    End Sub

    ''' <summary>
    ''' Writes the picked product into Quotation under the current number and client, taking Serial,
    ''' Qty and _CodigoProduct from the grid handler.
    ''' </summary>
    Private Sub AddProductQuotation()
        Dim dtProduct As New DataTable
        dtProduct = _SQL.Conect.SQLDataTable("Select * from Part_Kits where Status=1 and Part_KitFather='" & Replace(_CodigoProduct, "'", "''") & "'")
        Dim Part As String
        If dtProduct.Rows.Count > 0 Then
            ' All-or-nothing stock check: if any component part has zero total stock across Object
            ' rows, the message is shown and no component is inserted.
            For Each item In dtProduct.Rows
                If CInt(_SQL.Conect.SQLDlookup("isnull(sum(Quantity),0)", "Object", "Part='" & Replace(item("Part_KitSon").ToString, "'", "''") & "'")) = 0 Then
                    _MSG.SetMessage("No se puede agregar el KIT:" & _CodigoProduct & "una medida ingresada no contiene cantidad de Inventario", True, "POSTrax")
                    Exit Sub
                End If
            Next

            ' One row per component, each with the same Quantity_Complete; the Quantity column is
            ' left unset, which is why the money queries fall back between Quantity and
            ' Quantity_Complete.
            For Each row As DataRow In dtProduct.Rows
                Part = row("Part_KitSon")
                Ingreso = _SQL.Conect.SQLCommand("Insert into Quotation (NQuotation,ID_Client,idCliente,Serial_Product,Part_Product,Part_Complete,Quantity_Complete,Status)  values (" & Me.NCotizacion.Text & "," & "'" & Replace(Trim(Cod_Cliente), "'", "''") & "'," & Id_Cliente & "," & Serial & ",'" & Replace(Part, "'", "''") & "','" & Replace(KitsPartFather, "'", "''") & "'," & Qty & ",0) ")
            Next

        Else
            ' A plain item is a single row holding its serial and Quantity, with QuotatioToShipper
            ' starting at 0 until the save.
            Ingreso = _SQL.Conect.SQLCommand("Insert into Quotation (NQuotation,ID_Client,idCliente,Serial_Product,Quantity,Status,QuotatioToShipper)  values (" & Me.NCotizacion.Text & "," & "'" & Replace(Trim(Cod_Cliente), "'", "''") & "'," & Id_Cliente & "," & Serial & "," & Qty & ",0,0) ")
        End If

    End Sub

    ''' <summary>
    ''' Recomputes the totals boxes for this quotation and client. The presence of any line with
    ''' Part_Product set switches the whole calculation to the kit query, which joins through
    ''' Part_Kits instead of Object.
    ''' </summary>
    Private Sub CalcMoney(ByVal NQuotation As Integer)
        ' Tax is fixed at 15 percent, matching the 1.15 divisor used to strip tax from UNV and the
        ' 0.15 factor used to add it back.
        _ISV = 15
        Dim _dtKitsAdd As New DataTable
        _dtKitsAdd = _SQL.Conect.SQLDataTable("Select * from Quotation where Status=0 and idCliente=" & Id_Cliente & " and NQuotation=" & NQuotation & " and Part_Product is not null")
        If _dtKitsAdd.Rows.Count = 0 Then
            Dim _dtViewMoney As New DataTable()
            ' Worked case: 2 units at UNV 115 give Subtotal 200, Imp 30 and Total 230. With
            ' Discount=10 the deduction is 20, so Total is 210. Descuento is rounded to whole
            ' units while the deduction inside Total is rounded to two decimals, so the two can
            ' differ by fractions.
            _dtViewMoney = _SQL.Conect.SQLDataTable("Select Subtotal=isnull(Sum((isnull(Q.Quantity,0)*(isnull(PD.UNV,0)/1.15))),0), " &
                                                    " Imp=isnull(Sum((isnull(Q.Quantity,0)*(isnull(PD.UNV,0)/1.15)))*0.15,0), " &
                                                    " Descuento=isnull(case when sum(isnull(Q.Discount,0))=0 then 0 else sum(round((isnull(Discount,0)/100*isnull(Q.Quantity,Q.Quantity_Complete)*(isnull(PD.UNV,0)/1.15)),0)) end,0), " &
                                                    " Total=isnull(Round(case when sum(isnull(Q.Discount,0))>0 then Sum((isnull(Q.Quantity,0)*(isnull(PD.UNV,0)/1.15)))+(Sum((isnull(Q.Quantity,0)*(isnull(PD.UNV,0)/1.15)))*0.15)-sum(round((isnull(Discount,0)/100*isnull(Q.Quantity,Q.Quantity_Complete)*(isnull(PD.UNV,0)/1.15)),2)) " &
                                                    " else Sum((isnull(Q.Quantity,0)*(isnull(PD.UNV,0)/1.15)))+(Sum((isnull(Q.Quantity,0)*(isnull(PD.UNV,0)/1.15)))*0.15) end,2),0) " &
                                                    " from Quotation Q" &
                                                    " join Object O " &
                                                    " on Q.Serial_Product=O.Serial " &
                                                    " join Part_Definition PD " &
                                                    " on PD.Cod_Product=O.Part" &
                                                    " where Q.Status=0 and q.idCliente=" & Id_Cliente & " and NQuotation=" & NQuotation & "")
            If _dtViewMoney.Rows.Count > 0 Then
                Me.subtotal.Text = _dtViewMoney.Rows(0)("Subtotal")
                Me.txtDescuento.Text = _dtViewMoney.Rows(0)("Descuento")
                ' Imp is an amount, not a rate; the percent sign is only appended for display.
                Me.impuesto.Text = _dtViewMoney.Rows(0)("Imp") & "%"
                Me.total.Text = _dtViewMoney.Rows(0)("Total")
                ' Discount checkboxes in columns 8 and 9 become editable only above a total of 100
                ' and are locked again at 100 or less.
                If CDbl(Me.total.Text) > 100 Then
                    DataGridView2.Columns(8).ReadOnly = False
                    DataGridView2.Columns(9).ReadOnly = False
                Else
                    DataGridView2.Columns(8).ReadOnly = True
                    DataGridView2.Columns(9).ReadOnly = True
                End If

            End If
        Else

            Dim _dtViewMoney As New DataTable()
            ' Same formula built on Quantity_Complete, without isnull on the sums, so an empty
            ' join yields DBNull values, and assigning them to the text boxes throws to the
            ' caller.
            _dtViewMoney = _SQL.Conect.SQLDataTable("Select Subtotal=Sum((isnull(Q.Quantity_Complete,0)*(isnull(PD.UNV,0)/1.15))), " &
                                                    " Imp=Sum((isnull(Q.Quantity_Complete,0)*(isnull(PD.UNV,0)/1.15)))*0.15," &
                                                    " Descuento= case when sum(isnull(Q.Discount,0))=0 then 0 else sum(round((isnull(Discount,0)/100*isnull(Q.Quantity,Q.Quantity_Complete)*(isnull(PD.UNV,0)/1.15)),0)) end, " &
                                                    " Total=Round(case when sum(isnull(Q.Discount,0))>0 then Sum((isnull(Q.Quantity_Complete,0)*(isnull(PD.UNV,0)/1.15)))+(Sum((isnull(Q.Quantity_Complete,0)*(isnull(PD.UNV,0)/1.15)))*0.15)-sum(round((isnull(Discount,0)/100*isnull(Q.Quantity,Q.Quantity_Complete)*(isnull(PD.UNV,0)/1.15)),2)) " &
                                                    " else Sum((isnull(Q.Quantity_Complete,0)*(isnull(PD.UNV,0)/1.15)))+(Sum((isnull(Q.Quantity_Complete,0)*(isnull(PD.UNV,0)/1.15)))*0.15) end,2)" &
                                                    " from Quotation Q" &
                                                    " join Part_Kits O" &
                                                    " on Q.Part_Product=O.Part_KitSon " &
                                                    " join Part_Definition PD" &
                                                    " on PD.Cod_Product=O.Part_KitSon" &
                                                    " where Q.Status=0 and q.idCliente=" & Id_Cliente & " and NQuotation=" & NQuotation & "")
            If _dtViewMoney.Rows.Count > 0 Then
                subtotal.Text = _dtViewMoney.Rows(0)("Subtotal")
                Me.txtDescuento.Text = _dtViewMoney.Rows(0)("Descuento")
                impuesto.Text = _dtViewMoney.Rows(0)("Imp") & "%"
                total.Text = _dtViewMoney.Rows(0)("Total")
                If CDbl(Me.total.Text) > 100 Then
                    DataGridView2.Columns(8).ReadOnly = False
                    DataGridView2.Columns(9).ReadOnly = False
                Else
                    DataGridView2.Columns(8).ReadOnly = True
                    DataGridView2.Columns(9).ReadOnly = True
                End If


            End If
        End If

    End Sub

    ''' <summary>
    ''' Finalises the quotation: validates the seller and payment choices, stamps every line with
    ''' this number and then advances the stored counter.
    ''' </summary>
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Try
            Dim ClienteDetalle As String

            ' Same padded-code test as in Load_Data, picking the typed name or the name shown in
            ' the client panel.
            If Name_Client.Contains("HN-0002017389                                     ") Then

                ClienteDetalle = txtCliente.Text.ToString
            Else
                ClienteDetalle = Clinet_Information1.Nombre.Text
            End If

            ' The checks compare the displayed text against the placeholder rows' "Seleccione"
            ' label, so choosing the first row blocks the save.
            If Me.Vendedor.Text = "Seleccione" Then
                _MSG.SetMessage("Debe Seleciconar Vendedor Valido", True, "POSTrax")
                Exit Sub
            ElseIf Me.Pago.Text = "Seleccione" Then
                _MSG.SetMessage("Seleccione Tipo de Pago Correcto", True, "POSTrax")
                Exit Sub
            End If


            IDEmpresa = _SQL.Conect.SQLDlookup("ID", "Business", "")
            ' Next shipper number is the highest existing one plus one, with null numbers counted
            ' as 1, e.g. a highest of 7 gives 8.
            NumberShipper = _SQL.Conect.SQLDlookup("max(isnull(Number_Shipper,1))+1", "Quotation", "")

            ' The filter is by quotation number alone, so every line under this number is updated.
            ' The date is written as yyyyMMdd with invariant culture so the stored text does not
            ' depend on the machine's regional settings.
            _IngresoSalvarFactura = _SQL.Conect.SQLCommand("Update Quotation Set QuotatioToShipper=1, Address_Client='" & Replace(Me.txtrtn.Text, "'", "''") & "', Paypal='" & Me.Pago.SelectedValue & "', Name_Client='" & Replace(ClienteDetalle, "'", "''") & "', ID_Business=" & IDEmpresa & ", Number_Shipper=" & NumberShipper &
                                    ", " &
                                    " Validate_Quotation='" & RadDateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "',Seller=" & Vendedor.SelectedValue & ",Status=1,Users=" & Form1.CboUsuario.SelectedValue &
                                    " Where NQuotation=" & NCotizacion.Text)
            If _IngresoSalvarFactura = True Then
                _FormatViewShipperorQuotation = "000-001-"
                _MSG.SetMessage("Cotizacion Creada exitosamente, numero es: " & _FormatViewShipperorQuotation & Me.NCotizacion.Text.ToString, True, "POSTrax")
                ' Implicit conversion turns the text into a number before adding, e.g. "42"
                ' becomes 43. That value is then stored in Parameters so the next form starts from
                ' it.
                Me.NCotizacion.Text = Me.NCotizacion.Text + 1
                Ingreso = _SQL.Conect.SQLCommand("Update Parameters set N_Quotation=" & Me.NCotizacion.Text)
                ' _IngresoSalvarFactura is already True, so the destroy handler keeps the saved
                ' lines when the form goes away.
                Contenedor_Create_Quotation_New.Close()
            End If

        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, True, "INSERT DATA")
        End Try
    End Sub

    ''' <summary>
    ''' Takes stock for a shipper: each line still at Status_SerialObject=0 has its quantity
    ''' subtracted from the object's stock and is then flagged 1. Errors are swallowed, so a failure
    ''' partway leaves earlier lines applied.
    ''' </summary>
    Private Sub RebarInv(ByVal Shipper As Integer)
        Try
            Dim _dtRebarInv As New DataTable
            _dtRebarInv = _SQL.Conect.SQLDataTable("Select ID,Serial_Product,Quantity " &
                                                   " from Shipper" &
                                                   " Where N_Shipper=" & Shipper & " and Status_SerialObject=0")
            Dim Product, TotalSerial, TotalShipper, StockObject, ID As Integer
            Product = 0
            TotalSerial = 0
            TotalShipper = 0
            StockObject = 0
            ID = 0
            For Each row As DataRow In _dtRebarInv.Rows
                ID = row("ID")
                Product = row("Serial_Product")
                TotalSerial = _SQL.Conect.SQLDlookup("Quantity", "Object", "Serial=" & Product)
                TotalShipper = row("Quantity")
                ' Example: stock 10 and shipped 3 leave 7; nothing stops the result going
                ' negative.
                StockObject = TotalSerial - TotalShipper
                _SQL.Conect.SQLCommand("Update object set Quantity=" & StockObject & " where Serial=" & Product)
                ' Flags every unprocessed line of this product in the shipper. The loop still
                ' works through the rows read at the start, so later lines for the same product
                ' are subtracted too.
                _SQL.Conect.SQLCommand("update Shipper set Status_SerialObject=1  where Serial_Product=" & Product & " and N_Shipper=" & Shipper & " and Status_SerialObject=0")

            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deletes the lines whose checkbox in cell 0 is ticked, using the ID in cell 1 and the current
    ''' quotation number.
    ''' </summary>
    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        Try
            For Each row As DataGridViewRow In DataGridView2.Rows
                Dim cboSelec As New DataGridViewCheckBoxCell
                ' An unset checkbox counts as unticked.
                cboSelec = row.Cells(0)
                If cboSelec.Value Is Nothing Then cboSelec.Value = "False"

                Select Case cboSelec.Value.ToString
                    Case "True"
                        Ingreso = _SQL.Conect.SQLCommand("Delete from Quotation where NQuotation=" & Me.NCotizacion.Text & "  and ID=" & row.Cells(1).Value)
                    Case "False"

                End Select
            Next
            ' The grid is shown again once every ticked line is deleted: rebinding it inside the loop ends the loop.
            Mostrar()
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, True, "DELETE DATA")
        End Try
    End Sub

    ''' <summary>
    ''' Ticking the box opens the kit picker modally; the chosen row is read later by
    ''' RadTextBox2_KeyDown, and unticking does nothing here.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ViewAllKits.ShowDialog()
        End If

    End Sub

End Class
