''' <summary>
''' Shows one user control at a time in Panel1, filling the panel and keeping it in Panel1.Tag, and
''' closes every open form with a given name.
''' </summary>
Public Class Container

    Public Sub AbrirControlUserInPanel(ByVal Formhijo As Object)
        If Panel1.Controls.Count > 0 Then
            Panel1.Controls.RemoveAt(0)
            Panel1.Controls.Clear()
        End If
        ' Input that is not a UserControl becomes Nothing, so the next line throws.
        Dim f As UserControl = TryCast(Formhijo, UserControl)
        f.Dock = DockStyle.Fill
        Panel1.Controls.Add(f)
        Panel1.Tag = f
        f.Show()
    End Sub

    Public Sub CloseAllForm(ByVal forms As String)
        Dim intFrmCount As Integer
        ' Walks backwards because closing a form removes it from OpenForms, which would shift
        ' later indexes.
        For intFrmCount = System.Windows.Forms.Application.OpenForms.Count - 1 To 0 Step -1
            If System.Windows.Forms.Application.OpenForms.Item(intFrmCount).Name = forms Then
                System.Windows.Forms.Application.OpenForms.Item(intFrmCount).Close()
            End If
        Next
    End Sub

End Class
