''' <summary>
''' When loaded, looks up one client row by Codigo_Client and copies four of its columns into text
''' fields, reporting any failure through _MSG.
''' </summary>
Public Class Clinet_Information
    Public Codigo_Client As String
    Private _SQL As New My_Data
    Private _MSG As New My_Data
    Public Sub Operation(ByVal Cod_Client As String)
        Try
            Dim Dts_Datos As New DataTable
            ' Each single quote is doubled so the code stays inside the SQL literal, e.g. O'Neil
            ' becomes O''Neil.
            Dts_Datos = _SQL.Conect.SQLDataTable("Select Cod_Client,Name,Identidad,Type_Client from cliente where Cod_Client='" & Replace(Cod_Client, "'", "''") & "'")
            ' With no match the fields keep their current text; with several matches only the
            ' first row is shown.
            If Dts_Datos.Rows.Count > 0 Then
                Codigo.Text = Dts_Datos.Rows(0)("Cod_Client")
                Nombre.Text = Dts_Datos.Rows(0)("Name")
                Direccion.Text = Dts_Datos.Rows(0)("Identidad")
                Tipo.Text = Dts_Datos.Rows(0)("Type_Client")
            End If
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, True, "User Data Client")
        End Try
    End Sub
    Private Sub Clinet_Information_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Codigo_Client must be set before the load event fires.
        Call Operation(Codigo_Client)
    End Sub
End Class
