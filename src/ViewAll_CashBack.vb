''' <summary>
''' Lists every cash-register opening with its employee name and open or closed state, and runs the
''' register workflow from that list. Refrescar reloads the grid's table on construction, after a
''' close attempt and from the refresh menu. A new opening is refused while a register opened today
''' is still open. Closing runs a stored procedure and then shows a close report. Other menu items
''' and a double-click host the detail, Out_CashBack or report screens for the focused row's
''' register number inside the shared Container form.
''' </summary>
Public Class ViewAll_CashBack
    ''' <summary>
    ''' Supplies both the query helper used for reads and the connection string used for the stored
    ''' procedure.
    ''' </summary>
    Dim _data As New My_Data
    ''' <summary>
    ''' Holds the latest query result, which is merged into DataSet1's Table1 rather than bound
    ''' directly.
    ''' </summary>
    Dim _dt As New DataTable
    Sub New()
        InitializeComponent()
        Me.Title_Name1.LblTituloVenta.Text = "Listado General de Caja"
        Call Refrescar()
    End Sub
    Sub Refrescar()
        ' Status 1 shows as Abierto and any other value as Cerrado, and the newest openings come
        ' first.
        Me._dt = _data.Conect.SQLDataTable("Select AC.id,Idempresa,Ncaja,Fecha,Monto,Usuario=E.Name+' '+E.LastName,
                                                Estado=case when AC.Status=1 then 'Abierto' else 'Cerrado' end 
                                         from CAJA.Apertura_Caja AC
	                                        join Employe E
		                                        on AC.Usuario=E.Cod_Empleoye
                                         Order by Fecha desc")
        ' Clearing first makes Table1 hold only the fresh query, so Merge cannot keep rows left
        ' over from an earlier load.
        Me.DataSet1.Tables("Table1").Clear()
        Me.DataSet1.Tables("Table1").Merge(Me._dt)
    End Sub
    Private Sub RadMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem4.Click
        Dim dt As New DataTable
        ' Only an opening dated today with Status 1 blocks a new one, so a register still open
        ' from an earlier day does not.
        dt = _data.Conect.SQLDataTable("Select *
                                             from CAJA.Apertura_Caja 
                                             where CAST(Fecha AS date)=CAST(GETDATE() AS date)
	                                             and Status=1")
        If dt.Rows.Count > 0 Then
            MsgBox("Imposible continuar con Proceso, Ya existe una caja aperturada.", MsgBoxStyle.Information, "POSTrax")
        Else
            Dim registroform As New Open_CashBack

            ' The Container is sized to the hosted control before the control is embedded and the
            ' Container is shown.
            My.Forms.Container.Width = registroform.Width
            My.Forms.Container.Height = registroform.Height
            My.Forms.Container.AbrirControlUserInPanel(registroform)
            My.Forms.Container.StartPosition = FormStartPosition.CenterScreen
            ' The list stays hidden while the opening screen is up, and nothing here shows it
            ' again.
            Me.Hide()
            My.Forms.Container.Show()
        End If

    End Sub
    ''' <summary>
    ''' Returns True when the procedure reports a nonzero affected count. Returns False on zero or
    ''' after showing any exception's message.
    ''' </summary>
    Private Function CloseCashBack(ByVal ncaja As Integer, ByVal user As Integer)
        Try
            Dim result As Boolean = False
            Dim dtDatos As New DataTable
            Dim dt As New DataTable
            Dim dtSet As New DataSet
            Using cn As New SqlClient.SqlConnection(_data.OldDataConnect)
            Using cmd As New SqlClient.SqlCommand("CAJA.CierreCajaDiario", cn)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add("ncaja", SqlDbType.Int).Value = ncaja
            cmd.Parameters.Add("Usuario", SqlDbType.Int).Value = user
            cn.Open()
            cmd.CommandTimeout = 999000000
            ' Convert.ToBoolean turns 0 into False and any other count into True, so 3 gives True
            ' and the -1 returned under NOCOUNT also gives True.
            result = Convert.ToBoolean(cmd.ExecuteNonQuery)
            cn.Close()
            End Using
            End Using

            If result = True Then
                Return True
            ElseIf result = False Then
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show("The followig Error:" & ex.Message.ToString(), "POSTrax", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try
    End Function

    Private Sub MenuAnularFact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAnularFact.Click
        Try
            ' Refresh is disabled while a close is in progress. Finally re-enables it on every
            ' path, including the early exit.
            Me.MenuFactActu.Enabled = False
            Dim cash As String = Me.GridView1.GetFocusedRowCellValue(colNcaja).ToString
            ' Status 0 marks a closed register. Any closed row with this number stops the close,
            ' and the Exit Sub also skips the refresh at the end.
            Dim dt As DataTable = _data.Conect.SQLDataTable("Select * from CAJA.Apertura_Caja where Status=0 and ncaja=" & Convert.ToInt32(cash).ToString)
            If dt.Rows.Count > 0 Then
                MsgBox("Advertencia: Imposible continuar con el cierre indicado, debido a que ya fue efectuado.", MsgBoxStyle.Exclamation, "POSTrax")
                Exit Sub
            Else
                ' The closing user comes from Form1's user combo box, not from the grid row.
                If CloseCashBack(Convert.ToInt32(cash), Convert.ToInt32(Form1.CboUsuario.SelectedValue.ToString)) Then
                    Me.MenuFactActu.Enabled = True
                    MsgBox("Proceso realizado exitosamente, caja aperturada.", MsgBoxStyle.Information, "POSTrax")
                    My.Forms.Container.CloseAllForm("Container")
                    Dim report As New Form_ContainerReports(cash.ToString, "Cierre", "", "", "", "", "", "", "")
                    report.Show()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("The followig Error:" & ex.Message.ToString(), "POSTrax", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            Me.MenuFactActu.Enabled = True
        End Try
        Refrescar()
    End Sub

    Private Sub MenuPrintFacOriginal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPrintFacOriginal.Click
        ' With no focused row the cell value is Nothing, so no report opens.
        If Me.GridView1.GetFocusedRowCellValue(colNcaja) Is Nothing Then Exit Sub
        Dim cash As String = Me.GridView1.GetFocusedRowCellValue(colNcaja).ToString
        Dim report As New Form_ContainerReports(cash, "Cierre", "", "", "", "", "", "", "")
        report.Show()
    End Sub


    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.DoubleClick
        If Me.GridView1.GetFocusedRowCellValue(colNcaja) Is Nothing Then Exit Sub
        ' The detail screen gets the focused register number as a string and is hosted like the
        ' other screens.
        Dim registroform As New ViewDetail_CashBack(Me.GridView1.GetFocusedRowCellValue(colNcaja).ToString)
        My.Forms.Container.Width = registroform.Width
        My.Forms.Container.Height = registroform.Height
        My.Forms.Container.AbrirControlUserInPanel(registroform)
        My.Forms.Container.StartPosition = FormStartPosition.CenterScreen
        My.Forms.Container.Show()
    End Sub


    Private Sub RadMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem1.Click
        ' This uses the same focus guard and hosting steps as the double-click handler, but opens
        ' Out_CashBack.
        If Me.GridView1.GetFocusedRowCellValue(colNcaja) Is Nothing Then Exit Sub
        Dim registroform As New Out_CashBack(Me.GridView1.GetFocusedRowCellValue(colNcaja).ToString)
        My.Forms.Container.Width = registroform.Width
        My.Forms.Container.Height = registroform.Height
        My.Forms.Container.AbrirControlUserInPanel(registroform)
        My.Forms.Container.StartPosition = FormStartPosition.CenterScreen
        My.Forms.Container.Show()
    End Sub

    Private Sub MenuFactActu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuFactActu.Click
        Call Me.Refrescar()
    End Sub
End Class
