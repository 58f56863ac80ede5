Imports SQLOperations.DatosSqlClient

''' <summary>
''' Records a cash withdrawal for the register session whose id is passed to the constructor.
''' Clicking the menu item validates the amount and description, inserts a row into
''' CAJA.Retiros_Caja with the user selected on Form1, and clears the inputs once the insert
''' succeeds.
''' </summary>
Public Class Out_CashBack

    Dim _data As My_Data = New My_Data()
    Dim iResult As Boolean = False
    Dim _prm As String
    Dim _prm2 As String
    Dim _script As String

    Private Sub MenuFactActu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuFactActu.Click
        Salvar()
    End Sub


    Public Sub New(Parameter As String)
        InitializeComponent()
        ' Inserted unquoted into the INSERT as IdNCaja.
        _prm = Parameter
        lblCaja.Text = ""
        Title_Name1.LblTituloVenta.Text = "Informacion de Retiro "

    End Sub

    Sub Salvar()

        If txtBuscarCoti.Text.Length = 0 Or TextBox1.Text.Length = 0 Then
            MsgBox("Debe especificar un monto mayor a cero y un detalle del retiro.", vbInformation, "POSTrax")
            Exit Sub
        End If

        Dim monto As Decimal
        If Not Decimal.TryParse(txtBuscarCoti.Text, monto) OrElse monto <= 0 Then
            MsgBox("Debe especificar un monto mayor a cero.", vbInformation, "POSTrax")
            Exit Sub
        End If
        _script = ""

        ' Doubling single quotes keeps the description a single SQL literal. InvariantCulture
        ' writes the amount with a dot, so 12.5 goes out as "12.5" whatever the current culture.
        _script = "Insert into CAJA.Retiros_Caja (IdNCaja,Descripcion,Monto,Usuario) 
                                          values (" & _prm & ",'" & TextBox1.Text.Replace("'", "''") & "'," & monto.ToString(Globalization.CultureInfo.InvariantCulture) & "," & Form1.CboUsuario.SelectedValue.ToString() & ")"
        iResult = _data.Conect.SQLCommand(_script)
        ' On failure the inputs are kept so the user can retry.
        If iResult Then
                TextBox1.Text = ""
                txtBuscarCoti.Text = ""
                txtBuscarCoti.Focus()
        End If

    End Sub


End Class
