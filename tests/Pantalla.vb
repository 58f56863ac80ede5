' Test helpers: answers the program's modal message boxes and pumps the window messages.
Public Module Pantalla
    Public ReadOnly Mensajes As New List(Of String)
    Private WithEvents Reloj As Timer

    ' Starts answering message boxes: each one is recorded and closed as soon as it shows.
    Public Sub Preparar()
        ' Mono's settings provider reads the program's own config, so the tests' database is set here.
        MIBENIA.My.MySettings.Default("MIBENIAConnectionString") = Configuration.ConfigurationManager.ConnectionStrings("MIBENIA.My.MySettings.MIBENIAConnectionString").ConnectionString
        Mensajes.Clear()
        If Reloj Is Nothing Then
            Reloj = New Timer With {.Interval = 50}
            Reloj.Start()
        End If
    End Sub

    Private Sub Reloj_Tick(sender As Object, e As EventArgs) Handles Reloj.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f.GetType.Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim texto = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Mensajes.Add(If(texto Is Nothing, f.Text, texto.GetValue(f)))
                f.Close()
            End If
        Next
    End Sub

    Public Sub Esperar(Optional ByVal veces As Integer = 5)
        For i As Integer = 1 To veces
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub
End Module
