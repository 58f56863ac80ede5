Imports Telerik.WinControls.UI
Imports CrystalDecisions.CrystalReports.Engine
''' <summary>
''' Grid is read-only, without a new-row line, and bound to DsConection's Details Quotation table.
''' </summary>
Public Class QuotationforProvider
    Public _IDQuotation As Integer
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click


    End Sub

    Private Sub QuotationforProvider_Load(sender As Object, e As EventArgs) Handles MyBase.Load

      
    End Sub


End Class
