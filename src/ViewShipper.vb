' On load, queries the shipper record for NShipper and copies the first returned row's invoice,
' customer, RTN, issuer and date into text boxes.
Imports System.Data.SqlClient
Public Class ViewShipper
    ''' <summary>
    ''' Must be set before the form loads, since both queries use it as their key.
    ''' </summary>
    Public NShipper As Integer
    ''' <summary>
    ''' Returns 0 for a database null; otherwise converts with CDec.
    ''' </summary>
    Private Function convertInteger(ByVal intInteger As Object) As Decimal
        If IsDBNull(intInteger) Then
            Return 0
        Else
            Return CDec(intInteger)
        End If
    End Function
    Private Sub ViewShipper_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SP_GenerateShipperTableAdapter.FillViewShipper(Me.DsConection.SP_GenerateShipper, NShipper)
        Dim tbl As New DataTable

        Dim adapter As New DsConectionTableAdapters.SP_GenerateShipperTableAdapter
        Dim DT As DsConection.SP_GenerateShipperDataTable
        DT = adapter.GetDataViewShipper(NShipper)

        ' With no rows, the text boxes keep whatever they held.
        If DT.Rows.Count > 0 Then
            ' For example, Fact 123 displays as "000-001-01-123".
            txtFactura.Text = "000-001-01-" & DT.Rows(0)("Fact").ToString()
            txtCliente.Text = DT.Rows(0)("Nombre").ToString()
            txtRTN.Text = DT.Rows(0)("RNT").ToString()
            txtVendedor.Text = DT.Rows(0)("Emitida").ToString()
            RadTextBox1.Text = DT.Rows(0)("Fecha_Fact").ToString()
        End If

    End Sub

End Class
