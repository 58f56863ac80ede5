Public Class FormYesNo

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Title_Name1.LblTituloVenta.Text = "Indicar Forma de Pago"
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        ' The combo box accepts typed text, so only Contado or Crédito are allowed to pass.
        If cbTipoPago.Text <> "Contado" AndAlso cbTipoPago.Text <> "Crédito" Then
            MsgBox("Favor indicar un método de pago valido, para continuar procesar proforma.", MsgBoxStyle.Exclamation, "POSTrax")
            Exit Sub
        End If

        If MsgBox("Está seguro del método de pago para generar Proforma?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "POSTrax") = MsgBoxResult.Yes Then
            ' Set through the type name, so the value is shared and outlives this dialog.
            ViewProformas._FormaPago = cbTipoPago.Text
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

    Private Sub FormYesNo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
