' Lists transfer orders still awaiting confirmation within a date range and lets the user open one
' for editing or as a report. On load the range is set to the last 30 days and the grid is filled,
' and the menu item re-runs the query with the pickers' current dates. The grid's first column
' holds the raw order number; it is hidden but read by both the double-click and the report
' actions.
Imports Telerik.WinControls.UI

Public Class Transferencias_Proceso
    Dim _data As New My_Data
    Dim dt As New DataTable
    Dim dt1 As New DataTable
    Dim dt2 As New DataTable
    Dim _script As String
    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        LoadData(RadDateTimePicker4.Value.ToShortDateString, RadDateTimePicker3.Value.ToShortDateString)
    End Sub

    Private Sub RadGridView1_CellDoubleClick(sender As Object, e As GridViewCellEventArgs) Handles RadGridView1.CellDoubleClick
        ' The hidden order number is converted to an integer and passed as text to the edit
        ' control, and the host window is sized to that control before showing.
        Dim AddTransfers As New Add_Transfers(CStr(Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value)))
        DisplayWindows.Width = AddTransfers.Width
        DisplayWindows.Height = AddTransfers.Height
        DisplayWindows.AbrirControlUserInPanel(AddTransfers)
        DisplayWindows.Show()
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        ' A selected row is required; the report gets the order number and the "OrderTransfer"
        ' key, with the remaining arguments blank.
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim frm As New Form_ContainerReports(CStr(RadGridView1.CurrentRow.Cells(0).Value), "OrderTransfer", "", "", "", "", "", "", "")
        frm.Show()
    End Sub

    Sub LoadData(ByVal desde As String, ByVal hasta As String)
        ' Dates come from the pickers as yyyy-MM-dd, not from desde and hasta. Only status 0
        ' matches, since NULL becomes 1. Numbers pad to five digits, so 7 gives 00007; lengths
        ' above four give NULL.
        _script = "Select   distinct T.Norden,
                            [# Transferencia]=CAST(Case when LEN(T.Norden)=1 then   CONVERT(varchar(8),RIGHT('0000' + Ltrim(Rtrim(T.Norden)),8))
							                            when LEN(T.Norden)=2 then   CONVERT(varchar(8),RIGHT('000' + Ltrim(Rtrim(T.Norden)),8))
							                            when LEN(T.Norden)=3 then   CONVERT(varchar(8),RIGHT('00' + Ltrim(Rtrim(T.Norden)),8))
							                            when LEN(T.Norden)=4 then   CONVERT(varchar(8),RIGHT('0' + Ltrim(Rtrim(T.Norden)),8)) end as varchar(20)),
                            Fecha=T.FechaOrden,Comentario=T.Comentario,Empresa=B.ShortName
                   from TansferenciaOrden T
	                    join Business B
		                    on T.Idbusiness=B.ID and isnull(T.Status_Transfer,1)=0
	                    join Part_Definition PD
		                    on T.Codigo=PD.Cod_Product
	                    join Location L
		                    on L.Code=T.Ubicacion
                   where CAST(T.FechaOrden as date) between CAST('" & RadDateTimePicker4.Value.ToString("yyyy-MM-dd") & "' as date) and CAST('" & RadDateTimePicker3.Value.ToString("yyyy-MM-dd") & "' as date)"
        dt = _data.Conect.SQLDataTable(_script)
        RadGridView1.DataSource = dt
        ' Only the padded number stays visible.
        RadGridView1.Columns(0).IsVisible = False
    End Sub

    Private Sub Transferencias_Proceso_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Transferencias Por Confirmar"
        RadDateTimePicker3.Value = DateTime.Now
        RadDateTimePicker4.Value = DateTime.Now.AddDays(-30)
        LoadData(RadDateTimePicker4.Value.ToString("yyyy-MM-dd"), RadDateTimePicker3.Value.ToString("yyyy-MM-dd"))
    End Sub
End Class
