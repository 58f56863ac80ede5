''' <summary>
''' Form whose Load handler is empty, so it adds no behaviour.
''' </summary>
Public Class Title_Name


    Private Sub Title_Name_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

End Class
