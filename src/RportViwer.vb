' A form that shows a Crystal Reports file picked by NameReport from a fixed folder, fills its
' parameters from NameParameter1 and NameParameter2, and binds it to the viewer through
' CargarReport. Callers must set NameReport, the parameters and, when needed, _OnlyPrintCopie
' before the form loads, because the Load handler reads them. For "Shipper", database queries
' choose the template, and CargarReport may flag the copy as printed and send it to the default
' printer. On closing, _IsClosed is set from a shipper row count, and disposal releases the shared
' report document.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms
Imports DevExpress.XtraReports.UI
Imports GenCode128
Imports System.Drawing.Printing
Public Class RportViwer
    ''' <summary>
    ''' _SQL runs every query and update in this form, while _MSG is used only to show error
    ''' messages.
    ''' </summary>
    Dim _SQL As New My_Data
    Dim _MSG As New My_Data
    Public NameReport As String
    Dim CrFormatTypeOptions As New PdfRtfWordFormatOptions
    Public NameParameter1 As String
    Public NamePrinter As String
    Public NameParameter2 As String
    ''' <summary>
    ''' When this is 1, Load uses the proforma templates without checking the row count, and
    ''' CargarReport writes PrintCopie=1 for the shipper.
    ''' </summary>
    Public _OnlyPrintCopie As Integer = 0
    Dim CrExportOptions As ExportOptions
    Public _PublicCloseReport As Boolean = False

    'HT3
    Private Sub CargarReport()
        ' The logon is set before the report is bound, so the viewer can query the database during
        ' binding and refresh.
        Try
            Rpt.SetDatabaseLogon("sa", "<db-password>") 'HT4Esta autencidad al acceder al report

            CrystalReportViewer1.ReportSource = Nothing
            CrystalReportViewer1.ReportSource = Rpt
            CrystalReportViewer1.Refresh()
            ' The update uses ShipperNumber, so a non-numeric NameParameter1 throws here and lands
            ' in the Catch after the report is already displayed.
            If _OnlyPrintCopie = 1 Then
                _SQL.Conect.SQLCommand("Update Shipper set PrintCopie=1 where N_Shipper=" & ShipperNumber())
            End If
            If NameReport = "Shipper" Then

                ' isnull turns a null FormatPrinted into 0, so clients with null or 0 get the
                ' automatic print and any other value skips it.
                Dim _data As DataTable = _SQL.Conect.SQLDataTable("Select * from Cliente where ID in (Select IdCliente from Shipper where N_Shipper=" & ShipperNumber() & " ) and isnull(FormatPrinted,0)=0") 'HT17

                If _data.Rows.Count > 0 Then
                    Rpt.PrintOptions.PrinterName = NamePrinter
                    ' The arguments ask for one copy, not collated, with start and end page 0,
                    ' which prints all pages.
                    Rpt.PrintToPrinter(1, False, 0, 0)
                End If

            End If

        Catch ex As Exception

            ' Errors are only shown to the user and not rethrown, so the form stays open with
            ' whatever the viewer has already bound.
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message.ToString, True, "Rpt Viwer")

        End Try
    End Sub

    Public _IShipper As Boolean = False

    Private Sub RportViwer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            Select Case NameReport
                Case "Shipper"
                    ' For example, a count of 11 sets _IsClosed and a count of 10 leaves it False.
                    If CInt(_SQL.Conect.SQLCount("N_Shipper", "Shipper", "N_Shipper=" & ShipperNumber())) > 10 Then 'HT6
                        _IsClosed = True
                    End If
            End Select
            MyBase.Dispose()
            Me.Close()
        Catch ex As Exception

            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message.ToString, True, "Rpt Viwer")

        End Try
    End Sub

    ''' <summary>
    ''' Rpt is closed before it is disposed, and this runs once the form is disposed.
    ''' </summary>
    Private Sub RportViwer_Disposed(sender As Object, e As EventArgs) Handles MyBase.Disposed
        Rpt.Close()
        Rpt.Dispose()
    End Sub

    ''' <summary>
    ''' Only FormClosing sets this, and only for "Shipper" when the count passes 10.
    ''' </summary>
    Public _IsClosed As Boolean = False

    ''' <summary>
    ''' One ReportDocument is shared by Load, CargarReport and the Disposed handler, and it lives as
    ''' long as the form.
    ''' </summary>
    Dim Rpt As New ReportDocument
    Private shipper As New CreateShipper 'HT6Creacion del tipo de dato
    ''' <summary>
    ''' A new PrintDocument starts with the system default printer in its settings, so this stores
    ''' that printer's name.
    ''' </summary>
    Private Sub PrinterName()
        Dim pd As New Printing.PrintDocument
        Me.NamePrinter = pd.DefaultPageSettings.PrinterSettings.PrinterName
    End Sub

    Private Function ShipperNumber() As String
        ' NumberStyles.Integer allows surrounding whitespace and a leading sign, so " 42 " becomes
        ' "42". Any other text throws, so only digits reach the SQL strings built from this value.
        Return Long.Parse(NameParameter1, System.Globalization.NumberStyles.Integer, System.Globalization.CultureInfo.InvariantCulture).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    'HT3
    Private Sub RportViwer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' The printer is resolved before any report loads, so the automatic shipper print in
            ' CargarReport has a target.
            Call PrinterName()
            Select Case NameReport
                Case "Quotation"
                    Rpt.Load("C:\MIBENIA REPORT\Report Quotation.rpt")
                    Rpt.SetParameterValue("NQuotation", Me.NameParameter1)

                    Rpt.DataSourceConnections.Item(0).SetConnection("", "", "", "") 'este objeto permite autalizar los datos en cuenta de la direccionde carpeta que blogueo
                    Call CargarReport()

                Case "ReportFromShiiper"
                    Rpt.Load("C:\MIBENIA REPORT\ReportFromShiiper.rpt")
                    Rpt.SetParameterValue("@Desde", Me.NameParameter1)
                    Rpt.SetParameterValue("@Hasta", Me.NameParameter2)
                    Call CargarReport()
                Case "Productos mas vendido-Menos"
                    Rpt.Load("C:\MIBENIA REPORT\Productos mas vendido-Menos.rpt")
                    Rpt.Subreports("Top Ventas").SetDatabaseLogon("sa", "<db-password>") 'HT1Esta autencidad al acceder al report porque usa un subreport
                    Rpt.Subreports("Ganancia por Venta").SetDatabaseLogon("sa", "<db-password>")
                    Call CargarReport()
                Case "Ganancias brutas por semana-mes-ano"
                    Rpt.Load("C:\MIBENIA REPORT\Ganancias brutas por semana-mes-ano.rpt")
                    Call CargarReport()
                Case "Reporte de Inventario"
                    Rpt.Load("C:\MIBENIA REPORT\Reporte de Inventario.rpt")
                    Call CargarReport()
                    Call CargarReport()
                Case "ListaPrecios"
                    Rpt.Load("C:\MIBENIA REPORT\ListaPrecios.rpt")
                    Call CargarReport()
                Case "Cierre"
                    Rpt.Load("C:\MIBENIA REPORT\Cierre_Diario.rpt")
                    Rpt.SetParameterValue("@Fecha", Me.NameParameter1)
                    Call CargarReport()
                    Call CargarReport()
                Case "Orden_Compra"
                    Rpt.Load("C:\MIBENIA REPORT\Report_Purchase.rpt")

                    Rpt.SetParameterValue("@Parm", Me.NameParameter1)
                    Call CargarReport()
                Case "Quotation_Purchase"
                    Rpt.Load("C:\MIBENIA REPORT\Quotation_Purchase.rpt")

                    Rpt.SetParameterValue("@Cotizacion", Me.NameParameter1)
                    Call CargarReport()
                Case "Comprobante_Entrega"
                    Rpt.Load("C:\MIBENIA REPORT\Delivery_Receiot.rpt")

                    Rpt.SetParameterValue("Delivery", Me.NameParameter1)
                    Call CargarReport()
                Case "Shipper"
                    Dim d As New DataTable
                    ' A 'Contado' shipper gets Shipper_Proforma; any other type, or no matching
                    ' row, gets the credit template.
                    If _OnlyPrintCopie = 1 Then
                        d = _SQL.Conect.SQLDataTable("select * from Shipper where N_Shipper=" & ShipperNumber() & " and TipoFactura='Contado'")
                        If d.Rows.Count > 0 Then

                            Rpt.Load("C:\MIBENIA REPORT\Shipper_Proforma.rpt")
                            Rpt.SetParameterValue("@Fact", NameParameter1)
                            Rpt.SetDatabaseLogon("sa", "<db-password>")
                        Else
                            Rpt.Load("C:\MIBENIA REPORT\Shipper_Proforma-Credit.rpt")
                            Rpt.SetParameterValue("@Fact", NameParameter1)
                            Rpt.SetDatabaseLogon("sa", "<db-password>")
                        End If
                    Else
                        ' More than 10 rows for this shipper keeps the same proforma templates; 10
                        ' or fewer switch to Shipper_Proforma_New.
                        If CInt(_SQL.Conect.SQLCount("N_Shipper", "Shipper", "N_Shipper=" & ShipperNumber())) > 10 Then 'HT2

                            d = _SQL.Conect.SQLDataTable("select * from Shipper where N_Shipper=" & ShipperNumber() & " and TipoFactura='Contado'")
                            If d.Rows.Count > 0 Then

                                Rpt.Load("C:\MIBENIA REPORT\Shipper_Proforma.rpt")
                                Rpt.SetParameterValue("@Fact", NameParameter1)  ' HT3
                                Rpt.SetDatabaseLogon("sa", "<db-password>") 'HT4Esta autencidad al acceder al report
                            Else
                                Rpt.Load("C:\MIBENIA REPORT\Shipper_Proforma-Credit.rpt")
                                Rpt.SetParameterValue("@Fact", NameParameter1)
                                Rpt.SetDatabaseLogon("sa", "<db-password>")
                            End If

                        Else
                            d = _SQL.Conect.SQLDataTable("select * from Shipper where N_Shipper=" & ShipperNumber() & " and TipoFactura='Contado'")
                            If d.Rows.Count > 0 Then

                                Rpt.Load("C:\MIBENIA REPORT\Shipper_Proforma_New.rpt") 'HT10Creacion Un nuevo report para mostrar nuevo 
                                ' The third argument names a subreport, so @Fact is set separately
                                ' inside the "Original" and "Copia" subreports.
                                Rpt.SetParameterValue("@Fact", NameParameter1, "Original") 'HT3
                                Rpt.SetParameterValue("@Fact", NameParameter1, "Copia")
                                Rpt.SetDatabaseLogon("sa", "<db-password>") 'HT4Esta autencidad al acceder al report
                            Else
                                Rpt.Load("C:\MIBENIA REPORT\Shipper_Proforma_New.rpt")
                                Rpt.SetParameterValue("@Fact", NameParameter1, "Original") 'HT3
                                Rpt.SetParameterValue("@Fact", NameParameter1, "Copia")
                                Rpt.SetDatabaseLogon("sa", "<db-password>")
                            End If
                        End If
                    End If


                    ' CargarReport is called once, after whichever shipper template was chosen
                    ' above.
                    Call CargarReport()
            End Select


        Catch ex As Exception

            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message.ToString, True, "Rpt Viwer")

        End Try

        ' This refresh runs even after an exception, so the viewer is redrawn with whatever source
        ' it holds.
        CrystalReportViewer1.Refresh()

    End Sub

End Class
