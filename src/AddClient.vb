
''' <summary>
''' Adds a client (code HN-… from Parameters.Cod_Client of the company) or, with _ViewAddClient,
''' edits the client IDCliente.
''' </summary>
Partial Public Class AddClient
    Public _ViewAddClient As Boolean
    Public _CodCliente As String
    Public IDCliente As Integer
    Private _SQL As New My_Data
    Private _IdEmpresa As Integer

    Private Sub AddClient_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The looked-up Business ID becomes the company whose client counter is read and whose
        ' IdBusiness a new client gets.
        _IdEmpresa = Convert.ToInt32(_SQL.Conect.SQLDlookup("b.ID", "Business B", ""))
        Title_Name1.LblTituloVenta.Text = If(_ViewAddClient, "Editar Cliente", "Agregar Cliente")
        ' The clear option is hidden when editing, so the loaded values cannot be wiped from the
        ' menu.
        RadMenuItem2.Visibility = If(_ViewAddClient, Telerik.WinControls.ElementVisibility.Collapsed, Telerik.WinControls.ElementVisibility.Visible)
        ' Clearing first means a new client starts blank; when editing, the loaded row then
        ' overwrites the fields.
        Limpiar()
        If _ViewAddClient Then
            Dim dt = _SQL.Conect.Consultar("Select * from Cliente where ID=@p0", IDCliente)
            ' An ID with no row leaves the blank form under the edit title.
            If dt.Rows.Count = 0 Then Exit Sub
            Dim r = dt.Rows(0)
            Codigo.Text = r("Cod_Client").ToString.Trim
            Nombre.Text = r("Name").ToString
            Identidad.Text = r("Identidad").ToString
            Tipo.Text = r("Type_Client").ToString
            ' A null credit limit shows empty; otherwise two decimals, e.g. 1500 shows as 1500.00.
            Credito.Text = If(IsDBNull(r("Credito")), "", CDec(r("Credito")).ToString("0.00"))
            Correo.Text = r("Email").ToString
            Telefono.Text = r("Telf_Contacto").ToString
            Contacto.Text = r("Contacto").ToString
            Direccion.Text = r("Address").ToString
            ' Null or 0 selects the first print format; any other number selects the second, e.g.
            ' 2 gives index 1.
            Formato.SelectedIndex = If(IsDBNull(r("FormatPrinted")) OrElse CInt(r("FormatPrinted")) = 0, 0, 1)
        End If
    End Sub

    Private Sub Limpiar()
        For Each c In {Codigo, Nombre, Identidad, Credito, Correo, Telefono, Contacto, Direccion}
            c.Text = ""
        Next
        Tipo.SelectedIndex = 0
        Formato.SelectedIndex = 0
        Nombre.Focus()
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Dim Limite As Decimal
        If Nombre.Text.Trim.Length = 0 Or Identidad.Text.Trim.Length = 0 Then
            MsgBox("Es necesario ingresar nombre e identidad del cliente.", MsgBoxStyle.Information, "POSTrax")
            Exit Sub
        End If
        ' An empty credit box passes and leaves Limite at 0, so 0 is saved; text such as abc is
        ' rejected.
        If Credito.Text.Trim.Length > 0 AndAlso Not Decimal.TryParse(Credito.Text, Limite) Then
            MsgBox("El limite de credito debe ser un numero.", MsgBoxStyle.Information, "POSTrax")
            Exit Sub
        End If
        ' These nine values are @p0 to @p8 in both the update and the insert, and FormatPrinted
        ' gets the list index 0 or 1 that the load maps back.
        Dim Datos() As Object = {Nombre.Text.Trim, Identidad.Text.Trim, Tipo.Text, Limite, Correo.Text.Trim, Telefono.Text.Trim, Contacto.Text.Trim, Direccion.Text.Trim, Formato.SelectedIndex}
        If _ViewAddClient Then
            ' The client ID is appended as @p9; Cod_Client is not updated, so an edited client
            ' keeps its code.
            _SQL.Conect.Consultar("Update Cliente set Name=@p0,Identidad=@p1,Type_Client=@p2,Credito=@p3,Email=@p4,Telf_Contacto=@p5,Contacto=@p6,Address=@p7,FormatPrinted=@p8 where ID=@p9", Datos.Concat({CObj(IDCliente)}).ToArray)
            MsgBox("Cliente actualizado correctamente.", MsgBoxStyle.Information, "POSTrax")
            FindForm().Close()
        Else
            ' Parameters.Cod_Client holds the company's next client number; a null counter starts
            ' at 1.
            Dim Numero As Integer = CInt(_SQL.Conect.Consultar("Select isnull(Cod_Client,1) from Parameters where IDBussines=@p0", _IdEmpresa).Rows(0)(0))
            ' The number is padded to ten digits, e.g. 42 gives HN-0000000042.
            Codigo.Text = "HN-" & Numero.ToString("0000000000")
            ' One batch inserts the client as active and moves the counter on: @p9 is the code,
            ' @p10 the company, @p11 the next number.
            _SQL.Conect.Consultar("Insert into Cliente (Name,Identidad,Type_Client,Credito,Email,Telf_Contacto,Contacto,Address,FormatPrinted,Cod_Client,Status,IdBusiness) values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,1,@p10)
                      Update Parameters set Cod_Client=@p11 where IDBussines=@p10", Datos.Concat({Codigo.Text, _IdEmpresa, Numero + 1}).ToArray)
            MsgBox("Cliente " & Codigo.Text & " agregado correctamente.", MsgBoxStyle.Information, "POSTrax")
            ' Back to the client list, which AddClient replaced in the Container.
            Dim Lista As New ViewAllClient
            My.Forms.Container.AbrirControlUserInPanel(Lista)
        End If
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        Limpiar()
    End Sub

End Class
