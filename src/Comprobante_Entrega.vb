' Records delivery receipts against purchase orders and opens their report. On load it fills the
' date, the seller and purchase-order lists (each headed by a "Seleccione" placeholder row), the
' next receipt number from Parameters and the grid. Saving validates the fields, inserts a
' delivery_Receipt row, then clears the inputs and advances the stored receipt counter. Printing
' opens the report viewer only when receipts exist for the chosen order.
Imports MIBENIA.DsConection
Imports MIBENIA.DsConectionTableAdapters


Public Class Comprobante_Entrega
    Dim Ingreso As Boolean
    Dim MSG As New My_Data
    Dim SQL As New My_Data
    Dim _SQLFecha As New My_Data
    Dim dtSeller As New DataTable
    Dim dtOrdenCompra As New DataTable

    Private Sub LoadData()
        ' Style 101 formats the server date as mm/dd/yyyy, and distinct collapses the all_columns
        ' rows to a single value.
        Fecha.Text = SQL.Conect.SQLDlookup("distinct CONVERT(varchar (10),Getdate(),101)", "sys.all_columns", "")
        ' The placeholder row with code 0 comes first, so the save handler can reject it by its
        ' display text.
        dtSeller = SQL.Conect.SQLDataTable("Select Cod_Empleoye=0,Name='Seleccione' union all select Cod_Empleoye,Name=Name+' '+ LastName from Employe where Status=0")
        Me.Vendedor.DisplayMember = "Name"
        Me.Vendedor.ValueMember = "Cod_Empleoye"
        Me.Vendedor.DataSource = dtSeller

        dtOrdenCompra = SQL.Conect.SQLDataTable("Select Purchase_Code='Seleccione' union all Select distinct Purchase_Code from Purchase_Header")
        Me.OrdenCompra.DisplayMember = "Purchase_Code"
        Me.OrdenCompra.ValueMember = "Purchase_Code"
        Me.OrdenCompra.DataSource = dtOrdenCompra
        ' When ID_Delivery is null, the lookup falls back to the literal constant as the starting
        ' receipt number.
        Entrega.Text = SQL.Conect.SQLDlookup("Isnull(ID_Delivery,2016001)", "Parameters", "")
        Dim dt As New DsConectionTableAdapters.Comprobante_EntregaTableAdapter
        Me.RadGridView1.DataSource = dt.GetDataDataCompEntrega()
    End Sub
    Private Sub Comprobante_Entrega_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadData()
    End Sub
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Try
            If Me.OrdenCompra.Text = "Seleccione" Then
                MSG.SetMessage("Debe Seleccionar Orden Compra Valida", True, "POSTrax")
                Exit Sub
            End If

            If Me.Nombre.Text.Length = 0 Then
                MSG.SetMessage("Debe Ingresar Datos Validos", True, "POSTrax")
                Exit Sub
            End If

            If Me.Vendedor.Text = "Seleccione" Then
                MSG.SetMessage("Debe Seleccionar Vendedor Valido", True, "POSTrax")
                Exit Sub
            End If

            If Me.Direccion.Text.Length = 0 Then
                MSG.SetMessage("Debe Ingresar Datos Validos", True, "POSTrax")
                Exit Sub
            End If

            If Me.Atencion.Text.Length = 0 Then
                MSG.SetMessage("Debe Ingresar Datos Validos", True, "POSTrax")
                Exit Sub
            End If

            ' Numeric values pass through SqlNumero, so only integer text reaches the statement,
            ' and single quotes in the text fields are doubled. A purchase code that is not an
            ' integer makes SqlNumero throw, and the Catch below reports it.
            Ingreso = SQL.Conect.SQLCommand("Insert into delivery_Receipt (Id_delivery,Nombre,Purchase_code,Atencion,Address,Seller)  values (" & _
                            SqlNumero(Entrega.Text) & "," & "'" & Me.Nombre.Text.ToString.Replace("'", "''") & "'," & SqlNumero(Me.OrdenCompra.SelectedValue) & "," & "'" & Me.Atencion.Text.ToString.Replace("'", "''") & "','" & Me.Direccion.Text.ToString.Replace("'", "''") & "'," & SqlNumero(Me.Vendedor.SelectedValue) & ")")
            If Ingreso Then
                MSG.SetMessage("Numero de Orden de Compra, Asignado Correctamente Proceder a Generar", True, "POSTrax")
                Clear()
                ' The counter advances only after a successful insert. VB adds the text
                ' numerically, so "2016001" + 1 gives 2016002, which is then written back to
                ' Parameters.
                Entrega.Text = Entrega.Text + 1
                SQL.Conect.SQLCommand("Update Parameters set ID_Delivery=" + SqlNumero(Entrega.Text) + " ")
            End If
        Catch ex As Exception
            MSG.SetMessage("No se pudo guardar el comprobante: " & ex.Message, True, "POSTrax")
        End Try

    End Sub

    ''' <summary>
    ''' Formats the value with the invariant culture, trims it, and round-trips it through Long. For
    ''' example, " 42 " becomes "42", while decimals or letters throw a FormatException.
    ''' </summary>
    Private Function SqlNumero(valor As Object) As String
        Dim texto As String = Convert.ToString(valor, System.Globalization.CultureInfo.InvariantCulture).Trim()
        Return Long.Parse(texto, System.Globalization.NumberStyles.Integer, System.Globalization.CultureInfo.InvariantCulture).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub Clear()
        Me.Nombre.Text = ""
        Me.Direccion.Text = ""
        Me.Atencion.Text = ""
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        Try
            Dim dt As New DataTable
            ' The query result is used only to check whether any receipt rows exist for this
            ' order.
            dt = SQL.Conect.SQLDataTable("Select * from delivery_Receipt where Purchase_code='" + Me.OrdenCompra.Text.Replace("'", "''") + "' ")
            If dt.Rows.Count > 0 Then
                ' The parameter and report name must be set before Show, because the viewer reads
                ' them from its shared members.
                RportViwer.NameParameter1 = Me.OrdenCompra.Text
                RportViwer.NameReport = "Comprobante_Entrega"
                RportViwer.Show()

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        FormGeneral_.Show()
    End Sub
End Class
