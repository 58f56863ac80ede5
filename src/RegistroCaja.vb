''' <summary>
''' Loads shipper rows from a table adapter into DataGridView1 when the form opens and again from
''' the first menu item. The second menu item collects the column-1 value of every row whose
''' column-0 checkbox is ticked into lstNShipper, passes the last of them to Pago._Pagos and opens
''' Pago. Any exception there is shown through _MSG.
''' </summary>
Public Class RegistroCaja
#Region "***********************VARIABLES***********************"

    Dim _SQL As New My_Data
    Dim _MSG As New My_Data
    Public value As String
    ''' <summary>
    ''' Cleared on each click of the second menu item, so it holds only the current selection.
    ''' </summary>
    Public lstNShipper As New List(Of String)

#End Region
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        _Load()
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        Try
            lstNShipper.Clear()
            For Each row As DataGridViewRow In DataGridView1.Rows

                Dim chkcell As New DataGridViewCheckBoxCell

                chkcell = CType(row.Cells(0), DataGridViewCheckBoxCell)

                ' An untouched checkbox cell has no value; setting "False" lets the string
                ' comparison below treat it as unchecked.
                If chkcell.Value Is Nothing Then
                    chkcell.Value = "False"
                End If
                Dim valor As String = chkcell.Value.ToString
                If valor = "True" Then
                    ' Overwritten for each checked row, so with several rows ticked Pago._Pagos
                    ' keeps the last one in grid order.
                    Pago._Pagos = row.Cells(1).Value
                    lstNShipper.Add(Convert.ToString(row.Cells(1).Value))
                End If
            Next
            Pago.Show()
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio el siguiente error: " & ex.Message, True, "POSTrax")
        End Try
    End Sub

    Private Sub RegistroCaja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _Load()
    End Sub

    Private Sub _Load()
        Dim DSPaso As New DsConectionTableAdapters.ShipperTableAdapter
        DataGridView1.DataSource = DSPaso.GetData
        ' Hidden by index, so these lines depend on the column order GetData returns.
        DataGridView1.Columns(6).Visible = False
        DataGridView1.Columns(4).Visible = False
        DataGridView1.Columns(5).Visible = False
        DataGridView1.Columns(7).Visible = False
    End Sub
End Class
