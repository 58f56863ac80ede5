Imports SQLOperations
Public Class CAIProveedor
    Dim _SQL As New My_Data
    Dim _MSG As New My_Data
    Dim Ingreso As Boolean
    Public _IsView, _IDProveedor As Integer
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Try
            If CAI.Text.Length = 0 Or NumeroDesde.Text.Length = 0 Or NumeroHasta.Text.Length = 0 Then
                _MSG.SetMessage("No puede dejar ningun campo en blanco", True, "GarraLix")
                Exit Sub
            End If
            ' Doubling single quotes keeps a quote typed in the CAI inside the SQL literal. CLng
            ' throws on non-numeric text, and the Catch shows the error message.
            Ingreso = _SQL.Conect.SQLCommand("Insert into Provider_DataCAI (ID_Proveedor,Validar_Desde,Validar_Hasta,CAI,Desde,Hasta)  values (" & If(_IsView = 1, _IDProveedor, CLng(Label1.Text)) & ",'" & Desde.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "','" & DHasta.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "','" & CAI.Text.ToString.Replace("'", "''") & "'," & CLng(NumeroDesde.Text) & "," & CLng(NumeroHasta.Text) & ")")
            If Ingreso = True Then
                _MSG.SetMessage("Datos Actualizados Correctamente", True, "GarraLix")
                ' The form hides only after a successful insert; otherwise the entered values
                ' stay.
                Me.Hide()
            End If
        Catch ex As Exception
            _MSG.SetMessage(ex.Message, True, "GarraLix")
        End Try
    End Sub

    Private Sub CAIProveedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim IDRegistro As Long
        ' Here the hidden Label1 holds the Provider_DataCAI row ID; saving in view mode uses
        ' _IDProveedor instead.
        If _IsView = 1 AndAlso Long.TryParse(Label1.Text, IDRegistro) Then
            Dim DT As DataTable = _SQL.Conect.SQLDataTable("Select * from Provider_DataCAI where ID=" & IDRegistro)
            If DT.Rows.Count > 0 Then
                Desde.Value = DT.Rows(0).Item("Validar_Desde")
                DHasta.Value = DT.Rows(0).Item("Validar_Hasta")
                CAI.Text = DT.Rows(0).Item("CAI")
                NumeroDesde.Text = DT.Rows(0).Item("Desde")
                NumeroHasta.Text = DT.Rows(0).Item("Hasta")
            End If
        End If
    End Sub
End Class
