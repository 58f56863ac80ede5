Imports System.Web
Imports Microsoft.VisualBasic.ApplicationServices
Imports SQLOperations
Imports Telerik.WinControls.UI
Imports System.Data.OleDb
Imports Telerik.WinControls

Public Class Add_Purchase
    Dim _SQL As New My_Data
    Dim _MSG As New My_Data
    ''' <summary>
    ''' Public flag that other forms can read or set; nothing in this class reads or changes it.
    ''' </summary>
    Public _IsActivo As Boolean = False
    ''' <summary>
    ''' Entry mode copied from Ver_LogPurchase.Valor in _Getdata, and compared against VAL_LIST in
    ''' the save handler to pick the grid and the SQL to run.
    ''' </summary>
    Dim TipoAcceso As Integer
    Public Enum VAL_LIST
        Ingreso_Nuevo = 0
        Ingreso_Plantilla = 1
    End Enum
    Dim Ingreso As Boolean
    Private dtPurchase As New DataTable
    Private dtNameProvider As New DataTable
    Private dtProvider As New DataTable
    Private dtMoneda As New DataTable
    Private dtCompra As New DataTable
    Private dtEntrega As New DataTable
    Dim dtProduct As New DataTable
    ''' <summary>
    ''' Tax rate as a fraction: 15.0 / 100 gives 0.15, the same rate CalcMoney uses.
    ''' </summary>
    Private ISV As Decimal = 15.0 / 100
    Private Id As Integer = 0

    ''' <summary>
    ''' Fills every lookup combo, sets the order number, reloads the saved details and totals, and
    ''' shows either the manual grid or the template grid depending on the mode. The save handler
    ''' calls it again after a save so the form picks up the next order number.
    ''' </summary>
    Private Sub _Getdata()

        TipoAcceso = Ver_LogPurchase.Valor
        '------------------------------
        dtProvider = _SQL.Conect.SQLDataTable("Select company='Seleccione',Code_Provider='00' union all Select distinct company,Code_Provider from Provider where Status = 1")
        If dtProvider.Rows.Count > 0 Then
            Proveedor.DisplayMember = "company"
            Proveedor.ValueMember = "Code_Provider"
            Proveedor.DataSource = dtProvider
        End If
        '------------------------------
        dtMoneda = _SQL.Conect.SQLDataTable("Select ID=0, Data='Lempiras' union all Select ID=1,Data='Dolares'")
        If dtMoneda.Rows.Count > 0 Then
            Moneda.DisplayMember = "Data"
            Moneda.ValueMember = "ID"
            Moneda.DataSource = dtMoneda
        End If
        '------------------------------
        dtCompra = _SQL.Conect.SQLDataTable("Select ID=0, Data='Local' union all Select ID=1,Data='Extranjera'")
        If dtCompra.Rows.Count > 0 Then
            Compra.DisplayMember = "Data"
            Compra.ValueMember = "ID"
            Compra.DataSource = dtCompra
        End If
        '------------------------------
        dtEntrega = _SQL.Conect.SQLDataTable("Select ID=0, Data='Aproximada' union all Select ID=1,Data='Confirmada'")
        If dtEntrega.Rows.Count > 0 Then
            Entrega.DisplayMember = "Data"
            Entrega.ValueMember = "ID"
            Entrega.DataSource = dtEntrega
        End If
        '------------------------------
        OrdenN.Text = _SQL.Conect.SQLDlookup("isnull(Purchase_Code,'2020001')", "Parameters", "")   'Colocar aqui el numero
        '----------------------------------------------------------------------------
        LoadPreviewPurchase()
        CalcMoney()
        '------------------------------
        BindProductDetails()

        '------------------------------
        If Ver_LogPurchase.Valor = VAL_LIST.Ingreso_Plantilla Then
            RadGridView1.Visible = False
            RadMenuItem2.Enabled = False
            RadGroupBox4.Visible = False
        Else
            DataGridView1.Visible = False
            RadMenuItem3.Enabled = False
            RadGridView1.Visible = True
            RadMenuItem2.Enabled = True
            RadGroupBox4.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Supplies the Product combo column of RadGridView1 with every Cod_Product in Part_Definition,
    ''' using the code as both the stored value and the shown text.
    ''' </summary>
    Private Sub BindProductDetails()
        '------------------------------
        Dim dtProduct As DataTable = _SQL.Conect.SQLDataTable("select Cod_Product from Part_Definition")
        Dim dt2Product As New BindingSource
        dt2Product.DataSource = dtProduct
        '------------------------------
        Dim Columna As Telerik.WinControls.UI.GridViewComboBoxColumn = _
            CType(Me.RadGridView1.Columns("Product"), Telerik.WinControls.UI.GridViewComboBoxColumn)
        '----------------------------------------------------------------------------
        Columna.DataSource = dtProduct
        Columna.ValueMember = "Cod_Product"
        Columna.DisplayMember = "Cod_Product"
    End Sub

    ''' <summary>
    ''' When the form's window handle is destroyed, if any Purchase_Details row has Sva_Complete=0,
    ''' the details and header for the order number currently in OrdenN are deleted.
    ''' </summary>
    Private Sub Add_Purchase_HandleDestroyed(sender As Object, e As EventArgs) Handles Me.HandleDestroyed
        Dim dtrep As New DataTable
        dtrep = _SQL.Conect.SQLDataTable("Select * from Purchase_Details where Sva_Complete=0")
        If dtrep.Rows.Count > 0 Then
            _SQL.Conect.SQLCommand("Delete from Purchase_Details where Purchase_Code=" & OrdenN.Text)
            _SQL.Conect.SQLCommand("Delete from Purchase_Header where Purchase_Code=" & OrdenN.Text)
        End If
        Fecha.Value = DateTime.Now
    End Sub

    Private Sub Add_Purchase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _Getdata()
    End Sub

    ''' <summary>
    ''' Resets the form after a save: it refills the details for the order number now in OrdenN,
    ''' blanks the totals and the vendor, and unbinds the template grid.
    ''' </summary>
    Private Sub Clear()
        RadTextBox2.Text = ""
        Purchase_DetailsTableAdapter.Fill(Me.DsConection.Purchase_Details, OrdenN.Text)
        RadGridView1.Refresh()
        subtotal.Text = Nothing
        impuesto.Text = Nothing
        total.Text = Nothing
        Vendedor.Text = Nothing
        DataGridView1.DataSource = Nothing

    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Try
            '---------------------------------------------------
            If Descuento.Text.Length = 0 Then
                Descuento.Text = 0
            End If


            ' Each mode needs its own grid to have rows; if the grid is empty, the handler shows a
            ' message and stops before any SQL runs.
            If TipoAcceso = Add_Purchase.VAL_LIST.Ingreso_Nuevo Then
                If RadGridView1.Rows.Count = 0 Then
                    _MSG.SetMessage("Debe incluir al menos un item para Generar orden de Compra", True, "MIBENIA Information")
                    Exit Sub
                End If
            ElseIf TipoAcceso = Add_Purchase.VAL_LIST.Ingreso_Plantilla Then
                If DataGridView1.Rows.Count = 0 Then
                    _MSG.SetMessage("Es necesario subir plantilla para proceder con ingreso", True, "MIBENIA Information")
                    Exit Sub
                End If
            End If
            '----------------------------------------------------------------------------
            If MsgBox("Esta seguro de generar orden de Compra?", vbYesNo, "MIBENIA") = vbYes Then
                If TipoAcceso = Add_Purchase.VAL_LIST.Ingreso_Nuevo Then
                    ' Manual mode stores the provider code, the vendor name from the Vendedor
                    ' combo, the order number, the server date, the three combo IDs and the
                    ' discount; Save_Complete is written as 1.
                    Ingreso = _SQL.Conect.SQLCommand("Insert into Purchase_Header (Code_Provider,name_provider,Purchase_Code,Date_Purchase,Moneda,Transporte,Tipo_Entrega,Descuento,Save_Complete) values ('" & SqlText(Proveedor.SelectedValue) & "','" & SqlText(Vendedor.SelectedValue) & "','" & SqlText(OrdenN.Text) & "',Getdate()," & Moneda.SelectedValue & "," & Compra.SelectedValue & "," & Entrega.SelectedValue & "," & Descuento.Text.ToString() & ",1)")
                    ' The header result is discarded here, so the success check after the loops
                    ' depends only on the last command run inside the loop.
                    Ingreso = False
                    '----------------------------------------------------------------------------
                    For i As Integer = 0 To RadGridView1.Rows.Count - 1
                        '---------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
                        Ingreso = _SQL.Conect.SQLCommand(" Insert into Purchase_Details (Purchase_Code,Part,Qty,Precie,Sva_Complete)  values (" & OrdenN.Text & " ,'" &
                                                     SqlText(RadGridView1.Rows(i).Cells(2).Value) & "', " &
                                                     Decimal.Parse(RadGridView1.Rows(i).Cells(3).Value) & "," &
                                                     Decimal.Parse(RadGridView1.Rows(i).Cells(4).Value) & ",1)")
                    Next
                Else
                    ' Template mode uses the same header columns plus N_Shipper, taken from the
                    ' trimmed txtNFactura text.
                    Ingreso = _SQL.Conect.SQLCommand("Insert into Purchase_Header (Code_Provider,N_Shipper,name_provider,Purchase_Code,Date_Purchase,Moneda,Transporte,Tipo_Entrega,Descuento,Save_Complete) values ('" & SqlText(Proveedor.SelectedValue) & "','" & SqlText(txtNFactura.Text.ToString().Trim()) & "','" & SqlText(Vendedor.SelectedValue) & "','" & SqlText(OrdenN.Text) & "',Getdate()," & Moneda.SelectedValue & "," & Compra.SelectedValue & "," & Entrega.SelectedValue & "," & Descuento.Text.ToString() & ",1)")
                    Ingreso = False

                    ' Template columns map by position: cell 0 goes to Part, cell 1 to Qty and
                    ' cell 6 to Precie. Cell 4 then overwrites UNC on the matching Part_Definition
                    ' row, so in this mode the success flag reflects that UPDATE.
                    For i As Integer = 0 To DataGridView1.Rows.Count - 1
                        Ingreso = _SQL.Conect.SQLCommand(" Insert into Purchase_Details (Purchase_Code,Part,Qty,Precie,Sva_Complete)  values (" & OrdenN.Text & ",'" &
                                                     SqlText(DataGridView1.Rows(i).Cells(0).Value) & "' ,'" &
                                                     SqlText(DataGridView1.Rows(i).Cells(1).Value) & "'," &
                                                     Decimal.Parse(DataGridView1.Rows(i).Cells(6).Value) & ",1)")
                        Ingreso = _SQL.Conect.SQLCommand("Update Part_Definition set UNC=" &
                                                          Decimal.Parse(DataGridView1.Rows(i).Cells(4).Value) & " where Cod_Product='" &
                                                          SqlText(DataGridView1.Rows(i).Cells(0).Value) & "'")
                    Next
                End If
                '----------------------------------------------------------------------
                If Ingreso Then
                    If TipoAcceso = Add_Purchase.VAL_LIST.Ingreso_Nuevo Then
                        _MSG.SetMessage("Compra fue creada Exitosamente con Numero:" & OrdenN.Text, True, "POSTrax")
                    Else
                        _MSG.SetMessage("Orden fue creada existosamente, Pendiente por completar", True, "POSTrax")
                    End If
                    ' The text is converted implicitly, so an order number of 2020001 gives
                    ' 2020002. That value is written back to Parameters, and _Getdata reads it
                    ' into OrdenN.
                    Dim NewId As Integer = OrdenN.Text + 1
                    '---------------------------
                    _SQL.Conect.SQLCommand("Update Parameters set Purchase_Code=" & NewId & "")
                    _Getdata()
                    Clear()
                End If
            End If
        Catch ex As Exception
            ' Any exception in the save, including a parse failure in a grid cell, ends up here as
            ' a message box.
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, True, "POSTrax")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the selected provider's phone, then fills Vendedor with names from both Provider and
    ''' Provider_Dataextra. Name_Provider is both the shown text and the value, so the header stores
    ''' the name itself.
    ''' </summary>
    Private Sub Proveedor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Proveedor.SelectedIndexChanged
        Try
            dtProvider = _SQL.Conect.SQLDataTable("Select Phone from Provider where Code_Provider='" & SqlText(Proveedor.SelectedValue) & "'")
            ' The placeholder code '00' matches no provider, so the phone and vendor list stay as
            ' they were; any error is swallowed, with the same result.
            If dtProvider.Rows.Count > 0 Then
                RadTextBox2.Text = dtProvider.Rows(0)!Phone
                '--------------------------------------------------------------------
                dtNameProvider = _SQL.Conect.SQLDataTable("select Name_Provider from Provider where Code_Provider='" & SqlText(Proveedor.SelectedValue) & "' union all select Name_Provider from Provider_Dataextra where Code_Provider='" & SqlText(Proveedor.SelectedValue) & "'")
                If dtProvider.Rows.Count > 0 Then
                    Vendedor.DisplayMember = "Name_Provider"
                    Vendedor.ValueMember = "Name_Provider"
                    Vendedor.DataSource = dtNameProvider
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Binds the saved Purchase_Details rows for the order number in OrdenN through the typed
    ''' dataset adapter.
    ''' </summary>
    Private Sub LoadPreviewPurchase()
        Purchase_DetailsTableAdapter.Fill(Me.DsConection.Purchase_Details, OrdenN.Text)
    End Sub

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal; for example,
    ''' O'Neil becomes O''Neil. Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlText(value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Derives the tax and the total from the subtotal text. For example, a subtotal of 200 gives a
    ''' tax of 30 and a total of 230. An empty subtotal leaves both fields untouched.
    ''' </summary>
    Private Sub CalcMoney()
        Dim itv As Decimal = 15.0 / 100
        If subtotal.Text.Length > 0 Then
            impuesto.Text = Val(subtotal.Text) * itv
            total.Text = Val(subtotal.Text) + (Val(impuesto.Text))
        End If
    End Sub

    Private Sub RadGridView1_CellEndEdit(sender As Object, e As GridViewCellEventArgs) Handles RadGridView1.CellEndEdit
        If RadGridView1.Columns(e.ColumnIndex).Name = "Descripcion" Then
            RadGridView1.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Rejects an empty Descripcion on rows that have no Tag. Setting e.Cancel keeps the editor
    ''' open until a value is entered.
    ''' </summary>
    Private Sub RadGridView1_CellValidating(sender As Object, e As Telerik.WinControls.UI.CellValidatingEventArgs) Handles RadGridView1.CellValidating
        e.Row.ErrorText = String.Empty
        Dim textBoxEditor As Telerik.WinControls.UI.RadTextBoxEditor = TryCast(e.ActiveEditor, Telerik.WinControls.UI.RadTextBoxEditor)

        If textBoxEditor IsNot Nothing Then
            ' Appending an empty string turns a null editor value into an empty string, so a
            ' cleared cell also fails the check.
            If e.Column.Name = "Descripcion" AndAlso textBoxEditor.Value + "" = String.Empty AndAlso e.Row.Tag Is Nothing Then
                e.Row.ErrorText = "Empty value is not allowed!"
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the subtotal from cell 5 of every row whenever the row collection changes, then
    ''' refreshes the tax and total. For example, rows of 100 and 50 give a subtotal of 150, a tax
    ''' of 22.5 and a total of 172.5.
    ''' </summary>
    Private Sub RadGridView1_RowsChanged(sender As Object, e As GridViewCollectionChangedEventArgs) Handles RadGridView1.RowsChanged
        Dim Tsuma As Decimal = 0
        '-------------------------------------------------------------
        For i As Integer = 0 To RadGridView1.Rows.Count - 1
            Tsuma += Decimal.Parse(RadGridView1.Rows(i).Cells(5).Value)
        Next
        subtotal.Text = Tsuma.ToString
        CalcMoney()
    End Sub

    Private Sub RadGridView1_RowsChanging(sender As Object, e As GridViewCollectionChangingEventArgs) Handles RadGridView1.RowsChanging
        ' Once the current row has a positive Precio, the Total column becomes an expression
        ' column computed as Cantidad times Precio.
        If RadGridView1.CurrentRow.Cells("Precio").Value > 0 Then
            RadGridView1.Columns("Total").Expression = "Cantidad* Precio"
        End If
    End Sub

    Private Sub RadGridView1_UserDeletedRow(sender As Object, e As GridViewRowEventArgs) Handles RadGridView1.UserDeletedRow

    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        If RadGridView1.SelectedRows.Count > 0 Then
            ' make a copy of selected rows (the result of selctedrows is managed on back end and when delete occurs
            ' this collection changes in the back end and thus affects the real-time iteration
            Dim rows As GridViewDataRowInfo() = New GridViewDataRowInfo(RadGridView1.SelectedRows.Count - 1) {}
            ' BeginUpdate and EndUpdate suspend the grid's refresh while the copied rows are
            ' deleted one by one.
            Me.RadGridView1.SelectedRows.CopyTo(rows, 0)
            'then we can use rows variable to do the real-time operation on selected rows
            Me.RadGridView1.BeginUpdate()
            For i As Integer = 0 To rows.Length - 1
                rows(i).Delete()
            Next
            Me.RadGridView1.EndUpdate()
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick a workbook, reads the Plantilla sheet through OLE DB, keeping only the
    ''' rows where subir_sistema is 'SI', and binds the result to the template grid. It then checks
    ''' each row's product code. Every error, including a missing column, is swallowed silently.
    ''' </summary>
    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        Try
            With New OpenFileDialog()

                .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                .Filter = "All Files (*.*)|*.*|Excel files (*.xlsx)|*.xlsx|CSV Files (*.csv)|*.csv|XLS Files (*.xls)|*xls"
                If .ShowDialog(Me) = DialogResult.OK Then
                    Dim Arch As New System.IO.FileInfo(.FileName)
                    Dim nomArch As String = .FileName
                    Dim rutaDirectorio As String = Arch.FullName
                    Dim conne As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;" & "Data Source=" & rutaDirectorio & ";Extended Properties=Excel 12.0;")
                    Dim datat As New OleDbDataAdapter("Select * From [Plantilla$] where subir_sistema='SI'", conne)
                    Dim Datos As New DataSet()
                    ' The DataSet table is named "[Plantilla$]", so the same string must be used
                    ' as DataMember for the grid to find it.
                    datat.Fill(Datos, "[Plantilla$]")
                    DataGridView1.DataSource = (Datos)
                    DataGridView1.DataMember = "[Plantilla$]"
                    '--------
                    DataGridView1.Columns("Cod_Product").Width = 250
                    DataGridView1.Columns("Cod_Product").ToString.Trim()
                    '--------
                    DataGridView1.Columns("15%").DefaultCellStyle.Format = "N2"
                    DataGridView1.Columns("COSTO TOTAL").DefaultCellStyle.Format = "N2"
                    DataGridView1.Columns("% GANANCIA").DefaultCellStyle.Format = "N2"
                    DataGridView1.Columns("Precio_Venta").DefaultCellStyle.Format = "N2"
                    conne.Close()

                End If
                '--------------------------------------------------------------
                Dim Tsuma As Integer = 0
                For i As Integer = 0 To DataGridView1.Rows.Count - 1
                    Tsuma += Decimal.Parse(DataGridView1.Rows(i).Cells(5).Value)
                Next


                '---------------------------------------------------------------------
                For Each r As DataRow In DataGridView1.Rows
                    ' Get_DecValue returns a non-zero number for a numeric code, and
                    ' Convert.ToBoolean treats any non-zero decimal as True, so the message
                    ' appears for each row whose Cod_Product is a non-zero number.
                    If Convert.ToBoolean(Get_DecValue(r.Item("Cod_Product"))) = True Then
                        MsgBox("El producto de la fila [ " + r.Item("FILA") + " ]  se encuentra repetido. " & vbCr & vbLf & " " + r.Item("Cod_Product"), MsgBoxStyle.Information)
                    End If
                Next
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns non-numeric input as 0; if the conversion itself fails, it shows the error and
    ''' returns -1.
    ''' </summary>
    Public Function Get_DecValue(obj) As Decimal
        Try
            Return If(IsNumeric(obj), Convert.ToDecimal(obj), Decimal.Zero)
        Catch ex As Exception
            MsgBox(" <<Utilitys>> Error Funcion 'Get_DecValue()'" & vbCrLf & ex.Message.ToString)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Paints a 1-based row number in each row header, 10 pixels right and 4 pixels down from the
    ''' row's corner; RowIndex 0 shows as "1".
    ''' </summary>
    Private Sub DataGridView1_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Try
            Using b As New SolidBrush(DataGridView1.RowHeadersDefaultCellStyle.ForeColor)
                e.Graphics.DrawString((e.RowIndex + 1).ToString(), e.InheritedRowStyle.Font, b,
                                      e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 4)
            End Using
        Catch ex As Exception

        End Try
    End Sub

End Class
