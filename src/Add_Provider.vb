
''' <summary>
''' Adds a supplier (_ISViewProvider 0) or shows and edits the supplier _iDProveedor (1); from a
''' saved supplier it registers its CAI ranges (CAIProveedor, listed below; double-click views one)
''' and its extra contacts (InfoExtraProvider).
''' </summary>
Partial Public Class Add_Provider
    ''' <summary>
    ''' 1 opens an existing supplier; any other value starts a new one.
    ''' </summary>
    Public _ISViewProvider As Integer
    Public _iDProveedor As Integer
    Private _SQL As New My_Data

    Private Sub Add_Provider_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = If(_ISViewProvider = 1, "Detalle de Proveedor", "Nuevo Proveedor")
        Tipo.SelectedIndex = 0
        If _ISViewProvider = 1 Then
            Dim dt = _SQL.Conect.Consultar("Select * from Provider where ID=@p0", _iDProveedor)
            If dt.Rows.Count > 0 Then
                Dim r = dt.Rows(0)
                Codigo.Text = r("Code_Provider").ToString
                Nombre.Text = r("Name_Provider").ToString
                Empresa.Text = r("Company").ToString
                Direccion.Text = r("Address").ToString
                Telefono.Text = r("Phone").ToString
                Correo.Text = r("Email").ToString
                RTN.Text = r("RTN").ToString
                ' Type_Prov 1 selects the first type and any other value the second; saving maps
                ' them back to 1 and 2.
                Tipo.SelectedIndex = If(r("Type_Prov").ToString = "1", 0, 1)
                ' An existing supplier's code is locked.
                Codigo.ReadOnly = True
            End If
        Else
            ' Forcing 0 makes the first save an insert and keeps the CAI and contact options
            ' closed until then.
            _iDProveedor = 0
        End If
        VerCAI()
    End Sub

    Private Sub VerCAI()
        ' The CAI list is filtered by the supplier ID, so it is reloaded whenever a CAIProveedor
        ' window hides.
        RadGridView1.DataSource = _SQL.Conect.Consultar("Select ID,CAI,Desde,Hasta,[Valido Desde]=Validar_Desde,[Valido Hasta]=Validar_Hasta from Provider_DataCAI where ID_Proveedor=@p0", _iDProveedor)
        ' The hidden ID stays as Cells(0) for the double-click that opens a CAI.
        RadGridView1.Columns(0).IsVisible = False
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        If Codigo.Text.Trim.Length = 0 Or Empresa.Text.Trim.Length = 0 Then
            MsgBox("Es necesario ingresar codigo y empresa del proveedor.", MsgBoxStyle.Information, "POSTrax")
            Exit Sub
        End If
        ' Another supplier with the same code blocks the save; excluding the supplier's own ID
        ' lets an edit keep its code.
        If _SQL.Conect.Consultar("Select ID from Provider where Code_Provider=@p0 and ID<>@p1", Codigo.Text.Trim, _iDProveedor).Rows.Count > 0 Then
            MsgBox("Ya existe un proveedor con el codigo " & Codigo.Text.Trim & ".", MsgBoxStyle.Information, "POSTrax")
            Exit Sub
        End If
        ' Order matters: the first eight values are @p0 to @p7 in both queries, and the ID as @p8
        ' is used only by the update.
        Dim Datos() As Object = {Codigo.Text.Trim, Nombre.Text.Trim, Empresa.Text.Trim, Direccion.Text.Trim, Telefono.Text.Trim, Correo.Text.Trim, RTN.Text.Trim, If(Tipo.SelectedIndex = 0, 1, 2), _iDProveedor}
        If _iDProveedor = 0 Then
            ' The new ID is read back by code, which the check above keeps unique.
            _iDProveedor = CInt(_SQL.Conect.Consultar("Insert into Provider (Code_Provider,Name_Provider,Company,Address,Phone,Email,RTN,Type_Prov,Status) values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,1)
                                          Select ID from Provider where Code_Provider=@p0", Datos).Rows(0)(0))
        Else
            _SQL.Conect.Consultar("Update Provider set Code_Provider=@p0,Name_Provider=@p1,Company=@p2,Address=@p3,Phone=@p4,Email=@p5,RTN=@p6,Type_Prov=@p7 where ID=@p8", Datos)
        End If
        ' After the first save the code is locked, as it is on load.
        Codigo.ReadOnly = True
        MsgBox("Proveedor guardado correctamente.", MsgBoxStyle.Information, "POSTrax")
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        ' A new CAI gets the supplier ID in Label1 and saving enabled.
        If Guardado() Then AbrirCAI(_iDProveedor, 0)
    End Sub

    Private Sub RadGridView1_CellDoubleClick(sender As Object, e As Telerik.WinControls.UI.GridViewCellEventArgs) Handles RadGridView1.CellDoubleClick
        ' A listed CAI opens by its row ID in view mode, with saving disabled.
        If RadGridView1.CurrentRow IsNot Nothing Then AbrirCAI(CInt(RadGridView1.CurrentRow.Cells(0).Value), 1)
    End Sub

    ' CAIProveedor reads Label1 as the supplier when saving and as the CAI row when viewing, so a
    ' viewed row cannot be saved again. It hides itself after a save, so it is shown modeless.
    Private Sub AbrirCAI(ByVal Id As Integer, ByVal IsView As Integer)
        Dim Cai As New CAIProveedor With {._IsView = IsView, ._IDProveedor = _iDProveedor, .StartPosition = FormStartPosition.CenterScreen}
        Cai.Label1.Text = Id.ToString
        Cai.RadMenuItem1.Enabled = IsView = 0
        ' The check on IsDisposed keeps the reload from running after this control is gone while
        ' the window stays open.
        AddHandler Cai.VisibleChanged, Sub() If Not IsDisposed Then VerCAI()
        Cai.Show(FindForm)
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        If Not Guardado() Then Exit Sub
        Dim Extra As New InfoExtraProvider With {.StartPosition = FormStartPosition.CenterScreen}
        ' The extra-contact window gets the supplier's code, not its ID.
        Extra.lblCodProvider.Text = Codigo.Text.Trim
        Extra.Show(FindForm)
    End Sub

    Private Function Guardado() As Boolean
        If _iDProveedor = 0 Then MsgBox("Primero guarde el proveedor.", MsgBoxStyle.Information, "POSTrax")
        Return _iDProveedor <> 0
    End Function

End Class
