''' <summary>
''' A Windows form for adjusting the stock quantity of parts in the Object table and viewing their
''' Audit_trial rows. On load, Data fills ComboBox1 with parts whose quantity is positive, plus a
''' placeholder row with Serial 0, and clears both grids. Choosing a part loads its Object and audit
''' rows and caches the current quantity in _QtyObject. The first menu action subtracts the typed
''' amount from that cache, asks for confirmation, runs one update-and-insert batch, and then
''' reloads the form on success. A separate search grid lets the user add a typed amount to a part's
''' quantity.
''' </summary>
Public Class Adjust_Inventory

    Private _SQL As New My_Data
    Private _MSG As New My_Data
    Private _Result As Boolean

    Private _dtCombo As New DataTable
    Private _dtObject As New DataTable
    Private _dtAudittrial As New DataTable
    ''' <summary>
    ''' Holds the selected part's quantity as read on selection. Salvar overwrites it with the
    ''' post-adjustment total.
    ''' </summary>
    Private _QtyObject As Integer = 0

    Private Sub Data()
        ' The union adds a placeholder row ("Seleccione", Serial 0), which RadMenuItem1_Click
        ' rejects by its display text.
        _dtCombo = _SQL.Conect.SQLDataTable("Select distinct Part='Seleccione',Serial=0 union all Select distinct Part,Serial from Object where Quantity>0 and Part<>''")
        If _dtCombo.Rows.Count > 0 Then
            ComboBox1.DisplayMember = "Part"
            ComboBox1.ValueMember = "Serial"
            ComboBox1.DataSource = _dtCombo
        End If
        GwAuditrial.DataSource = Nothing
        GwObject.DataSource = Nothing
    End Sub

    Private Sub Adjust_Inventory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Data()
    End Sub

    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedValueChanged
        Try
            If ComboBox1.Text <> "" Then
                _dtObject = Nothing
                ' For the placeholder, Serial=0 is queried. If no row returns, the grid is cleared
                ' and _QtyObject is reset to 0.
                _dtObject = _SQL.Conect.SQLDataTable("Select Serial,Part,Location,Description,Quantity  from Object where Serial=" & ComboBox1.SelectedValue & "")
                _dtAudittrial = _SQL.Conect.SQLDataTable("Select Serial,Part,To_From,To_Loc,Description,Quantity  from Audit_trial where Serial=" & ComboBox1.SelectedValue & "")

                If _dtObject.Rows.Count > 0 Then
                    GwObject.DataSource = _dtObject
                    ' Only the first row's Quantity is cached. For example, a Quantity of 10 sets
                    ' _QtyObject to 10.
                    _QtyObject = _dtObject.Rows(0)("Quantity")
                Else
                    GwObject.DataSource = Nothing
                    _QtyObject = 0
                End If
                ' Both branches bind the table, so an empty audit result still shows an empty grid
                ' rather than nothing.
                If _dtAudittrial.Rows.Count > 0 Then
                    GwAuditrial.DataSource = _dtAudittrial
                Else
                    GwAuditrial.DataSource = _dtAudittrial
                End If
            End If
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio el siguiente error: " & ex.Message, True, "POSTrax")
        End Try
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        If ComboBox1.Text = "Seleccione" Then
            _MSG.SetMessage("Es necesario Seleccionar Producto valido para reaizar Ajuste a inventario", True, "POSTrax")
        Else
            ' This checks only that the fields are non-empty. Salvar reads Qty through Val, so
            ' text with no leading number counts as 0.
            If Qty.Text.Length = 0 Or Razon.Text.Length = 0 Then
                _MSG.SetMessage("Es necesario Ingresar cantidad mayor a cero y establecer razon de Ajuste a inventario", True, "POSTrax")
            Else
                Try
                    Salvar()
                    ' The success message, field reset and reload via Data depend on _Result from
                    ' the save command.
                    If _Result Then
                        _MSG.SetMessage("Proceso de Ajuste realizado satifactoriamente.", True, "POSTrax")
                        Qty.Text = ""
                        Razon.Text = ""
                        Data()
                    End If
                Catch ex As Exception
                    _MSG.SetMessage("Ocurrio el siguiente error: " & ex.Message, True, "POSTrax")
                End Try

            End If
        End If
    End Sub

    Private Sub Salvar()
        ' Worked example: with a cached quantity of 10 and Qty "3", the total becomes 7. That
        ' value is shown in the prompt and written as the new Quantity.
        _QtyObject = _QtyObject - Val(Qty.Text)
        If MsgBox("La cantidad a ajustar sera de " & Qty.Text.ToString & ", generando un total final de: " & _QtyObject & " esta seguro de Hacerlo?", vbYesNo, "MIBENIA") = vbYes Then
            ' One command text holds an UPDATE followed by an INSERT...SELECT. The insert copies
            ' Serial, Part and To_From from every existing audit row for this serial, adding one
            ' new row per existing row, with Razon as Description (quotes doubled) and the new
            ' total as Quantity. If the serial has no audit rows, nothing is inserted.
            _Result = _SQL.Conect.SQLCommand("Update Object set Users='" & Form1.CboUsuario.SelectedValue & "' ,Quantity=" & _QtyObject & " where Serial=" & ComboBox1.SelectedValue & " " &
                                             "insert into Audit_trial (Serial,Part,To_From,Description,Quantity,Users) " &
                                             " Select Serial,Part,To_From,'" & Razon.Text.ToString.Replace("'", "''") & "'," & _QtyObject & ",'" & Form1.CboUsuario.SelectedValue & "' from Audit_trial where Serial=" & ComboBox1.SelectedValue & "")
        End If
    End Sub

    Private Sub Qty_KeyDown(sender As Object, e As KeyEventArgs) Handles Qty.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The typed text is converted to a number for this comparison. The message is only a
            ' warning and does not prevent saving.
            If _QtyObject < Qty.Text.ToString Then
                _MSG.SetMessage("Cantidad Ingresada es menor a la actual.", True, "POSTrax")
            End If
        End If
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        Try
            ' The serial comes from the first cell of the current row. Any error here is caught
            ' below and shown as a message.
            Dim Serial As Integer = RadGridView1.CurrentRow.Cells(0).Value

            If RadTextBox1.Text.Length = 0 Then
                _MSG.SetMessage("Debe ingresar cantidad mayor a cero", True, "POSTrax")
                Exit Sub
            End If

            ' Adds to the stored value rather than replacing it. For example, 4 plus text "6"
            ' gives 10. This path writes no audit row.
            _Result = _SQL.Conect.SQLCommand("update Object set Quantity = Quantity + " & Val(RadTextBox1.Text) & " where Serial=" & Serial)
            If _Result Then
                _MSG.SetMessage("Cantidad fue Sumada correctamente.", True, "POSTrax")
                ' Reruns the same name search as RadTextBox2_KeyDown, so the grid shows the
                ' updated quantity.
                _dtObject = _SQL.Conect.SQLDataTable("Select Serial,Part,Quantity from Object where Part like '%" & RadTextBox2.Text.ToString.Replace("'", "''") & "%'")
                If _dtObject.Rows.Count > 0 Then
                    RadGridView1.DataSource = _dtObject
                End If
            End If
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio el siguiente error: " & ex.Message, True, "POSTrax")
        End Try
    End Sub

    Private Sub RadTextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles RadTextBox2.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                _dtObject = Nothing
                ' Matches parts containing the typed text anywhere in the name. The grid is
                ' replaced only when rows are found, and errors are ignored.
                _dtObject = _SQL.Conect.SQLDataTable("Select Serial,Part,Quantity from Object where Part like '%" & RadTextBox2.Text.ToString.Replace("'", "''") & "%'")
                If _dtObject.Rows.Count > 0 Then
                    RadGridView1.DataSource = _dtObject
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Allows digits, control keys such as Backspace, symbols, separators and white space. Letters
    ''' and punctuation such as '.' or '-' are rejected.
    ''' </summary>
    Private Sub RadTextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RadTextBox1.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False

        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False

        ElseIf Char.IsSymbol(e.KeyChar) Then
            e.Handled = False

        ElseIf Char.IsSeparator(e.KeyChar) Then
            e.Handled = False

        ElseIf Char.IsWhiteSpace(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub


End Class
