''' <summary>
''' Window that hosts a Create_Quotation__New control for a new quotation (ViewAllClient
''' "Facturar"), an edit (ListViewQuotation1 double-click) or an open (_OptionOperation 99 with the
''' number in NCotizacion). A code put in RadTextBox2 (BuscarProducto "Cotizacion") is searched in the
''' hosted control. The control is built each time the window shows and dropped when it closes.
''' </summary>
Partial Public Class Contenedor_Create_Quotation_New
    Dim _SQL As New My_Data
    Public Cod_Cliente As String
    Public Id_Cliente As Integer
    Public NQuotation As Integer
    Public _OptionOperation As Integer
    Public _editarCotizacion As Integer
    Private Cotizacion As Create_Quotation__New
    Private _Siguiente As Object

    ' Runs Texto with @p0 the quotation's number and @p1 the next number kept while editing.
    Private Sub Ejecutar(ByVal Texto As String)
        _SQL.Conect.Consultar(Texto, CInt(Cotizacion.NCotizacion.Text), _Siguiente)
    End Sub

    Private Function Editando() As Boolean
        Return _editarCotizacion > 0 Or _OptionOperation = 99
    End Function

    Private Sub Contenedor_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Or Cotizacion IsNot Nothing Then Exit Sub
        If _OptionOperation = 99 Then NQuotation = CInt(NCotizacion.Text)
        ' The caller's title shows in the hosted control's own title bar.
        Cotizacion = New Create_Quotation__New With {.Cod_Cliente = Cod_Cliente, .Id_Cliente = Id_Cliente, .Cliente_Titulo = Title_Name1.LblTituloVenta.Text, .Dock = DockStyle.Fill}
        Panel2.Controls.Add(Cotizacion)
        Cotizacion.CreateControl()
        If NQuotation > 0 Then Cotizacion.NCotizacion.Text = NQuotation.ToString
        NCotizacion.Text = Cotizacion.NCotizacion.Text
        txtIdentidad.Enabled = chk3Edad.Checked
        If Editando() Then
            ' The hosted control shows draft lines (Status 0): an open quotation goes back to draft
            ' until it is saved again, and the next number is kept.
            _Siguiente = _SQL.Conect.SQLDlookup("N_Quotation", "Parameters", "")
            Ejecutar("Update Quotation set Status=0 where NQuotation=@p0 and Status=1")
            Cotizacion.Mostrar()
        End If
    End Sub

    Private Sub Contenedor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Cotizacion Is Nothing Then Exit Sub
        If Editando() And Cotizacion._IngresoSalvarFactura Then
            Ejecutar("Update Parameters set N_Quotation=@p1")
        ElseIf Editando() Then
            Ejecutar("Update Quotation set Status=1 where NQuotation=@p0 and Status=0")
        End If
        ' An unsaved new quotation is deleted by the control when its handle goes.
        Cotizacion._ISClosing = Not Editando()
        Panel2.Controls.Remove(Cotizacion)
        Cotizacion.Dispose()
        Cotizacion = Nothing
        NQuotation = 0 : _editarCotizacion = 0 : _OptionOperation = 0 : RadTextBox2.Text = ""
    End Sub

    Private Sub RadTextBox2_TextChanged(sender As Object, e As EventArgs) Handles RadTextBox2.TextChanged
        If Cotizacion Is Nothing Or RadTextBox2.Text = "" Then Exit Sub
        Cotizacion.RadTextBox2.Text = RadTextBox2.Text
        Cotizacion.RadTextBox2_KeyDown(Cotizacion.RadTextBox2, New KeyEventArgs(Keys.Enter))
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Using Buscar As New BuscarProducto(Cotizacion.Id_Cliente, CInt(_SQL.Conect.SQLDlookup("b.ID", "Business B", "")), 0, "Cotizacion")
            Buscar.ShowDialog()
        End Using
    End Sub

    Private Sub chk3Edad_CheckedChanged(sender As Object, e As EventArgs) Handles chk3Edad.CheckedChanged
        txtIdentidad.Enabled = chk3Edad.Checked
    End Sub

    ' A senior client (identity given) gets the Parameters.DescuentoMayorEdad percent on every line.
    Private Sub txtIdentidad_KeyDown(sender As Object, e As KeyEventArgs) Handles txtIdentidad.KeyDown
        If e.KeyCode <> Keys.Enter Or txtIdentidad.Text.Trim = "" Then Exit Sub
        Ejecutar("Update Quotation set Discount=(Select max(DescuentoMayorEdad) from Parameters) where NQuotation=@p0")
        Cotizacion.Mostrar()
    End Sub
End Class
