''' <summary>
''' Lists SAR header records for one business, each joined to its detail's document type and the
''' business short name, in a grid whose ID column is hidden. LoadData fills the grid on form load
''' and from RadMenuItem3; RadMenuItem1 and RadMenuItem2 open Add_InformationCai inside
''' DisplayWindows, the second after handing it the selected row's ID.
''' </summary>
Public Class ViewSARInfo
	Dim _sql As New My_Data

	Dim dt As New DataTable
	Sub LoadData()
		' The business ID comes from SQLDlookup with empty criteria and is concatenated into the
		' query; rows sort by the numeric Status, not by the Activo/Inactivo label.
		dt = _sql.Conect.SQLDataTable("Select	CH.ID,Empresa=B.ShortName,[Fecha Limite]=CH.Date_Limit,
		                                        Estado=case when CH.Status=1 then 'Activo' else 'Inactivo' end,[Tipo Doc]=CD.Doc_Description,
                                                [Fecha Registro]=CH.DateRegister
                                        from Cai_Header CH
	                                        join Cai_Detail CD
		                                        on CH.ID=CD.ID_Cai_Header
	                                        join Business B
		                                        on CH.ID_Empire=B.ID where CH.ID_Empire=" & _sql.Conect.SQLDlookup("b.ID", "Business B", "").ToString & " order by CH.Status asc")
		RadGridView1.DataSource = dt
		' Column 0 is CH.ID, hidden yet still read by RadMenuItem2_Click.
		RadGridView1.Columns(0).IsVisible = False
	End Sub
	Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
		LoadData()

	End Sub

	Private Sub ViewSARInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		Title_Name1.LblTituloVenta.Text = "Datos SAR"
		LoadData()

	End Sub

	Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
		Try
			Dim ob As New Title_Name
			Dim CA1 As New Add_InformationCai
			ob.LblTituloVenta.Text = "Historico de SAR por Empresa Registrados"
			' DisplayWindows takes the control's size before the control is placed in its panel.
			DisplayWindows.Width = CA1.Width
			DisplayWindows.Height = CA1.Height
			DisplayWindows.AbrirControlUserInPanel(CA1)
			DisplayWindows.Show()
		Catch ex As Exception

		End Try
	End Sub

	Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
		Try
			Dim ob As New Title_Name
			Dim CA1 As New Add_InformationCai
			' With no current row this throws, and the empty Catch means no window opens.
			CA1.IDCAI = CInt(RadGridView1.CurrentRow.Cells(0).Value)
			ob.LblTituloVenta.Text = "Registro de Datos SAR"
			DisplayWindows.Width = CA1.Width
			DisplayWindows.Height = CA1.Height
			DisplayWindows.AbrirControlUserInPanel(CA1)
			DisplayWindows.Show()
		Catch ex As Exception

		End Try
	End Sub
End Class
