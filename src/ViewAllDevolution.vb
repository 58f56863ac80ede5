' Shows a business's return records from the Shipper_Dev tables in a Telerik grid. The business id
' is read once when the form is created and passed to both query methods. DataGlobal loads up to
' 20 rows on load and on a menu refresh. FilterData runs the same query narrowed by client name
' and by the two date pickers when Enter is pressed in the search box. The grid's first, hidden
' column holds the shipper number, which the report menu item sends to Form_ContainerReports.
Imports System.Windows.Forms
Imports Telerik.WinControls.UI

Public Class ViewAllDevolution
    ''' <summary>
    ''' Instance field initializers run in declaration order, so this must stay above _Empresa,
    ''' whose initializer uses it.
    ''' </summary>
    Private _data As My_Data = New My_Data

    ''' <summary>
    ''' Evaluated once at construction with an empty criteria string, so the business id is fixed
    ''' for the form's lifetime; the lookup result must convert to an integer or construction fails.
    ''' </summary>
    Private _Empresa As Integer = Convert.ToInt32(_data.Conect.SQLDlookup("b.ID", "Business B", "").ToString())

    ''' <summary>
    ''' Rows are grouped per shipper, date and total, with Quantity_Complete summed; DISTINCT TOP 20
    ''' has no ORDER BY, so the server decides which 20 rows appear.
    ''' </summary>
    Sub DataGlobal(ByVal empresa As Integer)

        Dim TableTemp As New DataTable
        ' NFactura left-pads N_Shipper to 8 digits behind a fixed prefix, e.g. 42 (length 2) gives
        ' '000000'+'42' = '00000042', so '000-001-06-00000042'. Lengths above 8 match no branch
        ' and give NULL. Total uses money style 1, so 1234.5 becomes 'Lps 1,234.50'.
        TableTemp = _data.Conect.SQLDataTable("Select distinct TOP 20 *  from (  SELECT	Q.N_Shipper,Case when LEN(Q.N_Shipper)=1 then '000-001-06-'+CONVERT(varchar(8),RIGHT('0000000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                            when LEN(Q.N_Shipper)=2 then '000-001-06-'+CONVERT(varchar(8),RIGHT('000000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                            when LEN(Q.N_Shipper)=3 then '000-001-06-'+CONVERT(varchar(8),RIGHT('00000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                            when LEN(Q.N_Shipper)=4 then '000-001-06-'+CONVERT(varchar(8),RIGHT('0000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                            when LEN(Q.N_Shipper)=5 then '000-001-06-'+CONVERT(varchar(8),RIGHT('000' + Ltrim(Rtrim(Q.N_Shipper)),8)) 
                                                                                            when LEN(Q.N_Shipper)=6 then '000-001-06-'+CONVERT(varchar(8),RIGHT('00' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                            when LEN(Q.N_Shipper)=7 then '000-001-06-'+CONVERT(varchar(8),RIGHT('0' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                            when LEN(Q.N_Shipper)=8 then '000-001-06-'+CONVERT(varchar(8),Ltrim(Rtrim(Q.N_Shipper)),8) end AS NFactura, 
                                                    Q.Part_Complete AS [Termino Devolucion],
                                                          [Nombre Cliente]=Q.Name, FechaDevolcion=Convert(date,Q.Date_Shipper),
                                                          SUM(Q.Quantity_Complete) AS Cantidad, 
                                                       Total='Lps '+CONVERT(varchar,cast(Sd.Total as money),1)
                                                   FROM  Shipper_Dev AS Q join Shipper_Details_Deev Sd on SD.IdQuotatio=Q.N_Shipper INNER JOIN 
                                                           Employe AS E ON E.Cod_Empleoye = Q.Seller INNER JOIN 
                                                           Part_Definition AS PD ON PD.Cod_Product = Q.Serial_Product 
                                                    where Q.ID_Business=" & empresa & "
                                          GROUP BY Q.N_Shipper,Q.Type_Shipper,Q.Part_Complete, Q.Seller,Q.Status,Q.Name,E.LastName,Q.Discount,Convert(date,Q.Date_Shipper),Sd.Total  )data")

        ' Assigning a new table rebuilds the grid columns, so the hide below must run after every
        ' assignment.
        RadGridView1.DataSource = TableTemp

        ' Column 0 is N_Shipper; it stays in the row so RadMenuItem3_Click can read it from
        ' Cells(0).
        RadGridView1.Columns(0).IsVisible = False

    End Sub
    ''' <summary>
    ''' Wraps the DataGlobal query as a derived table named data, so the outer WHERE can filter on
    ''' its aliased columns.
    ''' </summary>
    Sub FilterData(ByVal empresa As Integer, Optional ByVal nombre As String = "")

        Dim TableTemp As New DataTable

        ' With an empty name only the date range filters the rows.
        If nombre.Length > 0 Then
            ' Turns the name into a clause fragment ending in "and " so it sits directly before
            ' the date condition; quotes are doubled, e.g. O'Neil becomes like '%O''Neil%'.
            nombre = "data.[Nombre Cliente] like '%" & nombre.Replace("'", "''") & "%' and "
        End If

        ' Both dates are sent as yyyy-MM-dd, and BETWEEN on a date column includes both end days;
        ' if the first picker is later than the second, no rows return.
        TableTemp = _data.Conect.SQLDataTable("Select distinct TOP 20 *
                                         from ( 
                                         SELECT	Q.N_Shipper,Case when LEN(Q.N_Shipper)=1 then '000-001-06-'+CONVERT(varchar(8),RIGHT('0000000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                            when LEN(Q.N_Shipper)=2 then '000-001-06-'+CONVERT(varchar(8),RIGHT('000000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                            when LEN(Q.N_Shipper)=3 then '000-001-06-'+CONVERT(varchar(8),RIGHT('00000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                            when LEN(Q.N_Shipper)=4 then '000-001-06-'+CONVERT(varchar(8),RIGHT('0000' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                            when LEN(Q.N_Shipper)=5 then '000-001-06-'+CONVERT(varchar(8),RIGHT('000' + Ltrim(Rtrim(Q.N_Shipper)),8)) 
                                                                                            when LEN(Q.N_Shipper)=6 then '000-001-06-'+CONVERT(varchar(8),RIGHT('00' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                            when LEN(Q.N_Shipper)=7 then '000-001-06-'+CONVERT(varchar(8),RIGHT('0' + Ltrim(Rtrim(Q.N_Shipper)),8))
                                                                                            when LEN(Q.N_Shipper)=8 then '000-001-06-'+CONVERT(varchar(8),Ltrim(Rtrim(Q.N_Shipper)),8) end AS NFactura, 
                                                    Q.Part_Complete AS [Termino Devolucion],
                                                          [Nombre Cliente]=Q.Name, FechaDevolcion=Convert(date,Q.Date_Shipper),
                                                          SUM(Q.Quantity_Complete) AS Cantidad, 
                                                       Total='Lps '+CONVERT(varchar,cast(Sd.Total as money),1)
                                                   FROM  Shipper_Dev AS Q join Shipper_Details_Deev Sd on SD.IdQuotatio=Q.N_Shipper INNER JOIN 
                                                           Employe AS E ON E.Cod_Empleoye = Q.Seller INNER JOIN 
                                                           Part_Definition AS PD ON PD.Cod_Product = Q.Serial_Product 
                                                    where Q.ID_Business=" & empresa & "
                                          GROUP BY Q.N_Shipper,Q.Type_Shipper,Q.Part_Complete, Q.Seller,Q.Status,Q.Name,E.LastName,Q.Discount,Convert(date,Q.Date_Shipper),Sd.Total  )data  
                                         where " & nombre & " data.FechaDevolcion between '" & RadDateTimePicker1.Value.ToString("yyyy-MM-dd") & "' and '" & RadDateTimePicker2.Value.ToString("yyyy-MM-dd") & "'")

        RadGridView1.DataSource = TableTemp

        RadGridView1.Columns(0).IsVisible = False

    End Sub


    Private Sub ViewAllDevolution_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Historial de Devoluciones Generadas"

        DataGlobal(_Empresa)
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        DataGlobal(_Empresa)
    End Sub

    Private Sub txtBuscarFactura_KeyDown(sender As Object, e As Windows.Forms.KeyEventArgs) Handles txtBuscarFactura.KeyDown
        ' KeyData includes modifier keys, so only a plain Enter runs the search, not Shift+Enter.
        If (e.KeyData = Keys.Enter) Then
            FilterData(_Empresa, txtBuscarFactura.Text)

        End If
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        ' With no selected row there is no shipper number to report on.
        If RadGridView1.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' Reads the hidden N_Shipper cell, which throws if it is not numeric, and passes it as
        ' text together with the report name and empty remaining arguments.
        Dim Form_Container As Form_ContainerReports = New Form_ContainerReports(CStr(Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value)), "Devolucion", "", "", "", "", "", "", "")

        Form_Container.Show()

    End Sub
End Class
