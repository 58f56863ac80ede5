''' <summary>
''' Shows the "Cierre" report for a picked date, which defaults to today on load, by setting
''' RportViwer's parameters before opening it modally.
''' </summary>
Public Class Historico_Cierre
    Private Sub RadButton1_Click(sender As Object, e As EventArgs) Handles RadButton1.Click
		' The date is passed as a short date string in the current culture's format.
		RportViwer.NameParameter1 = RadDateTimePicker1.Value.ToShortDateString
		RportViwer.NameReport = "Cierre"
		RportViwer.ShowDialog()
	End Sub

	Private Sub Historico_Cierre_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		RadDateTimePicker1.Value = Date.Now
	End Sub

	Private Sub RadButton2_Click(sender As Object, e As EventArgs) Handles RadButton2.Click
		Close()
	End Sub
End Class
