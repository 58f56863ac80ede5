''' <summary>
''' Replaces whatever Panel1 holds with the given UserControl, disposing the old children except the
''' incoming one, then docks it to fill the panel and records it in the panel's Tag.
''' </summary>
Public Class DisplayWindows
    Public Sub AbrirControlUserInPanel(ByVal Formhijo As Object)

        If Me.Panel1.Controls.Count > 0 Then

            ' Children are copied out first because Clear only detaches them, so they must be
            ' disposed from this array afterwards.
            Dim anteriores(Me.Panel1.Controls.Count - 1) As Control
            Me.Panel1.Controls.CopyTo(anteriores, 0)

            Me.Panel1.Controls.RemoveAt(0)

            Me.Panel1.Controls.Clear()

            For Each anterior As Control In anteriores
                ' Skipping Formhijo keeps a control that is being shown again usable.
                If anterior IsNot Formhijo Then anterior.Dispose()
            Next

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
