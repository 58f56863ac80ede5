' A product search dialog: it loads the active products of one business into a grid, lets the user
' narrow them by description, and hands the chosen product code back to the screen named by the
' origin string. The constructor stores the client, business, mode flag and origin. Load then
' fills the grid through DataGrid, and pressing Enter in the search box reruns the query through
' FilterData. Both queries replace the rows of Table1 in DataSet1, which the grid shows. A
' double-click or the first menu item passes the focused row's code to
' FunctionGetValueDoble_or_Click, which stores it for the caller and closes the dialog with OK.
Imports Telerik.WinControls.UI
Imports System.Web.UI.WebControls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls

Public Class BuscarProducto
    Dim _data As New My_Data
    Dim dt As New DataTable
    Dim dt1 As New DataTable
    Dim dt2 As New DataTable
    Dim dt3 As New DataTable
    Dim _idCliente As Integer
    ''' <summary>
    ''' Zero gives the plain product list; any other value gives the wholesale layout for
    ''' _idCliente.
    ''' </summary>
    Dim _Marca As Integer
    Dim _Empresa As Integer
    ''' <summary>
    ''' Set by the caller; FunctionGetValueDoble_or_Click compares it with fixed strings to decide
    ''' where the picked code goes.
    ''' </summary>
    Dim _origen As String
    Dim _script As String

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Dim Cod As String
        ' Reads the focused row's code, then sends the same code on as text, exactly as a
        ' double-click would.
        Cod = Convert.ToInt32(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colCodigo))
        FunctionGetValueDoble_or_Click(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colCodigo).ToString())
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        ' KeyData includes modifier keys, so only Enter pressed alone starts a search.
        If e.KeyData = Keys.Enter Then
            FilterData(TextBox1.Text.ToString)
        End If
    End Sub

    Sub FunctionGetValueDoble_or_Click(Codigo As String)
        ' Each origin writes the code to a different place. An origin not listed here stores
        ' nothing but still closes with OK.
        If _origen = "Cotizacion" Or _origen = "Devolucion" Then
            ' The code goes to the quotation screen that is open, or to the default instance.
            Dim Quotes As Contenedor_Create_Quotation_New = If(Application.OpenForms.OfType(Of Contenedor_Create_Quotation_New).FirstOrDefault, Contenedor_Create_Quotation_New)
            Quotes.RadTextBox2.Text = Codigo
            Quotes.RadTextBox2.Focus()
            Quotes.RadTextBox2.Refresh()

        ElseIf _origen = "Productos" Then
            ' For these origins the code is left in a field reached through the calling form's
            ' class name.
            View_Product._codigoProducto = Codigo

        ElseIf _origen = "Recibo" Then
            Receiving_Production._codigoProducto = Codigo

        ElseIf _origen = "Mayorista" Then
            AddDetailMayoreo._codigoProducto = Codigo

        ElseIf _origen = "Transferencia" Then
            Add_Transfers._codigoProducto = Codigo

        End If

        ' OK tells the screen that opened this dialog that a code was picked.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub RadGridView1_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub RadGridView1_RowFormatting(sender As Object, e As RowFormattingEventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        ' Double-clicking the blank separator row of the wholesale layout passes "0" as the code.
        FunctionGetValueDoble_or_Click(GridView1.GetFocusedRowCellValue(colCodigo).ToString())
    End Sub

    Private Sub GridView1_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle
        Dim view As GridView = TryCast(sender, GridView)
        ' Negative row handles belong to special rows such as group rows, so only data rows are
        ' styled. Wholesale rows get a light cyan background, while the blank separator and
        ' Detalle rows keep the default.
        If e.RowHandle >= 0 Then
            ' Se hace esto para no declarar variables para cada columna, los RowHandle son los índices de las filas para preparar la consulta con las columnas que se estan pintando
            ' Obtenemos el valor de la columna, solo string aqui para prevenir el error
            Dim category As String = GridView1.GetRowCellDisplayText(e.RowHandle, Me.colDato)
            If category = "Mayorista" Then
                e.Appearance.BackColor = Color.LightCyan
            End If
        End If
    End Sub

    Public Sub New(TipoCliente As Integer, IdEmpresa As Integer, Marca As Integer, origen As String)
        InitializeComponent()
        ' TipoCliente is stored as the client id that filters the PartClientMayoreo rows.
        _idCliente = Convert.ToInt32(TipoCliente)
        _Empresa = IdEmpresa
        _Marca = Marca
        _origen = origen
    End Sub

    Sub DataGrid()
        ' With _Marca = 0 the list holds every active product of _Empresa with its stock, price
        ' and tax. Otherwise the result stacks three parts: the client's wholesale items tagged
        ' Mayorista, one blank row with code 0 as a separator, then every active product tagged
        ' Detalle, so a product can appear twice. Stock comes from dbo.VerInventario_Venta for the
        ' user chosen on Form1, with single quotes doubled so the value stays inside its literal.
        If _Marca = 0 Then
            _script = "Select Codigo=cast(Cod_Product as int),Producto=Description,[Inventario]=isnull(dbo.VerInventario_Venta(Cod_Product,IDBusiness,'" & Replace(Form1.CboUsuario.SelectedValue.ToString, "'", "''") & "'),0),[Venta]=UNV,IVA=IVAQuote
                       from Part_Definition
                       where Status=1 and IDBusiness=" & _Empresa
        Else
            ' In a UNION ALL the column names come from the first select, so the [Precio Venta]
            ' alias of the separator still lands in the Venta column.
            _script = "Select Codigo=PM.Cod_Product,Producto=PD.Description,[Inventario]=isnull(dbo.VerInventario_Venta(PD.Cod_Product,PD.IDBusiness,'" & Replace(Form1.CboUsuario.SelectedValue.ToString, "'", "''") & "'),0),[Venta]=PM.UNV,IVA=PM.IVAQuote,Dato='Mayorista'
                       from PartClientMayoreo PM
	                       join Part_Definition PD
		                       on PM.Cod_Product=PD.Cod_Product
                       where PD.Status=1 and PM.idBusiness= " & _Empresa & "
	                       and PM.idCliente=" & _idCliente & " 
                       union all
                       Select Codigo=0,Producto='',[Inventario]='',[Precio Venta]=0,IVA=0,Dato=''
                       union all
                       Select Codigo=PD.Cod_Product,Producto=PD.Description,[Inventario]=isnull(dbo.VerInventario_Venta(PD.Cod_Product,PD.IDBusiness,'" & Replace(Form1.CboUsuario.SelectedValue.ToString, "'", "''") & "'),0),[Venta]=PD.UNV,IVA=PD.IVAQuote,Dato='Detalle'
                       from Part_Definition PD
                       where PD.Status=1 and PD.idBusiness=" & _Empresa
        End If

        ' Clear then Merge keeps the same table object bound to the grid while swapping its rows.
        ' Without Clear, old rows could stay beside the new ones.
        dt = _data.Conect.SQLDataTable(_script)
        DataSet1.Tables("Table1").Clear()
        DataSet1.Tables("Table1").Merge(dt)
    End Sub

    Sub FilterData(ByVal SearchData As String)
        ' Doubling single quotes keeps the search text inside the LIKE literal. An empty search
        ' gives '%%', which matches every non-null description.
        SearchData = Replace(SearchData, "'", "''")

        If _Marca = 0 Then
            _script = "Select Codigo=cast(Cod_Product as int),Producto=Description,[Inventario]=isnull(dbo.VerInventario_Venta(Cod_Product,IDBusiness,'" & Replace(Form1.CboUsuario.SelectedValue.ToString, "'", "''") & "'),0),[Venta]=UNV,IVA=IVAQuote
                       from Part_Definition
                       where Status=1 and Description like '%" & SearchData & "%' and IDBusiness=" & _Empresa
        Else
            ' The search applies to both the wholesale part and the Detalle part, and the
            ' separator row is returned in this mode whatever the search text.
            _script = "Select Codigo=PM.Cod_Product,Producto=PD.Description,[Inventario]=isnull(dbo.VerInventario_Venta(PM.Cod_Product,PM.IDBusiness,'" & Replace(Form1.CboUsuario.SelectedValue.ToString, "'", "''") & "'),0),[Venta]=PM.UNV,IVA=PM.IVAQuote,Dato='Mayorista'
                       from PartClientMayoreo PM
	                       join Part_Definition PD
		                       on PM.Cod_Product=PD.Cod_Product
                       where PM.idBusiness= " & _Empresa & " and PD.Description like '%" & SearchData & "%'
	                       and PM.idCliente=" & _idCliente & " 
                       union all
                       Select Codigo=0,Producto='',[Inventario]='',[Precio Venta]=0,IVA=0,Dato=''
                       union all
                       Select Codigo=PD.Cod_Product,Producto=PD.Description,[Inventario]=isnull(dbo.VerInventario_Venta(PD.Cod_Product,PD.IDBusiness,'" & Replace(Form1.CboUsuario.SelectedValue.ToString, "'", "''") & "'),0),[Precio Venta]=PD.UNV,IVA=PD.IVAQuote,Dato='Detalle'
                       from Part_Definition PD
                       where PD.Status=1 and PD.idBusiness=" & _Empresa & " and PD.Description like '%" & SearchData & "%'"
        End If

        dt = _data.Conect.SQLDataTable(_script)
        DataSet1.Tables("Table1").Clear()
        DataSet1.Tables("Table1").Merge(dt)
    End Sub

    Private Sub BuscarProducto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Listado de Productos"

        ' The grid is filled once on load, without a description filter.
        DataGrid()
    End Sub

    Private Sub RadGridView1_CellFormatting(sender As Object, e As CellFormattingEventArgs)
        ' For Telerik grid cells of the Dato column, a single-colour fill has to be switched on
        ' before the beige back colour shows.
        If TypeOf (e.CellElement.ColumnInfo) Is GridViewDataColumn Then
            If CType(e.CellElement.ColumnInfo, GridViewDataColumn).FieldName = "Dato" Then
                CType(e.CellElement, LightVisualElement).DrawFill = True
                CType(e.CellElement, LightVisualElement).NumberOfColors = 1
                e.CellElement.BackColor = Color.Beige
            End If
        End If
    End Sub
End Class
