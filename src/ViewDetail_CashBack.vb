' Shows the cash withdrawals for one register opening: the constructor titles the form with that
' opening's date, then LoadData queries its withdrawals with the employee's name and refills the
' bound table.
Imports Telerik.WinControls.Data
Public Class ViewDetail_CashBack
    Dim _prm As String
    Dim _prm2 As String
    Dim _script As String
    Dim _data As New My_Data
    Public Sub New(ByVal Parameter As String)
        ' This call is required by the designer.
        InitializeComponent()
        _prm = Parameter
        ' CLng throws on a non-numeric parameter before any query runs.
        Title_Name1.LblTituloVenta.Text = "Historico de Retiros en la fecha: " & _data.Conect.SQLDlookup("Fecha", "CAJA.Apertura_Caja", "Ncaja=" & CLng(_prm).ToString()).ToString
        LoadData()
    End Sub
    Public Sub LoadData()
        _script = ""
        _script = "select RC.IdNCaja,FApertura=AC.Fecha,FMovimiento=RC.FechaTransaccion,RC.Descripcion,Monto=RC.Monto,Usuario=e.Name+' '+E.LastName
                   from CAJA.Retiros_Caja RC
	                   join CAJA.Apertura_Caja AC
		                   on RC.IdNCaja=AC.Ncaja
                       join Employe E
		                   on E.Cod_Empleoye=RC.Usuario
                   where IdNCaja=" & CLng(_prm).ToString()
        Dim _temp As DataTable = _data.Conect.SQLDataTable(_script)
        ' Clearing before Merge stops repeated calls to LoadData from adding rows twice.
        DataSet1.Tables("Table1").Clear()
        DataSet1.Tables("Table1").Merge(_temp)
    End Sub
End Class
