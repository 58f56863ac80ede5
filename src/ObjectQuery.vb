
''' <summary>
''' Stock view opened by PreviewDatavb("VerInventario"): Object quantities by product and location
''' for the company chosen there, filtered by product code or description and by location.
''' </summary>
Partial Public Class ObjectQuery
    Private _SQL As New My_Data

    Private Sub ObjectQuery_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Consulta de Inventario"
        Ubicacion.DisplayMember = "Description"
        Ubicacion.ValueMember = "Code"
        ' The first row, Code='' shown as 'Todas', stands for all locations. Listar tests @p2=''
        ' for it.
        Ubicacion.DataSource = _SQL.Conect.Consultar("Select Code='',Description='Todas' union all Select Code,Description from Location where IDBusiness=@p0", Empresa())
        Listar()
    End Sub

    Private Function Empresa() As Integer
        Dim Id As Integer
        ' The IdEmpresa setting is used when it is numeric. Otherwise the first Business ID the
        ' server returns is used. With no Business rows, SQLDlookup gives Nothing and
        ' Convert.ToInt32 turns that into 0.
        If Not Integer.TryParse(My.Settings.IdEmpresa, Id) Then Id = Convert.ToInt32(_SQL.Conect.SQLDlookup("b.ID", "Business B", ""))
        Return Id
    End Function

    Private Sub Listar()
        ' A row belongs to the company through Object's idbusiness, or else the product's, and it
        ' counts for any company when both are NULL. The search text is wrapped in % on both
        ' sides. Results are ordered by product name and then location.
        RadGridView1.DataSource = _SQL.Conect.Consultar("Select Codigo=O.Part,Producto=isnull(PD.Description,O.Description),Ubicacion=O.Location,Cantidad=sum(O.Quantity)
                                            from Object O left join Part_Definition PD on PD.Cod_Product=O.Part
                                            where isnull(O.idbusiness,isnull(PD.IDBusiness,@p0))=@p0 and (O.Part like @p1 or PD.Description like @p1) and (@p2='' or O.Location=@p2)
                                            group by O.Part,isnull(PD.Description,O.Description),O.Location order by 2,3", Empresa(), "%" & RadTextBox1.Text.Trim & "%", Convert.ToString(Ubicacion.SelectedValue))
    End Sub

    Private Sub RadTextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles RadTextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then Listar()
    End Sub

    Private Sub Ubicacion_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles Ubicacion.SelectionChangeCommitted
        Listar()
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Listar()
    End Sub

End Class
