' Test helpers: answers the program's modal message boxes, logs in through Form1 and pumps the
' window messages. The program's default form instances (Form1, Container...) belong to a thread,
' so every test runs on its own and does its work through this module.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Pantalla
    Public ReadOnly Mensajes As New List(Of String)
    ' The button a test answers the next message boxes with (Yes for "¿Está seguro?").
    Public Respuesta As DialogResult = DialogResult.OK
    <ThreadStatic> Private Reloj As Timer
    ' What a test does in a modal window of the program when it opens, by the window's Name.
    Private ReadOnly Acciones As New Dictionary(Of String, Action(Of Form))

    Public Sub AlAbrir(ByVal Ventana As String, ByVal Accion As Action(Of Form))
        Acciones(Ventana) = Accion
    End Sub

    ' Starts answering message boxes: each one is recorded and answered as soon as it shows.
    Public Sub Preparar()
        ' Mono's settings provider reads the program's own config, so the tests' database is set here.
        MIBENIA.My.MySettings.Default("MIBENIAConnectionString") = Configuration.ConfigurationManager.ConnectionStrings("MIBENIA.My.MySettings.MIBENIAConnectionString").ConnectionString
        Mensajes.Clear()
        Respuesta = DialogResult.OK
        If Reloj Is Nothing Then
            Reloj = New Timer With {.Interval = 50}
            AddHandler Reloj.Tick, AddressOf Contestar
            Reloj.Start()
        End If
    End Sub

    Private Sub Contestar(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f.Visible AndAlso Acciones.ContainsKey(f.Name) Then
                Dim Accion = Acciones(f.Name)
                Acciones.Remove(f.Name)
                f.BeginInvoke(Accion, f)
            ElseIf f.GetType.Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                Dim texto = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Mensajes.Add(If(texto Is Nothing, f.Text, texto.GetValue(f)))
                f.DialogResult = Respuesta
            End If
        Next
    End Sub

    ' Prepares the test and logs the user in through this thread's Form1, as the screens read
    ' Form1.CboUsuario; Form1 stays open as the main window.
    Public Function Entrar(Optional ByVal usuario As String = "1", Optional ByVal clave As String = "admin") As MIBENIA.Form1
        Preparar()
        Dim principal As MIBENIA.Form1 = MIBENIA.My.MyProject.Forms.Form1
        ' Each test starts from the main window alone: what an earlier test left open on this
        ' thread is closed (a second session's thread leaves the first session's windows alone).
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f IsNot principal AndAlso Not f.InvokeRequired Then f.Close()
        Next
        If principal.MenuPrincipal.Items.Count = 0 Then
            principal.Show()
            Esperar()
            principal.CboUsuario.SelectedValue = usuario
            principal.TxtClave.Text = clave
            principal.BtnEntrar.PerformClick()
            Esperar()
        End If
        Return principal
    End Function

    ' Runs a second session of the program (its own Form1 and screens) on a new thread.
    Public Sub EnHilo(ByVal Accion As Action)
        Dim Fallo As Exception = Nothing
        Dim Hilo As New Threading.Thread(Sub()
                                             Try
                                                 Accion()
                                             Catch ex As Exception
                                                 Fallo = ex
                                             End Try
                                             ' Mono crashes finalizing forms of a finished thread, so they are disposed here.
                                             For Each Campo In GetType(MIBENIA.My.MyProject.MyForms).GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)
                                                 Dim Ventana = TryCast(Campo.GetValue(MIBENIA.My.MyProject.Forms), Form)
                                                 If Ventana IsNot Nothing AndAlso Not Ventana.IsDisposed Then Ventana.Dispose()
                                             Next
                                         End Sub)
        Hilo.SetApartmentState(Threading.ApartmentState.STA)
        Hilo.Start()
        Hilo.Join()
        If Fallo IsNot Nothing Then Throw New Exception(Fallo.ToString)
    End Sub

    ' Raises an event of the control as the user's action does, through its protected On... method.
    Public Sub Evento(ByVal Control As Control, ByVal Metodo As String, ByVal Args As EventArgs)
        Control.GetType.GetMethod(Metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {Args.GetType}, Nothing).Invoke(Control, {Args})
    End Sub

    ' Raises the control's KeyDown as a key press does.
    Public Sub Tecla(ByVal Control As Control, ByVal Key As Keys)
        Evento(Control, "OnKeyDown", New KeyEventArgs(Key))
    End Sub

    ' Clicks (OnCellClick) or double-clicks (OnCellDoubleClick) a row of a grid.
    Public Sub Clic(ByVal Tabla As DataGridView, ByVal Fila As Integer, Optional ByVal Metodo As String = "OnCellDoubleClick")
        Tabla.CurrentCell = Tabla.Rows(Fila).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        Evento(Tabla, Metodo, New DataGridViewCellEventArgs(0, Fila))
        Esperar()
    End Sub

    ' Types a value into a cell of the grid's current row, as the user does.
    Public Sub Escribir(ByVal Celdas As DataGridView, ByVal Columna As Integer, ByVal Texto As String)
        Celdas.CurrentCell = Celdas.CurrentRow.Cells(Columna)
        Celdas.BeginEdit(True)
        Celdas.EditingControl.Text = Texto
        Celdas.EndEdit()
    End Sub

    ' The rows the newest report window shows in its preview, each as its values joined by "|"; the window is closed.
    Public Function Reporte(ByVal Nombre As String) As List(Of String)
        Esperar()
        Dim Ventana = Application.OpenForms.OfType(Of MIBENIA.Form_ContainerReports).Last
        Assert.Equal("Reporte " & Nombre, Ventana.Text)
        Dim Datos = CType(Ventana.DocumentViewer1.Controls("Data"), DataGridView)
        Dim Filas = Datos.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value)))).ToList
        Ventana.Close()
        Return Filas
    End Function

    ' The first value the query returns (Nothing when it returns no row).
    Public Function Valor(ByVal Texto As String) As Object
        Return Sql(Texto).Rows.Cast(Of DataRow).Select(Function(r) r(0)).FirstOrDefault
    End Function

    ' Makes current the first row of the grid whose cell in Columna (index or name) shows Valor.
    Public Sub Elegir(ByVal Grid As Telerik.WinControls.UI.RadGridView, ByVal Columna As Object, ByVal Valor As Object)
        Grid.CurrentRow = Grid.Rows.First(Function(r) Convert.ToString(r.Cells(Columna).Value).Trim = Valor.ToString)
    End Sub

    ' The screen shown in Container or in the given window (DisplayWindows).
    Public Function Ventana(Optional ByVal Host As Form = Nothing) As Control
        Esperar()
        Return If(Host, MIBENIA.My.MyProject.Forms.Container).Controls("Panel1").Controls(0)
    End Function

    ' Runs SQL for a test's own data.
    Public Function Sql(ByVal Texto As String) As DataTable
        Return New SQLOperations.My_Data().Conect.SQLDataTable(Texto)
    End Function

    ' Clicks an option of the main window's menu, as the user does.
    Public Sub Opcion(ByVal Principal As MIBENIA.Form1, ByVal Texto As String)
        Principal.MenuPrincipal.Items.Cast(Of ToolStripMenuItem).SelectMany(Function(g) g.DropDownItems.Cast(Of ToolStripItem)).First(Function(i) i.Text = Texto).PerformClick()
        Esperar()
    End Sub

    ' Logs in and opens the option, passing the company chooser ("Siguiente") where it shows;
    ' returns the screen then shown in Container.
    Public Function Abrir(ByVal Texto As String) As Control
        Opcion(Entrar(), Texto)
        Dim Vista = Application.OpenForms.OfType(Of MIBENIA.PreviewDatavb).LastOrDefault(Function(f) f.Visible)
        If Vista IsNot Nothing Then Vista.RadMenuItem3.PerformClick()
        Esperar()
        Return MIBENIA.My.MyProject.Forms.Container.Panel1.Controls.Cast(Of Control).FirstOrDefault
    End Function

    Public Sub Esperar(Optional ByVal veces As Integer = 5)
        For i As Integer = 1 To veces
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub
End Module
