Imports MIBENIA.My_Data


Public Class Pago
    Private _SQL As New My_Data
    Private _MSG As New My_Data
    Private _Result As Boolean
    Public _Pagos As String
    Private Sub Pago_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _ListShipper(_Pagos)
        _ReadCheck()
    End Sub
    Private Sub _ListShipper(ByVal Shipper As String)
        Dim dt As New DataTable
        ' The invoice number from _Pagos is placed inside a quoted IN list with single quotes
        ' doubled. Each row is one price group of the invoice, because the query groups by PD.UNV.
        ' UNV is divided by 1.15 to give the pre-tax price, and the tax is 15% of that. For
        ' example, UNV 115 with quantity 2 gives a subtotal of 200, Imp 30 and Total 230.
        dt = _SQL.Conect.SQLDataTable("SELECT        Q.N_Shipper AS NFactura, CASE WHEN Q.Type_Shipper = 0 THEN 'Cliente Credito' ELSE 'Cliente Detalle' END AS [Tipo Cotizacion], C.Name AS [Nombre Cliente], Q.Seller AS Vendedor,E.Name, SUM(Q.Quantity)  AS Cantidad, ROUND(PD.UNV / 1.15, 0.5) AS PrecionUni, ROUND(SUM(Q.Quantity * PD.UNV / 1.15), 0.5) AS Subtotal, ROUND(SUM(PD.UNV / 1.15 * Q.Quantity * 0.15), 0.5) AS Imp,   ROUND(ROUND(SUM(PD.UNV / 1.15 * Q.Quantity * 0.15), 0.5) + ROUND(SUM(Q.Quantity * PD.UNV / 1.15), 0.5),2) AS Total FROM            Shipper AS Q INNER JOIN  Object AS O ON Q.Serial_Product = O.Serial INNER JOIN  Cliente AS C ON C.Cod_Client = Q.ID_Client INNER JOIN  Employe AS E ON E.Cod_Empleoye = Q.Seller INNER JOIN  Part_Definition AS PD ON PD.Cod_Product = O.Part  where Q.N_Shipper in ('" & Shipper.Replace("'", "''") & "')  GROUP BY Q.N_Shipper, Q.Type_Shipper, C.Name, Q.Seller, PD.UNV,E.Name")
        ' When the invoice has no rows, the grid and the header fields keep whatever they held
        ' before.
        If dt.Rows.Count > 0 Then
            Me.DtListShipper.DataSource = dt
            ' Columns 1 to 8 are hidden, so the grid shows only NFactura (column 0) and Total
            ' (column 9).
            DtListShipper.Columns(1).Visible = False
            DtListShipper.Columns(2).Visible = False
            DtListShipper.Columns(3).Visible = False
            DtListShipper.Columns(4).Visible = False
            DtListShipper.Columns(5).Visible = False
            DtListShipper.Columns(6).Visible = False
            DtListShipper.Columns(7).Visible = False
            DtListShipper.Columns(8).Visible = False
            NShipper.Text = dt.Rows(0).Item("NFactura")
            ' Only the first row's Total is shown, so an invoice spread over several price groups
            ' displays the total of that group alone.
            Total.Text = dt.Rows(0).Item("Total")
            Client.Text = dt.Rows(0).Item("Nombre Cliente")
            Condicion.Text = dt.Rows(0).Item("Tipo Cotizacion")
            Concepto.Text = "Cancelacion de Factura No." & dt.Rows(0).Item("NFactura") & ", Ferreteria Ejemplo"
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Enables or disables every cheque input together with the list and its delete button, so
        ' they follow the checkbox state set up by _ReadCheck.
        If CheckBox1.Checked = True Then
            NCheque.Enabled = True
            DtCheques.Enabled = True
            Banco.Enabled = True
            Cuenta.Enabled = True
            Valor.Enabled = True
            btnBorrarCheque.Enabled = True
        Else
            NCheque.Enabled = False
            DtCheques.Enabled = False
            Banco.Enabled = False
            Cuenta.Enabled = False
            Valor.Enabled = False
            btnBorrarCheque.Enabled = False
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            dateTikect.Enabled = True
            NTikect.Enabled = True
            ValorTikect.Enabled = True

        Else
            dateTikect.Enabled = False
            NTikect.Enabled = False
            ValorTikect.Enabled = False
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            ValorEfectivo.Enabled = True
        Else
            ValorEfectivo.Enabled = False
        End If
    End Sub

    Private Sub AgregarCheque()
        ' The grid is assumed to start with a single column at index 0, the checkbox column that
        ' btnBorrarCheque reads. The four text columns are added only once, on the first cheque.
        ' This layout puts the cheque number at cell 1 and the value at cell 4, the indexes
        ' RadMenuItem1_Click passes to Pagar.
        If DtCheques.Columns.Count = 1 Then DtCheques.Columns.AddRange({New DataGridViewTextBoxColumn With {.HeaderText = "# Cheque"}, New DataGridViewTextBoxColumn With {.HeaderText = "Banco"}, New DataGridViewTextBoxColumn With {.HeaderText = "#Cuenta"}, New DataGridViewTextBoxColumn With {.HeaderText = "Valor"}})
        DtCheques.Rows.Add(False, NCheque.Text, Banco.Text, Cuenta.Text, Valor.Text)
    End Sub

    Private Function Pagar(ByVal Tipo As String, ByVal Numero As Object, ByVal Monto As Object) As Boolean
        ' The values bind to @p0 through @p3 in order. CInt throws if NShipper is empty or not an
        ' integer, and the caller's Catch reports that. Val reads the leading number only:
        ' "250.75" gives 250.75, "1,500" gives 1 and "abc" gives 0. The function returns True
        ' whenever the insert does not throw.
        _SQL.Conect.Consultar("Insert into Payment_Shipper (N_shipper,DatePayment,Type_Payment,Check_Number,Value_Payment) values (@p0,GETDATE(),@p1,@p2,@p3)",
                              CInt(NShipper.Text), Tipo, Convert.ToString(Numero), CDec(Val(Convert.ToString(Monto))))
        Return True
    End Function

    Private Sub _ReadCheck()
        ' Every payment input starts disabled to match the three unchecked payment checkboxes.
        ValorEfectivo.Enabled = False
        dateTikect.Enabled = False
        NTikect.Enabled = False
        ValorTikect.Enabled = False
        NCheque.Enabled = False
        DtCheques.Enabled = False
        Banco.Enabled = False
        Cuenta.Enabled = False
        Valor.Enabled = False
        btnBorrarCheque.Enabled = False
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Try
            ' Only the payment methods that are checked are validated, and only for empty text,
            ' not for numeric content.
            If CheckBox1.Checked = True Then
                If NCheque.Text = "" Or Banco.Text = "" Or Valor.Text = "" Or Cuenta.Text = "" Then
                    _MSG.SetMessage("Es necesario ingresar todos los valores para Agregar Cheque", True, "POSTrax")
                    Exit Sub
                End If
            End If


            If CheckBox2.Checked = True Then
                If ValorTikect.Text = "" Or NTikect.Text = "" Then
                    _MSG.SetMessage("Es necesario ingresar todos los valores para pago de Tarjeta", True, "POSTrax")
                    Exit Sub
                End If
            End If

            If CheckBox3.Checked = True Then
                If ValorEfectivo.Text = "" Then
                    _MSG.SetMessage("Es necesario ingresar todos los valores para pago en Efectivo", True, "POSTrax")
                    Exit Sub
                End If
            End If
            ' Each cheque of the list, the card and the cash are recorded as payments of the invoice.
            If CheckBox1.Checked And DtCheques.Rows.Count = 0 Then AgregarCheque()
            _Result = False
            ' Every row in the cheque grid is inserted, whatever the state of CheckBox1. Each
            ' insert runs on its own, so an exception partway through leaves the earlier payments
            ' recorded.
            For Each row As DataGridViewRow In DtCheques.Rows.Cast(Of DataGridViewRow).ToList
                _Result = Pagar("Cheque", row.Cells(1).Value, row.Cells(4).Value) Or _Result
            Next
            If CheckBox2.Checked Then _Result = Pagar("Tarjeta Credito/Debito", NTikect.Text, ValorTikect.Text) Or _Result
            If CheckBox3.Checked Then _Result = Pagar("Efectivo", "", ValorEfectivo.Text) Or _Result
            ' _Result stays False only when no payment was inserted, for example with nothing
            ' checked and an empty grid. In that case the form stays open and no message is shown.
            If _Result = True Then
                _MSG.SetMessage("Proceso de Pago Efectuado exitosamente.", True, "POSTrax")
                Me.Close()
            End If
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message.ToString, True, "POSTrax")
        End Try
    End Sub

    Private Sub Valor_KeyDown(sender As Object, e As KeyEventArgs) Handles Valor.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                If CheckBox1.Checked = True Then
                    If NCheque.Text = "" Or Banco.Text = "" Or Valor.Text = "" Or Cuenta.Text = "" Then
                        _MSG.SetMessage("Es necesario ingresar todos los valores para Agregar Cheque", True, "POSTrax")
                        Exit Sub
                    End If
                End If
                ' Enter in the value field adds the cheque. The field is enabled only while
                ' CheckBox1 is checked.
                AgregarCheque()

            Catch ex As Exception
                _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message.ToString, True, "POSTrax")
            End Try
        End If
    End Sub

    Private Sub btnBorrarCheque_Click(sender As Object, e As EventArgs) Handles btnBorrarCheque.Click
        Try
            ' The loop runs over a copied list so that removing rows does not disturb the
            ' enumeration. Cell 0 is cast to DataGridViewCheckBoxCell, and the cell created with
            ' New is discarded.
            For Each row As DataGridViewRow In DtCheques.Rows.Cast(Of DataGridViewRow).ToList
                Dim marcado As New DataGridViewCheckBoxCell
                marcado = row.Cells(0)
                If marcado.Value Is Nothing Then
                    ' An untouched checkbox holds Nothing, so it is set to "False" and the string
                    ' comparison treats it as unmarked.
                    marcado.Value = "False"
                End If
                Dim Value = marcado.Value.ToString
                If Value = "True" Then DtCheques.Rows.Remove(row)
            Next
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio el siguiente error: " & ex.Message.ToString, True, "POSTrax")
        End Try
    End Sub
End Class
