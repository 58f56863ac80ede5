Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports MIBENIA.DsConectionTableAdapters

''' <summary>
''' Report window: shows the report called NameReport in the preview. Parameter is the document
''' number; Parameter3..Parameter7 are the dates, company, seller, location or client the caller
''' passes (see the callers), dates as short date strings of the current culture.
''' </summary>
Public Class Form_ContainerReports
    ''' <summary>
    ''' Used only for its connection string, in Procedimiento.
    ''' </summary>
    Dim _data As New My_Data

    Public Sub New(ByVal Parameter As String, ByVal NameReport As String, ByVal Parameter3 As String, ByVal Parameter4 As String, ByVal Parameter5 As String, ByVal Parameter6 As String, ByVal Parameter7 As String, ByVal Parameter8 As String, ByVal Parameter9 As String)
        InitializeComponent()
        Me.Text = "Reporte " & NameReport
        Try
            ' A conversion or database error is caught and shown, and the window is left with an
            ' empty viewer. An unknown report name also yields no document.
            DocumentViewer1.DocumentSource = Reporte(Parameter, NameReport, Parameter3, Parameter4, Parameter5, Parameter6, Parameter7)
        Catch ex As Exception
            MsgBox("Ocurrio el siguiente error: " & ex.Message, MsgBoxStyle.Exclamation, "POSTrax")
        End Try
    End Sub

    Private Function Reporte(p1 As String, name As String, p3 As String, p4 As String, p5 As String, p6 As String, p7 As String) As XtraReport
        Select Case name
            Case "Cotizacion" : Return New XtraFact_Cotizacio(p1)
            Case "FDetalle" : Return New XtraFact_Detalle(p1)
            Case "VentaContado" : Return New XtraVentaContado(p3, p4, p5)
            Case "FMayorista" : Return Datos(New SP_GenerateShipperTableAdapter().GetDataViewShipper(CInt(p1)), "Factura", p1)
            Case "TopVentas", "Ventas_Productos"
                ' Both names use the same procedure. The third argument is 1 for TopVentas and 0
                ' for Ventas_Productos, and the end date is widened by Hasta.
                Return Datos(New SP_ProductosMasVendidosTableAdapter().GetData(CDate(p3), Hasta(p4), If(name = "TopVentas", 1, 0)), "Desde", p3, "Hasta", p4)
            Case "Ventas_Cliente" : Return Datos(New YearToDateTableAdapter().GetData(CDate(p3), Hasta(p4)), "Desde", p3, "Hasta", p4)
            ' This report takes its dates as yyyy-MM-dd text, and its end date is not widened by
            ' Hasta.
            Case "FacturaContable" : Return Datos(New General_Report_AdmonTableAdapter().GetData(CDate(p3).ToString("yyyy-MM-dd"), CDate(p4).ToString("yyyy-MM-dd")), "Desde", p3, "Hasta", p4)
            Case "VentaSemanal" : Return Datos(New ComparativoMensualTableAdapter().GetDataComparativoMensual(CDate(p3), Hasta(p4)), "Desde", p3, "Hasta", p4)
            Case "CostoDetalle" : Return Datos(New Inventario_GeneralTableAdapter().GetData(), "Empresa", p3)
            Case "Catalago" : Return Datos(New Part_DefinitionTableAdapter().GetData(), "Empresa", p3)
            ' Procedure arguments are given as name/value pairs. CInt and CDate here set the SQL
            ' types that AddWithValue infers.
            Case "Cierre" : Return Datos(Procedimiento("SP_Cierre", "@ncaja", CInt(p1)), "Caja", p1)
            Case "OrderTransfer" : Return Datos(Procedimiento("SP_OrderTransfer", "@Norden", CInt(p1)), "Orden", p1)
            Case "Devolucion" : Return Datos(Procedimiento("SP_Devolucion", "@NShipper", CInt(p1)), "Devolucion", p1)
            Case "FProforma" : Return Datos(Procedimiento("SP_FProforma", "@NProforma", CInt(p1)), "Proforma", p1)
            Case "VentaXemple"
                Return Datos(Procedimiento("SP_VentaXemple", "@Todo", CInt(p3), "@Vendedor", p4, "@FInicial", CDate(p5), "@FFinal", CDate(p6), "@Empresa", CInt(p7)),
                             "Vendedor", If(p3 = "1", "Todos", p4), "Desde", p5, "Hasta", p6, "Empresa", p7)
            Case "CuentaXCobrar" : Return Datos(Procedimiento("SP_CuentaXCobrar", "@FInicial", CDate(p3), "@FFinal", CDate(p4), "@Empresa", CInt(p5)), "Desde", p3, "Hasta", p4, "Empresa", p5)
            Case "IngresoInventario"
                Return Datos(Procedimiento("SP_IngresoInventario", "@FInicial", CDate(p3), "@FFinal", CDate(p4), "@Empresa", CInt(p5), "@Location", p6),
                             "Desde", p3, "Hasta", p4, "Empresa", p5, "Ubicacion", p6)
            Case "CostoMayoreo" : Return Datos(Procedimiento("SP_CostoMayoreo", "@Empresa", CInt(p3), "@Cliente", CInt(p4)), "Empresa", p3, "Cliente", p4)
            Case "InvXUbicacion" : Return Datos(Procedimiento("SP_InvXUbicacion", "@Empresa", CInt(p3), "@Location", p4), "Empresa", p3, "Ubicacion", p4)
        End Select
        ' Reached for any name not listed above.
        Return Nothing
    End Function

    ' The last moment of the day, so a "between" on date and time takes in the whole end date.
    Private Shared Function Hasta(fecha As String) As Date
        ' The time part is dropped first. A date D becomes D plus one day minus one second, that
        ' is, D at 23:59:59.
        Return CDate(fecha).Date.AddDays(1).AddSeconds(-1)
    End Function

    ' A plain report of the rows, with the values it was asked for as its parameters.
    Private Shared Function Datos(tabla As DataTable, ParamArray valores() As String) As XtraReport
        ' No layout is defined here, only the data and the parameters.
        Dim r As New XtraReport With {.DataSource = tabla}
        ' valores must come in name/value pairs. For example, ("Desde", p3, "Hasta", p4) adds two
        ' parameters.
        For i As Integer = 0 To valores.Length - 1 Step 2
            r.Parameters.Add(New DevExpress.XtraReports.Parameters.Parameter With {.Name = valores(i), .ValueInfo = valores(i + 1)})
        Next
        Return r
    End Function

    Private Function Procedimiento(nombre As String, ParamArray valores() As Object) As DataTable
        Dim dt As New DataTable
        ' This runs dbo.nombre on the same connection string that DatosSqlClient uses. Fill opens
        ' and closes the connection itself, and errors propagate to the constructor's catch.
        Using cn As New SqlConnection(_data.OldDataConnect), da As New SqlDataAdapter("dbo." & nombre, cn)
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            For i As Integer = 0 To valores.Length - 1 Step 2
                da.SelectCommand.Parameters.AddWithValue(CStr(valores(i)), valores(i + 1))
            Next
            da.Fill(dt)
        End Using
        Return dt
    End Function
End Class
