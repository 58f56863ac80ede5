''' <summary>
''' Shows one client's name, identity, credit limit and outstanding balance; on load, the public
''' Codigo_Client field goes to Operation, which runs one query through _SQL and fills four text
''' boxes from its first row.
''' </summary>
Public Class Detalle_Cuenta
    Dim _MSG As New My_Data
    Dim _SQL As New My_Data
    Public Codigo_Client As String

    Sub New()


        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub Operation(Cod_Client As String)
        Dim _dat As New DataTable

        ' Balance sums net price (UNV/1.15) plus 15% tax for 'Emitida' shipments only; e.g.
        ' Quantity 2, UNV 115 gives 200 + 30 = 230.
        _dat = _SQL.Conect.SQLDataTable("Select	Data.Name,Data.Identidad,Credito=isnull(Data.Credito,0), Saldo=Sum(Data.Total)  from (  Select	C.Name ,C.Identidad,C.Credito,Total=Round(Sum(((PD.UNV/1.15)*S.Quantity)*0.15),0.5)+Round(Sum((S.Quantity*PD.UNV)/1.15),0.5)  from Shipper S join Cliente C on S.ID_Client=C.Cod_Client  join Object O  on O.Serial=S.Serial_Product join Part_Definition PD	 on PD.Cod_Product=O.Part Where S.Status='Emitida' and C.Cod_Client='" & Replace(Cod_Client, "'", "''") & "' group by C.Name ,C.Identidad,C.Credito) Data group by Data.Name,Data.Identidad,Data.Credito")

        ' A client without emitted shipments returns no rows, leaving the boxes unchanged.
        If _dat.Rows.Count > 0 Then
            Client.Text = _dat.Rows(0)("Name")
            Phone.Text = _dat.Rows(0)("Identidad")
            Limite.Text = _dat.Rows(0)("Credito")
            Saldo.Text = _dat.Rows(0)("Saldo")
        End If
    End Sub

    Private Sub Detalle_Cuenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Codigo_Client must be assigned before the form is shown.
        Operation(Codigo_Client)
    End Sub
End Class
