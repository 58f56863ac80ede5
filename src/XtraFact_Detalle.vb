' Before printing, runs SP_GenerateShipper for the invoice number passed to the constructor,
' replaces Table1 of DataSet1 with the result, and puts the first row's business name in XrLabel1.
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class XtraFact_Detalle
    Inherits DevExpress.XtraReports.UI.XtraReport
    Dim _data As New My_Data
    ''' <summary>
    ''' Kept as text; a non-numeric value fails conversion at print time.
    ''' </summary>
    Dim _prm As String
    Sub New(ByVal Parameter As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        _prm = Parameter
    End Sub
    Private Sub XtraFact_Detalle_BeforePrint(sender As Object, e As CancelEventArgs) Handles MyBase.BeforePrint
        Try
            Dim tbl_data As New DataTable
            Dim ds As New DataSet
            Dim con As New SqlConnection(_data.OldDataConnect)
            Dim sqlda As New SqlDataAdapter("SP_GenerateShipper", con)
            sqlda.SelectCommand.CommandType = CommandType.StoredProcedure
            sqlda.SelectCommand.Parameters.AddWithValue("@Fact", Convert.ToInt32(_prm))
            sqlda.Fill(tbl_data)
            ' With no rows returned, Table1 and the label keep their earlier contents.
            If tbl_data.Rows.Count > 0 Then
                DataSet1.Tables("Table1").Clear()
                DataSet1.Tables("Table1").Merge(tbl_data)
                XrLabel1.Text = tbl_data.Rows(0).Item("Bussiness_name").ToString
            End If
        Catch ex As Exception
            ' Any failure only shows its message; printing is not cancelled.
            MsgBox(ex.Message.ToString, vbOKOnly)
        End Try
    End Sub
End Class
