Public Class DisplayWindows
    Public Sub AbrirControlUserInPanel(ByVal Formhijo As Object)

        If Me.Panel1.Controls.Count > 0 Then

            Me.Panel1.Controls.RemoveAt(0)

            Me.Panel1.Controls.Clear()

        End If

        ' Formhijo must be a UserControl; otherwise TryCast yields Nothing and setting Dock
        ' throws.
        Dim Winform As UserControl = TryCast(Formhijo, UserControl)

        Winform.Dock = DockStyle.Fill

        Me.Panel1.Controls.Add(Winform)

        Me.Panel1.Tag = Winform

        Winform.Show()

    End Sub
End Class
