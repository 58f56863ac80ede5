' Shows one client's account statement: on load it passes Cod_Client to Detalle_Cuenta1, then
' fills a grid with per-shipment totals, and a menu item passes the same code to RportViwer.
' Cod_Client must be set before the form loads, since both the query and the report use it.
Imports SQLOperations
Imports Telerik.WinControls.UI
Public Class Estado_Cuenta
    '//////////////////////////////////////////////////////////
    'Variables Generales
    Public Cod_Client As String 'Codigo del Cliente
    '//////////////////////////////////////////////////////////
    Dim _SQL As New My_Data
    '//////////////////////////////////////////////////////////
    Private Sub Estado_Cuenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Detalle_Cuenta1.Operation(Cod_Client)
        Load_Grid()
    End Sub
    Private Sub Load_Grid()
        Dim Tbl As New DataTable
        ' UNV is treated as tax-inclusive: net is UNV/1.15 and tax is 15% of net, each summed
        ' separately; e.g. UNV 115, quantity 2 gives 200 + 30 = 230. Doubling quotes keeps the
        ' client code a literal; style 102 groups rows by shipment and day.
        Tbl = _SQL.Conect.SQLDataTable("Select N_Shipper,[Fecha Factura]=CONVERT(char(10),s.Date_Shipper,102)," +
                                       "Quantity=Sum(S.Quantity), " +
                                       " Total = Round(Sum(((PD.UNV / 1.15) * S.Quantity) * 0.15), 0.5) + Round(Sum((S.Quantity * PD.UNV) / 1.15), 0.5) " +
                                       " from Shipper S " +
                                       " join Object O   on O.Serial=S.Serial_Product " +
                                       " join Part_Definition PD	  on PD.Cod_Product=O.Part " +
                                       " where S.ID_Client='" + Replace(Cod_Client, "'", "''") + "' " +
                                       " group by N_Shipper,CONVERT(char(10),s.Date_Shipper,102)")

        ' With no rows the grid keeps whatever it showed before.
        If Tbl.Rows.Count > 0 Then
            RadGridView1.DataSource = Tbl
        End If

    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        ' RportViwer has no case for "Estado_Cuenta_Cliente" (and there is no such .rpt): the viewer
        ' opens empty, with no report and no message.
        RportViwer.NameParameter1 = Cod_Client
        ' Both properties are set before Show so the viewer opens with this client's code.
        RportViwer.NameReport = "Estado_Cuenta_Cliente"
        RportViwer.Show()
    End Sub
End Class
