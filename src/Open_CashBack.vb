''' <summary>
''' Opens a cash-register session. The constructor fills the date label from the database server and
''' the user label from the employee chosen on Form1. The menu click passes the typed amount to
''' validation. Validation rejects empty or non-digit text, and it refuses while any
''' CAJA.Apertura_Caja row has Status=1. Otherwise it runs CAJA.OpenCashBack, clears the box either
''' way, and closes forms through the container only on success.
''' </summary>
Public Class Open_CashBack
    Dim _data As New My_Data
    Dim iResult As Boolean
    Dim _dt As New DataTable
    Dim _dt2 As New DataTable
    Dim _dt3 As New DataTable
    Dim val As Integer

    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress

        ' Enter (13), Backspace (8) and other control keys pass through, while any other non-digit
        ' key is swallowed with a warning.
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) And Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            MessageBox.Show("Po favor ingresar valores solo numericos")
            e.Handled = True
        End If

    End Sub

    Private Sub MenuFactActu_Click(sender As Object, e As EventArgs) Handles MenuFactActu.Click
        validation(TextBox1.Text)
    End Sub

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        Title_Name1.LblTituloVenta.Text = "Crear Caja"
        ' Style 103 formats the server's date as dd/mm/yyyy.
        _dt = _data.Conect.SQLDataTable("Select Fecha=CONVERT(varchar,GETDATE(),103)")
        lblFecha.Text = _dt.Rows(0)("Fecha").ToString
        lblUsuario.Text = _data.Conect.SQLDlookup("Name +' '+ LastName", "Employe", "Cod_Empleoye=" & Form1.CboUsuario.SelectedValue.ToString).ToString

    End Sub


    Sub validation(value As String)
        If value.Length = 0 Or value = "" Then
            MsgBox("Debe especificar una cantidad valida para abrir caja, favor hacerlo.", vbInformation, "POSTrax")
            Exit Sub
        End If
        ' Only whole digit strings pass, so "12.50" or "-5" are rejected.
        If Not value.All(AddressOf Char.IsDigit) Then
            MsgBox("Debe especificar una cantidad valida para abrir caja, favor hacerlo.", vbInformation, "POSTrax")
            Exit Sub
        End If
        _dt2 = _data.Conect.SQLDataTable("Select * from CAJA.Apertura_Caja where Status=1")
        If _dt2.Rows.Count > 0 Then
            MsgBox("Caja ya fue aperturada, es necesario primero realizar cierre y posterior de apertura de ser necesario.", vbInformation, "POSTrax")
            Exit Sub
        End If
        ' With business ID 1, amount 500 and employee 3, this builds "Exec CAJA.OpenCashBack
        ' 1,500,3".
        iResult = _data.Conect.SQLCommand("Exec " & "CAJA.OpenCashBack" & " " & _data.Conect.SQLDlookup("b.ID", "Business B", "").ToString & "," & value & "," & Form1.CboUsuario.SelectedValue.ToString)
        If iResult = True Then
            TextBox1.Text = ""
            MsgBox("Proceso realizado exitosamente, caja aperturada.", vbInformation, "POSTrax")
            MIBENIA.Container.CloseAllForm("Container")
        Else
            TextBox1.Text = ""
        End If
    End Sub
End Class
