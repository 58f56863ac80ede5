' Shows one provider quotation, chosen or defaulted to the highest number on load, titled with its
' number and provider names; a menu item opens its report.
Imports Telerik.WinControls.UI
Imports CrystalDecisions.CrystalReports.Engine
Public Class QuotationforProvider
    Public _IDQuotation As Integer
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click


        ' Zero only remains when none was given and no quotation exists, so no empty report opens.
        If _IDQuotation = 0 Then Exit Sub
        RportViwer.NameParameter1 = CStr(_IDQuotation)
        RportViwer.NameReport = "Quotation_Purchase"
        RportViwer.Show()
    End Sub

    Private Sub QuotationforProvider_Load(sender As Object, e As EventArgs) Handles MyBase.Load

      
        ' With no quotation given, the latest one is shown.
        If _IDQuotation = 0 Then _IDQuotation = CInt(New My_Data().Conect.SQLDlookup("isnull(max(quotation_provider),0)", "Quotation_Header_Provider", ""))
        Cotizacion_ProveedorTableAdapter.Fill(DsConection.Cotizacion_Proveedor)
        ' Only details of this quotation load, while headers load whole and are filtered below.
        Details_QuotationTableAdapter.Fill(DsConection.Details_Quotation, _IDQuotation)
        Title_Name1.LblTituloVenta.Text = "Cotizacion de Proveedor " & _IDQuotation
        ' Each matching header row appends its provider name, e.g. quotation 7 titles "Cotizacion
        ' de Proveedor 7 - " plus the name.
        For Each r As DataRow In DsConection.Cotizacion_Proveedor.Select("NCotizacion=" & _IDQuotation)
            Title_Name1.LblTituloVenta.Text &= " - " & CStr(r("Nombre del Proveedor"))
        Next
    End Sub


End Class
