''' <summary>
''' The title bar, print-quote menu and read-only grid are built in the designer part.
''' The grid lists the supplier quotations; "Imprimir Cotizacion" prints the current one.
''' </summary>
Public Class ListViewShipper

    Private Sub ListViewShipper_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Cotizaciones de Proveedores"
        RadGridView1.BringToFront() ' docked last, the grid fills the room below the menu
        RadGridView1.DataSource = New DsConectionTableAdapters.Cotizacion_ProveedorTableAdapter().GetData()
    End Sub

    Private Sub RadMenuButtonItem1_Click(sender As Object, e As EventArgs) Handles RadMenuButtonItem1.Click
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        RportViwer.NameParameter1 = CStr(RadGridView1.CurrentRow.Cells("NCotizacion").Value)
        RportViwer.NameReport = "Quotation_Purchase"
        RportViwer.Show()
    End Sub
End Class
