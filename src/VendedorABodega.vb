Partial Public Class VendedorABodega
    Dim _SQL As New My_Data
    ''' <summary>
    ''' The employee whose sales warehouse is assigned. It is given to the constructor.
    ''' </summary>
    Dim _CodEmpleado As Integer

    Public Sub New(ByVal codEmpleado As Integer)
        InitializeComponent()
        _CodEmpleado = codEmpleado
    End Sub


    Private Sub VendedorABodega_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Asignar Bodega de Venta"
        lblVendedor.Text = _CodEmpleado & " - " & _SQL.Conect.Consultar("select Name+' '+LastName from Employe where Cod_Empleoye=@p0", _CodEmpleado).Rows(0)(0).ToString
        ComboBox1.DisplayMember = "ShortName"
        ComboBox1.ValueMember = "ID"
        ' All companies are listed, not just those in AccesoEmpresa.
        ComboBox1.DataSource = _SQL.Conect.SQLDataTable("select ID,ShortName from Business")
        LoadAsignacion()
    End Sub

    ' The warehouse the sales screens read: bodegaventa.Locacion for the seller and the company.
    Private Sub LoadAsignacion()
        ' The left join keeps assignments whose location code no longer exists, with an empty
        ' description.
        RadGridView1.DataSource = _SQL.Conect.Consultar("select Empresa=B.ShortName,Bodega=BV.Locacion,Descripcion=L.Description
                                         from bodegaventa BV join Business B on BV.empresa=B.ID
                                             left join Location L on L.Code=BV.Locacion and L.IDBusiness=BV.empresa
                                         where BV.users=@p0", _CodEmpleado)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' While binding is in progress, SelectedValue can be a DataRowView, and those calls are
        ' skipped.
        If ComboBox1.SelectedValue Is Nothing OrElse TypeOf ComboBox1.SelectedValue Is DataRowView Then Return
        ComboBox2.DisplayMember = "Nombre"
        ComboBox2.ValueMember = "Code"
        ComboBox2.DataSource = _SQL.Conect.Consultar("select Code,Nombre=Code+' '+Description from Location where IDBusiness=@p0 order by Code", ComboBox1.SelectedValue)
        Dim Actual = _SQL.Conect.Consultar("select Locacion from bodegaventa where users=@p0 and empresa=@p1", _CodEmpleado, ComboBox1.SelectedValue)
        ' Preselects the warehouse already assigned for this seller and company, if any.
        If Actual.Rows.Count > 0 Then ComboBox2.SelectedValue = Actual.Rows(0)(0).ToString
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        If ComboBox1.SelectedValue Is Nothing OrElse ComboBox2.SelectedValue Is Nothing Then
            MsgBox("Seleccione empresa y bodega", MsgBoxStyle.Information, "POSTrax")
            Return
        End If
        ' Delete then insert replaces the assignment, so this screen keeps one row per seller and
        ' company.
        _SQL.Conect.Consultar("delete from bodegaventa where users=@p0 and empresa=@p1
               insert into bodegaventa (users,empresa,Locacion) values (@p0,@p1,@p2)", _CodEmpleado, ComboBox1.SelectedValue, ComboBox2.SelectedValue)
        LoadAsignacion()
        MsgBox("Bodega asignada correctamente", MsgBoxStyle.Information, "POSTrax")
    End Sub
End Class
