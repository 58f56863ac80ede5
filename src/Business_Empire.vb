Partial Public Class Business_Empire
    Dim _SQL As New My_Data
    ' 0 registers a new company; an ID loads that company for editing.
    Public ValueBusines As Integer
    Private ReadOnly Campos() As String = {"ShortName", "Business_Name", "RTN", "Address", "City", "Phone", "Email", "Layout", "Path_Imagen"}

    Private Function Caja(ByVal Campo As String) As Control
        ' Looks only among this control's direct children by name, e.g. txtRTN for RTN.
        Return Controls("txt" & Campo)
    End Function

    Private Sub Business_Empire_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Registro de Datos Generales para Empresas"
        If ValueBusines = 0 Then Return
        Dim dt As DataTable = _SQL.Conect.Consultar("select * from Business where ID=@p0", ValueBusines)
        If dt.Rows.Count = 0 Then Return
        For Each Campo In Campos
            Caja(Campo).Text = dt.Rows(0)(Campo).ToString
        Next
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        ' Only the short and full names are required.
        If txtShortName.Text.Trim = "" Or txtBusiness_Name.Text.Trim = "" Then
            MsgBox("No puede dejar campos en blancos", MsgBoxStyle.Information, "POSTrax")
            Return
        End If
        Dim Sql As String
        If ValueBusines > 0 Then
            ' Builds ShortName=@p0 through Path_Imagen=@p8, updates where ID=@p9 and returns @p9.
            Sql = "update Business set " & String.Join(",", Campos.Select(Function(c, i) c & "=@p" & i)) & " where ID=@p9 select @p9"
        Else
            ' The insert uses @p0 to @p8 and returns the new identity; the appended ID is ignored
            ' here.
            Sql = "insert into Business (" & String.Join(",", Campos) & ",Status) values (" & String.Join(",", Campos.Select(Function(c, i) "@p" & i)) & ",1) select SCOPE_IDENTITY()"
        End If
        ' Convert.ToInt32 reads SCOPE_IDENTITY's decimal; storing the ID makes the next save an
        ' update.
        ValueBusines = Convert.ToInt32(_SQL.Conect.Consultar(Sql, Campos.Select(Function(c) CObj(Caja(c).Text.Trim)).Concat({ValueBusines}).ToArray).Rows(0)(0))
        MsgBox("Registros salvados correctamente", MsgBoxStyle.Information, "POSTrax")
        ' The company list that opened this screen shows the change.
        For Each Lista In My.Forms.Container.Panel1.Controls.OfType(Of View_Business)()
            Lista.RefreshData()
        Next
    End Sub
End Class
