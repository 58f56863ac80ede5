' Shows the history of transfer orders within a date range. On load the range is set to the last
' 30 days and LoadData fills the grid. A menu item reruns the same query through FilterLoadData
' using the pickers' dates. Another menu item opens a report for the order in the selected row,
' and a third opens a new-transfer form inside the shared container form. Both queries replace dt
' and rebuild the grid's columns, with the raw order number in column 0 kept hidden.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Web
Imports DevExpress
Imports Telerik.WinControls
Imports Telerik.WinControls.Data
Imports Telerik.WinControls.Themes
Imports Telerik.WinControls.UI
Imports DevExpress.XtraReports.UI
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.XtraPrinting
Public Class LogTransfers
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub
    Dim _data As New My_Data
    Dim dt As New DataTable
    Dim dt1 As New DataTable
    Dim dt2 As New DataTable
    Private _script As String
    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        Dim f As New Add_Transfers("nuevo")
        ' The container is sized to the hosted form before it is shown.
        My.Forms.Container.Width = f.Width
        My.Forms.Container.Height = f.Height
        My.Forms.Container.AbrirControlUserInPanel(f)
        My.Forms.Container.StartPosition = FormStartPosition.CenterScreen
        My.Forms.Container.Show()

    End Sub
    Public Sub LoadData()
        ' Order numbers of length 1 to 4 are left-padded to five characters; for example, 42
        ' becomes '000' + '42' = '00042'. Longer numbers match no case and give NULL. Inner joins
        ' drop orders with no matching business, part or location row. DISTINCT collapses the
        ' lines of one order into one row when they share date and comment. The date test compares
        ' dates only and includes both ends.
        _script = "Select distinct T.Norden,
                        [No Transferencia]=CAST(Case when LEN(T.Norden)=1 then   CONVERT(varchar(8),RIGHT('0000' + Ltrim(Rtrim(T.Norden)),8))
							                 when LEN(T.Norden)=2 then   CONVERT(varchar(8),RIGHT('000' + Ltrim(Rtrim(T.Norden)),8))
							                 when LEN(T.Norden)=3 then   CONVERT(varchar(8),RIGHT('00' + Ltrim(Rtrim(T.Norden)),8))
							                 when LEN(T.Norden)=4 then   CONVERT(varchar(8),RIGHT('0' + Ltrim(Rtrim(T.Norden)),8)) end as varchar(20)),
                        Fecha=FORMAT(T.FechaOrden, 'dd/MM/yyyy, HH:mm:ss'),T.Comentario
                   from TansferenciaOrden T
	                    join Business B
		                    on T.Idbusiness=B.ID
	                    join Part_Definition PD
		                    on T.Codigo=PD.Cod_Product
	                    join Location L
		                    on L.Code=T.Ubicacion
                   where CAST(T.FechaOrden as date) between CAST('" & DateTimePicker1.Value.ToString("yyyy-MM-dd") & "' as date ) and CAST( '" & DateTimePicker2.Value.ToString("yyyy-MM-dd") & "' as date )"

        dt = _data.Conect.SQLDataTable(_script)
        RadGridView1.DataSource = dt
        ' Column 0 holds the raw order number, which the report menu item reads from the current
        ' row.
        RadGridView1.Columns(0).IsVisible = False
    End Sub
    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        FilterLoadData(DateTimePicker1.Value.ToString("yyyy-MM-dd"), DateTimePicker2.Value.ToString("yyyy-MM-dd"))
    End Sub
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Passes the unpadded order number with the report name "OrderTransfer", and leaves the
        ' remaining arguments empty.
        Dim frm As New Form_ContainerReports(CStr(RadGridView1.CurrentRow.Cells(0).Value), "OrderTransfer", "", "", "", "", "", "", "")
        frm.Show()
    End Sub

    Private Sub RadGridView1_CellDoubleClick(sender As Object, e As GridViewCellEventArgs) Handles RadGridView1.CellDoubleClick

    End Sub
    Public Sub FilterLoadData(desde As String, hasta As String)

        ' Same query as LoadData, but each single quote in the given date strings is doubled
        ' before they are embedded in the SQL.
        _script = "Select distinct T.Norden,
                        [No Transferencia]=CAST(Case when LEN(T.Norden)=1 then   CONVERT(varchar(8),RIGHT('0000' + Ltrim(Rtrim(T.Norden)),8))
							                 when LEN(T.Norden)=2 then   CONVERT(varchar(8),RIGHT('000' + Ltrim(Rtrim(T.Norden)),8))
							                 when LEN(T.Norden)=3 then   CONVERT(varchar(8),RIGHT('00' + Ltrim(Rtrim(T.Norden)),8))
							                 when LEN(T.Norden)=4 then   CONVERT(varchar(8),RIGHT('0' + Ltrim(Rtrim(T.Norden)),8)) end as varchar(20)),
                        Fecha=FORMAT(T.FechaOrden, 'dd/MM/yyyy, HH:mm:ss'),T.Comentario
                   from TansferenciaOrden T
	                    join Business B
		                    on T.Idbusiness=B.ID
	                    join Part_Definition PD
		                    on T.Codigo=PD.Cod_Product
	                    join Location L
		                    on L.Code=T.Ubicacion
                    where CAST(T.FechaOrden as date) between CAST('" & Replace(desde, "'", "''") & "' as date ) and CAST( '" & Replace(hasta, "'", "''") & "' as date )"

        dt = _data.Conect.SQLDataTable(_script)
        RadGridView1.DataSource = dt
        ' Only hides column 0 when the returned table produced columns.
        If RadGridView1.Columns.Count > 0 Then RadGridView1.Columns(0).IsVisible = False

    End Sub
    Private Sub LogTransfers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Histórico Ordenes de Transferencias"
        ' Both pickers are set before LoadData, which reads them to build its date filter.
        DateTimePicker2.Value = Date.Now
        DateTimePicker1.Value = Date.Now.AddDays(-30)
        LoadData()
    End Sub

End Class
