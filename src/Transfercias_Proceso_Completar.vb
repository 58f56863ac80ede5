Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports SQLOperations
Imports System.Data.SqlClient
Imports Telerik.WinControls.Data
''' <summary>
''' Screen for choosing the transfer's source and destination company and location, adding the
''' products and creating the transfer order (pending until completed, Status_Transfer=0).
''' </summary>
Public Class Transfercias_Proceso_Completar
    ''' <summary>
    ''' Shared helper for this screen: its Conect.Consultar runs every query and insert here, and
    ''' SetMessage shows the user messages.
    ''' </summary>
    Dim _MSG As New My_Data
    ''' <summary>
    ''' Pending lines of the order being built, one row per added product, bound to RadGridView1 and
    ''' cleared once the order is saved.
    ''' </summary>
    Dim Lineas As New DataTable

    Private Sub Transfercias_Proceso_Completar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Nueva Orden de Transferencia"
        ' Each company combo gets the active businesses from its own query call, with ShortName
        ' shown and ID as the value.
        For Each c In {cboEmpresaOrigen, cboEmpresaDestino}
            c.DisplayMember = "ShortName"
            c.ValueMember = "ID"
            c.DataSource = _MSG.Conect.Consultar("Select ID,ShortName from Business where Status=1 order by ID")
        Next
        ' Runs after the combos are bound, so each location combo is filled for the company that
        ' starts out selected.
        Receiving_Production.Ubicaciones(cboEmpresaOrigen, cboUbicacionOrigen)
        Receiving_Production.Ubicaciones(cboEmpresaDestino, cboUbicacionDestino)
        Lineas.Columns.Add("Codigo")
        Lineas.Columns.Add("Producto")
        ' Cantidad is typed Integer, and the save step inserts it as a number.
        Lineas.Columns.Add("Cantidad", GetType(Integer))
        RadGridView1.DataSource = Lineas
    End Sub

    ''' <summary>
    ''' Reloads the source locations whenever the user commits a different source company.
    ''' </summary>
    Private Sub cboEmpresaOrigen_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboEmpresaOrigen.SelectionChangeCommitted
        Receiving_Production.Ubicaciones(cboEmpresaOrigen, cboUbicacionOrigen)
    End Sub

    Private Sub cboEmpresaDestino_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboEmpresaDestino.SelectionChangeCommitted
        Receiving_Production.Ubicaciones(cboEmpresaDestino, cboUbicacionDestino)
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        Using d As New ShowDialoGeneral
            ' Tells the product dialog which source company to use, passing 0 when no source
            ' company is selected.
            d.Transfer_Object1.Empresa = CInt(If(cboEmpresaOrigen.SelectedValue, 0))
            If d.ShowDialog() = DialogResult.OK Then Lineas.Rows.Add(d.Transfer_Object1.Codigo.Text.Trim, d.Transfer_Object1.Descripcion.Text, CInt(d.Transfer_Object1.Cantidad.Text))
        End Using
        ' Clearing and then resetting DataSource makes the grid rebind to the updated Lineas
        ' table.
        RadGridView1.DataSource = Nothing
        RadGridView1.DataSource = Lineas
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Uses the grid's current row index as the index in Lineas, so the grid rows must stay in
        ' the same order as the table rows.
        Lineas.Rows.RemoveAt(RadGridView1.CurrentRow.Index)
        RadGridView1.DataSource = Nothing
        RadGridView1.DataSource = Lineas
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        ' Rejects the save when there are no lines, a location is missing, or both company and
        ' location match. The same location ID under two different companies passes.
        If Lineas.Rows.Count = 0 OrElse cboUbicacionOrigen.SelectedValue Is Nothing OrElse cboUbicacionDestino.SelectedValue Is Nothing OrElse (CStr(cboUbicacionOrigen.SelectedValue) = CStr(cboUbicacionDestino.SelectedValue) AndAlso CStr(cboEmpresaOrigen.SelectedValue) = CStr(cboEmpresaDestino.SelectedValue)) Then
            _MSG.SetMessage("Debe elegir ubicaciones de origen y destino distintas y agregar al menos un producto", True, "POSTrax")
            Exit Sub
        End If
        ' All lines of the order carry one number and one date.
        Dim Nueva = _MSG.Conect.Consultar("Select isnull(max(Norden),0)+1, GETDATE() from TansferenciaOrden").Rows(0)
        Dim Norden As Integer = CInt(Nueva(0))
        For Each r As DataRow In Lineas.Rows
            ' Each line becomes its own row: Idbusiness and Ubicacion hold the destination, while
            ' IdbusinessOrigen and Origen hold the source. @p9 is the shared date, and the comment
            ' reads like "De A / X a B / Y".
            _MSG.Conect.Consultar("Insert into TansferenciaOrden (Norden,FechaOrden,Comentario,Idbusiness,Codigo,Cantidad,Origen,Ubicacion,Users,Status_Transfer,IdbusinessOrigen) values (@p0,@p9,@p1,@p2,@p3,@p4,@p5,@p6,@p7,0,@p8)",
                Norden, "De " & cboEmpresaOrigen.Text & " / " & cboUbicacionOrigen.Text & " a " & cboEmpresaDestino.Text & " / " & cboUbicacionDestino.Text,
                cboEmpresaDestino.SelectedValue, r("Codigo"), r("Cantidad"), cboUbicacionOrigen.SelectedValue, cboUbicacionDestino.SelectedValue, Form1.CboUsuario.SelectedValue.ToString, cboEmpresaOrigen.SelectedValue, Nueva(1))
        Next
        _MSG.SetMessage("Orden de Transferencia creada con numero: " & Norden, True, "POSTrax")
        ' The lines are cleared only after every insert has run, leaving the screen ready for a
        ' new order.
        Lineas.Rows.Clear()
        RadGridView1.DataSource = Nothing
        RadGridView1.DataSource = Lineas
    End Sub
End Class
