' Lists the distinct purchase codes from Purchase_Header in a grid; clicking a row stores its code
' in the public ValueOC and sets _validate.
Imports System.Data
Imports System.Data.SqlClient
Public Class View_OC
    Dim _SQL As New My_Data
    Dim _MSG As New My_Data
    Dim _dtOrdenCompra As New DataTable

    Public ValueOC As Integer
    Public _validate As Boolean = False


    Private Sub View_OC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _dtOrdenCompra = _SQL.Conect.SQLDataTable("Select distinct [Orden Compra]=Purchase_Code from Purchase_Header")
        ' With no rows, the grid is left without a data source.
        If _dtOrdenCompra.Rows.Count > 0 Then
            Me.DataGridView1.DataSource = _dtOrdenCompra

        End If

    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try

            Dim _FormGeneral As New FormGeneral_
            Dim _Indexrw As Integer = Me.DataGridView1.CurrentCell.RowIndex
            ' CInt throws on an empty or non-numeric cell, which the Catch handles.
            ValueOC = CInt(Me.DataGridView1.Rows(_Indexrw).Cells(0).Value)
            _validate = True


        Catch ex As Exception

            ' ValueOC then keeps its previous value.
            _validate = False
        End Try
    End Sub


End Class
