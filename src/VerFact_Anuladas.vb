''' <summary>
''' Lists cancelled invoices: on load it sets the title, runs one aggregate query over invoice lines
''' whose status is 'Anulada' and binds the resulting table to the grid.
''' </summary>
Public Class VerFact_Anuladas
    Dim _SQL As New My_Data
    Dim _MSG As New My_Data
    Dim _Result As Boolean
    Private Sub VerFact_Anuladas_Load(sender As Object, e As EventArgs) Handles Me.Load

        Title_Name1.LblTituloVenta.Text = "Listado de Facturas Anuladas"
        Dim DtFact As New DataTable
        ' Inner joins drop any invoice line lacking a matching product, client, employee or part
        ' definition. Because the grouping also uses UNV and IVAQuote, one invoice gives one row
        ' for each distinct price and tax-rate pair. The unit price takes the IVAQuote percentage
        ' off UNV, and tax is that percentage of the subtotal, or zero when the rate is zero.
        ' Type_Shipper 0 shows as 'Cliente Detalle' and any other value as 'Cliente Empresarial'.
        DtFact = _SQL.Conect.SQLDataTable("SELECT         Q.N_Shipper AS NFactura, CASE WHEN Q.Type_Shipper = 0 THEN 'Cliente Detalle' ELSE 'Cliente Empresarial' END AS [Tipo Cotizacion], C.Name AS [Nombre Cliente], Q.Seller AS Vendedor, 
			                                          SUM(Q.Quantity) AS Cantidad, 
			                                          PD.UNV-(PD.UNV* (PD.IVAQuote/100)) AS PrecionUni,
			                                          SUM((Q.Quantity)*(PD.UNV-(PD.UNV* (PD.IVAQuote/100)))) AS Subtotal, 
			                                          case when PD.IVAQuote=0 then 0
					                                        else SUM((Q.Quantity)*(PD.UNV-(PD.UNV* (PD.IVAQuote/100)))) * (PD.IVAQuote/100) end AS Imp,
                                                      SUM((Q.Quantity)*(PD.UNV-(PD.UNV* (PD.IVAQuote/100)))) + 
			                                           (case when PD.IVAQuote=0 then 0
					                                        else SUM((Q.Quantity)*(PD.UNV-(PD.UNV* (PD.IVAQuote/100)))) * (PD.IVAQuote/100) end ) AS Total
                                        FROM            Shipper AS Q INNER JOIN
                                                                 Object AS O ON Q.Serial_Product = O.Serial INNER JOIN
                                                                 Cliente AS C ON C.Cod_Client = Q.ID_Client INNER JOIN
                                                                 Employe AS E ON E.Cod_Empleoye = Q.Seller INNER JOIN
                                                                 Part_Definition AS PD ON PD.Cod_Product = O.Serial
                                        where Q.status ='Anulada'
                                        GROUP BY Q.N_Shipper, Q.Type_Shipper, C.Name, Q.Seller, PD.UNV,PD.IVAQuote")
        RadGridView1.DataSource = DtFact
    End Sub
End Class
