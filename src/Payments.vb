' Records payments against one shipper number, lists them in a grid with a running balance, and
' prints the document once the stored sum covers the total passed to the constructor. The
' constructor reads the invoice type, and for credit invoices loads the grid and balance at once.
' Adding (Enter or the first menu item) inserts a row, refreshes through DisplayData, then checks
' completion; removing deletes the selected grid row by its hidden id. PrintDocDetalle chooses the
' report from the client's FormatPrinted value and flags the shipper as printed.
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Public Class Payments
    Dim _data As New My_Data
    Dim _dt As New DataTable
    Dim dtClient As New DataTable
    ''' <summary>
    ''' _Marca keeps its previous value when the client query returns no row, so it then stays 0 and
    ''' the detail branch is taken.
    ''' </summary>
    Dim _shipper, _diferencia, _Marca As Integer
    Dim iResult As Boolean
    Dim _script, tipofactura As String
    Public Sub New(_NShipper As String, ByVal Total As String)
        InitializeComponent()
        ' Convert.ToInt32 throws if the shipper text is not a whole number, before any data is
        ' loaded.
        _shipper = Convert.ToInt32(_NShipper)
        txtTotal.Text = Total
        loadDataCredito()
    End Sub

    Public Sub PrintDocDetalle()
        ' Payment_Shipper drives the joins, so a client row comes back only when the shipper
        ' already has at least one payment.
        dtClient = _data.Conect.SQLDataTable("Select C.*
                                              from Payment_Shipper PS
	                                              join Shipper S
		                                              on PS.N_shipper=S.N_Shipper
	                                              join Cliente C
		                                              on	s.IdCliente=C.ID
	                                                where PS.N_shipper=" & _shipper)
        If dtClient.Rows.Count > 0 Then
            _Marca = Convert.ToInt32(dtClient.Rows(0).Item("FormatPrinted"))
        End If
        ' FormatPrinted 0, or no client found, leads to the detail branch; any other value opens
        ' the FMayorista report.
        If _Marca = 0 Then
            _data.Conect.SQLCommand("Update Shipper set PrintCopie=1 where N_Shipper=" & _shipper)

            ' With CheckBox1 checked, the FDetalle report opens and this form closes.
            If CheckBox1.Checked Then
                Dim r As New Form_ContainerReports(CStr(_shipper), "FDetalle", "", "", "", "", "", "", "")
                r.Show()
                Me.Close()
            Else
                Dim _dt As New DataTable
                Dim _ds As New DataSet
                Dim _sqlcon As New SqlConnection(_data.OldDataConnect)
                Dim _sqldat As SqlDataAdapter
                _sqldat = New SqlDataAdapter("SP_GenerateShipper", _sqlcon)
                _sqldat.SelectCommand.CommandType = CommandType.StoredProcedure
                _sqldat.SelectCommand.Parameters.AddWithValue("@Fact", Convert.ToInt32(_shipper))
            End If
        Else
            _data.Conect.SQLCommand("Update Shipper set PrintCopie=1 where N_Shipper=" & _shipper)
            Dim r As New Form_ContainerReports(CStr(_shipper), "FMayorista", "", "", "", "", "", "", "")
            r.Show()
            Me.Close()
        End If


    End Sub
    Public Sub OperationAdd()
        iResult = False
        Dim cantidad As Decimal
        ' The amount is parsed with the invariant culture: "12.50" gives 12.50, while "12,50"
        ' fails. On failure iResult stays False, nothing is inserted, and the field is still
        ' cleared below.
        If txtCantidad.Text.Length > 0 AndAlso Decimal.TryParse(txtCantidad.Text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, cantidad) Then
            ' Single quotes are doubled in the text fields, and the amount is written with a dot
            ' decimal separator so SQL reads it as a number.
            _script = "Insert into Payment_Shipper (N_shipper,DatePayment,Type_Payment,Check_Number,Value_Payment) 
                   values (" & _shipper & ",Getdate(),'" & cbTipoPago.Text.Replace("'", "''") & "','" & txtNumero.Text.Replace("'", "''") & "'," & cantidad.ToString(Globalization.CultureInfo.InvariantCulture) & ")"
            iResult = _data.Conect.SQLCommand(_script)
        End If
        If iResult Then
            txtCantidad.Text = ""
            DisplayData()
            ' Completion is judged on the stored sum of payments, so partial payments that
            ' together reach the total also reach this branch.
            If Convert.ToDecimal(_data.Conect.SQLDlookup("sum(isnull(Value_Payment,0))", "Payment_Shipper", "N_shipper=" & _shipper)) >= Convert.ToDecimal(txtTotal.Text) Then
                MsgBox("Proceso Completado, Favor proceder a Imprimir Factura.", MsgBoxStyle.Information, "Pos Trax")
                PrintDocDetalle()
                If tipofactura = "Crédito" Then
                    Me.Hide()
                End If
                ' Once the total is covered, the print item is enabled and the amount field and
                ' the add and remove items are disabled, so no further payments can be entered.
                RadMenuItem3.Enabled = True
                txtCantidad.Enabled = False
                RadMenuItem1.Enabled = False
                RadMenuItem2.Enabled = False
            End If
        End If
        ' Runs on every path, so a rejected amount is also cleared.
        txtCantidad.Text = ""
        txtCantidad.Focus()
    End Sub
    Public Sub loadDataCredito()
        ' The type is compared to the literal "Crédito"; any other value, including an empty
        ' lookup, skips loading the grid here.
        tipofactura = Convert.ToString(_data.Conect.SQLDlookup("TipoFactura", "Shipper", "N_shipper=" & _shipper))
        If tipofactura = "Crédito" Then
            RadMenuItem3.Enabled = False
            _dt = _data.Conect.SQLDataTable("Select id,[Tipo Pago]=Type_Payment,[Tarjeta / Cheque]=Check_Number,Pago=Value_Payment 
                                        from Payment_Shipper
                                        where N_shipper=" & _shipper)
            RadGridView1.DataSource = _dt
            RadGridView1.Columns(0).IsVisible = False
            DisplayData()
            txtDiferencia.Text = _data.Conect.SQLDlookup("isnull(sum(Value_Payment),0)", "Payment_Shipper", "N_shipper=" & _shipper)
            txtDiferencia.Text = Val(txtDiferencia.Text) - Val(txtCantidad.Text)

        Else
            ' For non-credit invoices the menu item that closes the form is hidden.
            RadMenuItem4.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        End If
    End Sub
    Public Sub DisplayData()
        _dt = _data.Conect.SQLDataTable("Select id,[Tipo Pago]=Type_Payment,[Tarjeta / Cheque]=Check_Number,Pago=Value_Payment 
                                        from Payment_Shipper
                                        where N_shipper=" & _shipper)
        RadGridView1.DataSource = _dt
        ' Column 0 is the payment id. It is hidden but still read by OperationRest to know which
        ' row to delete.
        RadGridView1.Columns(0).IsVisible = False
        txtDiferencia.Text = _data.Conect.SQLDlookup("isnull(sum(Value_Payment),0)", "Payment_Shipper", "N_shipper=" & _shipper)
        ' Balance equals the stored payments minus the amount still in the field. An add clears
        ' the field before refreshing, so the new payment is not subtracted. Val treats an empty
        ' field as 0.
        txtDiferencia.Text = Val(txtDiferencia.Text) - Val(txtCantidad.Text)
    End Sub
    Public Sub OperationRest()
        ' With no selected row, nothing is deleted and the display is left unchanged.
        If RadGridView1.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' The id comes from the hidden first cell filled by DisplayData's query.
        _script = "delete from Payment_Shipper where id=" & RadGridView1.CurrentRow.Cells(0).Value
        iResult = _data.Conect.SQLCommand(_script)

        If iResult Then
            txtCantidad.Focus()
            DisplayData()
        End If
    End Sub

    Private Sub Payments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Formas de Pago"
        ' The print item starts disabled and is re-enabled only by OperationAdd when the payments
        ' reach the total.
        RadMenuItem3.Enabled = False
    End Sub

    Private Sub txtCantidad_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCantidad.KeyDown
        If e.KeyCode = Keys.Enter Then
            OperationAdd()
        End If
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        OperationAdd()
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        OperationRest()
    End Sub

    Private Sub cbTipoPago_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTipoPago.SelectedIndexChanged
        ' Only card or check payments allow a reference number. The field's text is inserted as
        ' Check_Number either way.
        If cbTipoPago.Text = "Tarjeta Credito/Debito" Or cbTipoPago.Text = "Cheque" Then
            txtNumero.Enabled = True
        Else
            txtNumero.Enabled = False
        End If
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        PrintDocDetalle()
    End Sub

    Private Sub RadMenuItem4_Click(sender As Object, e As EventArgs) Handles RadMenuItem4.Click
        Me.Close()
    End Sub
End Class
