''' <summary>
''' Closes the daily cash session of one register, whose number comes from the constructor, after
''' two Yes/No confirmations. CloseCash reads CAJA.Apertura_Caja for that register and stops if a
''' Status=0 row exists. It also stops if the Status=1 row's Fecha differs from the picked date.
''' Only then does it run CAJA.CierreCajaDiario with the register number and the user selected on
''' Form1. On success it closes the container forms and opens the closing report. After the menu is
''' disabled, each path closes the wait form and enables the menu again.
''' </summary>
Public Class Close_CashBack
	Dim _data As New My_Data
	Dim iResult As Boolean
	Dim _dt As New DataTable
	Dim _dt2 As New DataTable
	Dim _dt3 As New DataTable
	Dim _ncaja As Integer
	Public Sub New(ByVal Parameter As String)

		' Esta llamada es exigida por el diseñador.
		InitializeComponent()

		' Agregue cualquier inicialización después de la llamada a InitializeComponent().
		Title_Name1.LblTituloVenta.Text = "Crear Cierre de Caja"
		' Parameter must hold an integer register number, or Convert.ToInt32 throws; a null string
		' gives 0.
		_ncaja = Convert.ToInt32(Parameter)
	End Sub
	Private Sub MenuFactActu_Click(sender As Object, e As EventArgs) Handles MenuFactActu.Click
		CloseCash()
	End Sub

	Public Sub CloseCash()
		Dim MyTable As New DataTable
		Try
			Dim msgresults = MsgBox("Esta seguro en realizar el cierre correspondiente a la fecha indicada:" & DateTimePicker1.Value.ToShortDateString & "?", vbCritical + vbQuestion + MsgBoxStyle.YesNo, "POSTrax")

			If msgresults = MsgBoxResult.Yes Then
				Dim msgresults2 = MsgBox("Esta realmente seguro en realizar el cierre correspondiente a la fecha indicada:" & DateTimePicker1.Value.ToShortDateString & "?", vbCritical + vbQuestion + MsgBoxStyle.YesNo, "POSTrax")
				If msgresults2 = MsgBoxResult.Yes Then
					MenuFactActu.Enabled = False
					SplashScreenManager1.ShowWaitForm()
					_dt = _data.Conect.SQLDataTable("Select * from CAJA.Apertura_Caja where Status=0 and ncaja=" & _ncaja)
					' The code treats any Status=0 row for this register as a close already made,
					' so the procedure is not run.
					If _dt.Rows.Count > 0 Then
						SplashScreenManager1.CloseWaitForm()
						MenuFactActu.Enabled = True
						MsgBox("Advertencia: Imposible continuar con el cierre indicado, debido a que ya fue efectuado.", vbExclamation, "POSTrax")
						Exit Sub
					End If
					MyTable = _data.Conect.SQLDataTable("Select * from CAJA.Apertura_Caja where Status=1 and ncaja=" & _ncaja)
					' Uses the first Status=1 row; if there is none, Rows(0) throws and the
					' general handler shows the error.
					Dim _fecha As Date = Convert.ToDateTime(MyTable.Rows(0)("Fecha"))
					' The dates are compared as short date strings, so the time of day is ignored:
					' an opening at 08:00 and a picked 17:30 on the same day match.
					If _fecha.ToShortDateString <> DateTimePicker1.Value.ToShortDateString Then
						SplashScreenManager1.CloseWaitForm()
						MenuFactActu.Enabled = True
						MsgBox("Advertencia: Imposible continuar con el cierre indicado, debe seleccionar la fecha de la apertura indicada.", vbExclamation, "POSTrax")
						Exit Sub
					End If
					iResult = _data.Conect.SQLCommand("Exec CAJA.CierreCajaDiario " & _ncaja & "," & Form1.CboUsuario.SelectedValue.ToString())
					If iResult = True Then
						SplashScreenManager1.CloseWaitForm()
						MenuFactActu.Enabled = True
						MsgBox("Proceso realizado exitosamente, caja aperturada.", vbInformation, "POSTrax")
						' The other container forms are closed before the "Cierre" report opens
						' for this register.
						My.Forms.Container.CloseAllForm("Container")
						Dim CloseCashForm As New Form_ContainerReports(_ncaja.ToString(), "Cierre", "", "", "", "", "", "", "")
						CloseCashForm.Show()
					Else
						SplashScreenManager1.CloseWaitForm()
						MenuFactActu.Enabled = True
						MsgBox("Advertencia: No fue posible realizar el cierre indicado.", vbExclamation, "POSTrax")
					End If
				End If
			End If
		Catch ex As SqlClient.SqlException
			' Both handlers hide the wait form, enable the menu again and show the error.
			SplashScreenManager1.CloseWaitForm()
			MenuFactActu.Enabled = True
			MsgBox("Error: " & ex.Message, vbCritical, "POSTrax")
		Catch ex As Exception
			SplashScreenManager1.CloseWaitForm()
			MenuFactActu.Enabled = True
			MsgBox("Error: " & ex.Message, vbCritical, "POSTrax")
		End Try
	End Sub
End Class
