''' <summary>
''' Mails quotation CodProvider to its client: the client's address, a subject and the quotation's
''' lines are filled in, and "Enviar" hands them to the user's mail program.
''' </summary>
Partial Public Class SendEmail
    Dim _SQL As New My_Data
    Public CodProvider As String

    ''' <summary>
    ''' The form is refilled each time it becomes visible, so CodProvider must be set first, and as
    ''' numeric text.
    ''' </summary>
    Private Sub SendEmail_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Title_Name1.LblTituloVenta.Text = "Enviar Cotizacion por Correo"
        Dim dt As DataTable = _SQL.Conect.Consultar("Select C.Email, PD.Description, A.Qty, A.Total from Quotation Q join Doc_Amounts A on A.DocType='Q' and A.ID=Q.ID
                                                                                      left join Part_Definition PD on PD.Cod_Product=cast(Q.Serial_Product as varchar(50))
                                                                                      left join Cliente C on C.Cod_Client=Q.ID_Client where Q.NQuotation=@p0 order by Q.ID", CInt(CodProvider))
        ' The address comes from the first line. It is empty when the quotation has no lines.
        txtPara.Text = If(dt.Rows.Count > 0, dt.Rows(0)("Email").ToString, "")
        txtAsunto.Text = "Cotizacion " & CodProvider
        ' Each line reads like "2 x Cable: Lps 1,250.00", then the sum of Total follows. N2 uses
        ' the current culture's separators.
        txtMensaje.Text = String.Join(vbCrLf, dt.Rows.Cast(Of DataRow).Select(Function(r) r("Qty").ToString & " x " & r("Description").ToString & ": Lps " & CDec(r("Total")).ToString("N2"))) &
                          vbCrLf & "Total: Lps " & dt.Rows.Cast(Of DataRow).Sum(Function(r) CDec(r("Total"))).ToString("N2")
    End Sub

    Private Sub RadButton1_Click(sender As Object, e As EventArgs) Handles RadButton1.Click
        ' Subject and body are URI-escaped, and the address is used as typed. Process.Start opens
        ' the default mailto handler.
        Process.Start("mailto:" & txtPara.Text & "?subject=" & Uri.EscapeDataString(txtAsunto.Text) & "&body=" & Uri.EscapeDataString(txtMensaje.Text))
        Close()
    End Sub
End Class
