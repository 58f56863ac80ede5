' Looks up an inventory item by serial and overwrites its stored quantity. Pressing Enter in the
' serial box parses the number and calls ShowData, which shows the item's description and enables
' the quantity box only when a match exists. The menu item converts both boxes to integers and
' passes them to ChangeQuantityInventory. That method asks for two confirmations, runs the update
' and clears the form on success.
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports TelerikData
Imports DevExpress.XtraSplashScreen

Public Class CambiarInventario
    Dim _data As New My_Data
    Dim dt As New DataTable
    Dim _sctipt As String

    Sub ShowData(serial As Integer)
        _sctipt = "select *
                    from Object O
	                    join Part_Definition PD
		                    on O.Serial=PD.Cod_Product
                    where O.Serial=" & serial

        ' dt is replaced on every lookup, and only row 0's Description is shown, even if the join
        ' returns several rows.
        dt = _data.Conect.SQLDataTable(_sctipt)
        If dt.Rows.Count = 0 Then
            lblNombre.Text = ""
            ' Quantity stays disabled until a serial is found, so a quantity can only be typed
            ' after a successful lookup.
            Quantity.Enabled = False
            MsgBox("Imposible continuar, el código digitado no Existe o no es correcto favor revisar e intentar nuevamente.", MsgBoxStyle.Exclamation, "POSTrax")
        Else
            lblNombre.Text = dt.Rows(0)("Description").ToString
            Quantity.Enabled = True
            Quantity.Focus()
        End If
    End Sub
    Sub ChangeQuantityInventory(serial As Integer, Cant As Integer)
        Dim _ok As Boolean
        Dim _resul, result1 As DialogResult
        If txtSerial.Text.Length = 0 Or Quantity.Text.Length = 0 Then
            MsgBox("Imposible continuar, información no está completa favor revisar e intentar nuevamente.", vbExclamation, "POSTrax")
        Else
            ' Both dialogs are always shown, one after the other, before either answer is checked.
            result1 = MessageBox.Show("Esta realmente seguro de alterar la cantidad del inventario?", "POSTrax", MessageBoxButtons.YesNo)
            _resul = MessageBox.Show("Esta seguro en realizar el cambio de la cantidad del inventario?", "POSTrax", MessageBoxButtons.YesNo)
            If _resul = DialogResult.Yes Then
                If result1 = DialogResult.Yes Then
                    ' The update changes only rows whose current quantity is above zero.
                    _ok = _data.Conect.SQLCommand("Update Object set Quantity=" & Cant & " where Quantity>0 and Serial=" & serial)
                End If
            End If
            ' The form is reset only when the update reports success and both answers were Yes.
            ' Otherwise the entered values stay as they are.
            If _ok And _resul = DialogResult.Yes And result1 = DialogResult.Yes Then
                MsgBox("Cambio fue aplicado, de forma exitosa.", vbExclamation, "POSTrax")
                Quantity.Text = ""
                Quantity.Enabled = False
                txtSerial.Text = ""
                txtSerial.Focus()
            End If
        End If
    End Sub

    Private Sub CambiarInventario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Modificar Cantidades al Inventario"
    End Sub

    Private Sub txtSerial_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSerial.KeyDown
        If e.KeyData = Keys.Enter Then
            Dim serial As Integer
            If Integer.TryParse(txtSerial.Text, serial) Then
                ShowData(serial)
            Else
                MsgBox("Imposible continuar, el código digitado no Existe o no es correcto favor revisar e intentar nuevamente.", MsgBoxStyle.Exclamation, "POSTrax")
            End If
        End If
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        SplashScreenManager1.ShowWaitForm()
        Try
            ' An empty box becomes 0. For example, a blank serial passes 0, and
            ' ChangeQuantityInventory then rejects it through its own length check. Non-numeric or
            ' out-of-range text fails here and is caught below.
            ChangeQuantityInventory(If(txtSerial.Text.Length = 0, 0, Convert.ToInt32(txtSerial.Text)), If(Quantity.Text.Length = 0, 0, Convert.ToInt32(Quantity.Text)))
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
            MsgBox("Imposible continuar, información no está completa favor revisar e intentar nuevamente.", vbExclamation, "POSTrax")
        Finally
            SplashScreenManager1.CloseWaitForm()
        End Try
    End Sub

    Private Sub txtSerial_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSerial.KeyPress

    End Sub
End Class
