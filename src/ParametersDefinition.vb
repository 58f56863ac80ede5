''' <summary>
''' Shows the Parameters table in a grid and writes each edited cell straight back to the database.
''' LoadData binds a fresh query result while Cargando is raised so the change handler ignores the
''' rebinding. A successful update shows a message and queues a reload.
''' </summary>
Public Class ParametersDefinition
    Dim MSG As New My_Data
    Dim SQL As New My_Data
    Dim ingreso As Boolean
    Dim dt As New DataTable
    Dim Cargando As Boolean
    Private Sub LoadData()
        dt = SQL.Conect.SQLDataTable("Select SerialM,Cod_Client,N_Quotation,N_Shipper,Cod_Empleoye,Purchase_Code,ID_Delivery,IDBussines,N_Credito,N_Debito,DescuentoMayorEdad from Parameters")
        ' Mono's grid commits the current cell again when it is rebound, which raises CellValueChanged.
        Cargando = True
        DataGridView1.DataSource = dt
        Cargando = False
    End Sub
    Private Sub ParametersDefinition_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Parametros internos"
        LoadData()
    End Sub

    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        If Cargando Then Return
        ' The column name comes from the bound grid column, and the value is converted to text
        ' with quotes doubled, so O'Neil is sent as 'O''Neil'. With no WHERE clause, the new value
        ' is written to that column in every row.
        ingreso = SQL.Conect.SQLCommand("Update Parameters Set " & DataGridView1.Columns(e.ColumnIndex).Name & "='" & Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value).Replace("'", "''") & "'")
        If ingreso Then
            MsgBox("Parametro actualizado correctamente", MsgBoxStyle.Information, "POSTrax")
            ' Rebinding shows the values as they are now stored; it runs after the grid finishes its commit.
            Me.BeginInvoke(New MethodInvoker(AddressOf LoadData))
        End If
    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Only formatting and preferred-size errors are silenced; errors from any other context
        ' keep the grid's default handling.
        If e.Context = DataGridViewDataErrorContexts.Formatting Or e.Context = DataGridViewDataErrorContexts.PreferredSize Then e.ThrowException = False
    End Sub
End Class
