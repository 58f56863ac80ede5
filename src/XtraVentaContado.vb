' Fills the report's DataSet1 just before it prints by running the SP_PrintVentaContado stored
' procedure with the date range and company given to the constructor. The constructor stores these
' as strings, and BeforePrint converts them and replaces the rows of Table1 with the result.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Public Class XtraVentaContado
    Private _data As New My_Data
    ''' <summary>
    ''' Kept as text and parsed only in BeforePrint, so bad input shows up as a message there.
    ''' </summary>
    Private fini, _ffinal, _empresa As String
    Sub New(ByVal Finicial As String, ByVal Ffinal As String, ByVal empresa As String)
        InitializeComponent()
        fini = Finicial
        _ffinal = Ffinal
        _empresa = empresa

    End Sub

    Private Sub XtraCuentaxCobrar_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforePrint
        Try
            Dim dt As New DataTable
            Dim ds As New DataSet
            Dim cnn As New SqlConnection(_data.OldDataConnect)
            Dim da As New SqlDataAdapter("SP_PrintVentaContado", cnn)

            da.SelectCommand.CommandType = CommandType.StoredProcedure
            ' Parsing follows the current culture, then the date goes to the procedure as
            ' yyyy-MM-dd text.
            da.SelectCommand.Parameters.AddWithValue("@FInicial", Convert.ToDateTime(fini).ToString("yyyy-MM-dd"))
            da.SelectCommand.Parameters.AddWithValue("@FFinal", Convert.ToDateTime(_ffinal).ToString("yyyy-MM-dd"))
            da.SelectCommand.Parameters.AddWithValue("@Empresa", Convert.ToInt32(_empresa))
            da.Fill(dt)
            ' An empty result leaves Table1's existing rows in place.
            If dt.Rows.Count > 0 Then
                DataSet1.Tables("Table1").Clear()
                DataSet1.Tables("Table1").Merge(dt)
            End If
        Catch ex As Exception
            ' Errors from conversion, connection or the query only show a message, and printing
            ' goes on.
            MsgBox(ex.Message.ToString)
        End Try
    End Sub


End Class
