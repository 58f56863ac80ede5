' Shows the current business's active clients in a Telerik grid and drives the actions taken on
' the selected row: refresh, CSV export, adding or editing a client, an account statement, and
' starting a quotation. The load handler resolves the business ID that every client query and the
' quotation counter use. The quotation action first runs VerificaCAI, which reads the active
' invoice CAI range, the invoice counter and today's cash opening, and only a True result opens
' the quotation form. Column 0 (ID) and column 1 (client code) of the selected row are what the
' other forms receive.
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.UI.Export

Public Class ViewAllClient
    ''' <summary>
    ''' Database helper whose Conect member runs every query and command in this form.
    ''' </summary>
    Private _SQL As New My_Data
    Private _MSG As New My_Data
    ''' <summary>
    ''' Shared by the grid loads and VerificaCAI. Reassigning it only swaps the field's reference,
    ''' so the grid keeps its bound table until the next reload.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Set by VerificaCAI from the CAI row and the Parameters counter, and public, so they keep the
    ''' last check's values.
    ''' </summary>
    Public DiasHabil, NumeroFactHabil, NumeroFactCurso As Integer
    Dim Isok As Boolean = False
    Dim _IdEmpresa As Integer

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        ' Refresh used after editing a client. Unlike the load query it has no ORDER BY, so rows
        ' come back in the server's order.
        dt = _SQL.Conect.SQLDataTable("select ID,Codigo=Cod_Client,Nombre=Name,RTN=Identidad,[LIM CREDITO]=Credito,[Corre Cliente]=Email,[Telefono Contacto]=isnull(Telf_Contacto,''),Contacto=isnull(Contacto,'') from Cliente Where Status = 1 and IdBusiness=" & _IdEmpresa)
        Me.RadGridView1.DataSource = dt
        ' ID stays in the grid, hidden, because other actions read it from Cells(0).
        RadGridView1.Columns(0).IsVisible = False
    End Sub

    Private Sub ViewAllClient_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Every client query filters by this ID. If the lookup throws, the catch shows the error
            ' and leaves the grid unloaded and _IdEmpresa at 0.
            _IdEmpresa = Convert.ToInt32(_SQL.Conect.SQLDlookup("b.ID", "Business B", "").ToString)
            Title_Name1.Visible = True
            Title_Name1.LblTituloVenta.Text = "Gestion de Clientes"
            dt = _SQL.Conect.SQLDataTable("select ID,Codigo=Cod_Client,Nombre=Name,RTN=Identidad,[LIM CREDITO]=Credito,[Corre Cliente]=Email,[Telefono Contacto]=isnull(Telf_Contacto,''),Contacto=isnull(Contacto,'') from Cliente Where Status = 1 and IdBusiness=" & _IdEmpresa & " order by Name")
            Me.RadGridView1.DataSource = dt
            Me.RadGridView1.Columns(0).IsVisible = False
        Catch ex As Exception
            MsgBox("Ocurrio el siguiente error: " & ex.Message.ToString)
        End Try

    End Sub

    Private Function VerificaCAI() As Boolean
        Try
            Dim dFecha As Date
            Dim dt2 As New DataTable
            ' Reads the limit date, the days left until it (negative once it has passed) and the
            ' last allowed invoice number from the first active "Factura" CAI detail of the
            ' business.
            dt = _SQL.Conect.SQLDataTable("select Date_Limit=CAST(CH.Date_Limit as date),Dias= DATEDIFF(dd,GETDATE(),CH.Date_Limit),Numer=CD.Cai_End from Cai_Header CH join Cai_Detail CD 
                                           on CH.ID=CD.ID_Cai_Header where CD.Status=1 and CD.Doc_Description='Factura' and CH.Status=1 and CH.ID_Empire=" + _SQL.Conect.SQLDlookup("b.ID", "Business B", "").ToString)
            ' With no CAI row, the day and number fields keep their earlier values and dFecha
            ' stays at the Date default, which is before today, so the date check below returns
            ' False.
            If dt.Rows.Count > 0 Then
                DiasHabil = CInt(dt.Rows(0)("Dias"))
                NumeroFactHabil = CInt(dt.Rows(0)("Numer"))
                dFecha = CDate(dt.Rows(0)("Date_Limit"))
            End If
            NumeroFactCurso = CInt(_SQL.Conect.SQLDlookup("N_Shipper", "Parameters", ""))
            Dim calculo As Integer
            ' Invoices still allowed. For example, a range ending at 500 with the counter at 485
            ' gives 15, which triggers the warning at or below 20.
            calculo = NumeroFactHabil - NumeroFactCurso
            ' Compares today at midnight with the limit date, so invoicing is still allowed on the
            ' limit day itself.
            If Convert.ToDateTime(DateTime.Now.ToShortDateString) > CDate(dFecha) Then
                MsgBox("Imposible continuar con Proceso, Se alcanzo fecha establecida para facturar", vbInformation, "POSTrax")
                Return False
                Exit Function
            End If
            ' The hard stops (date, then number) run before any warning, so warnings appear only
            ' when invoicing can proceed.
            If NumeroFactCurso > NumeroFactHabil Then
                MsgBox("Imposible continuar con Proceso, Se alcanzo máximo número permitido para facturar", vbInformation, "POSTrax")
                Return False
                Exit Function
            End If

            If calculo <= 20 Then

                MsgBox("Numero de CAI está a punto de vencer, Restan por facturar" & calculo & "días.")

            End If
            ' Fewer than 10 days left only warns; the method goes on.
            If DiasHabil < 10 Then
                MsgBox("En " & DiasHabil & " días, se alcanzará el la fecha permitida para facturar con este número CAI", vbInformation, "POSTrax")
            Else
                If DiasHabil = 0 Then
                    MsgBox("Imposible continuar con Proceso, Se alcanzo la máxima fecha permitida para facturar.", vbInformation, "POSTrax")
                    Return False
                    Exit Function
                End If
            End If

            Dim dtApertura As New DataTable
            ' Requires a cash opening with Status 1 dated today; this query does not filter by
            ' business.
            dtApertura = _SQL.Conect.SQLDataTable("Select *
                                                from CAJA.Apertura_Caja 
                                                where CAST(Fecha as date)=CAST(GETDATE() as date)
	                                                and Status=1")
            If dtApertura.Rows.Count = 0 Then
                MsgBox("Imposible continuar con Proceso, Es necesario realizar una apertura de caja.", vbInformation, "POSTrax")
                Return False
                Exit Function
            End If
            Return True
        Catch ex As Exception
            MsgBox("Ocurrio el siguiente error: " & ex.Message.ToString)
            Return False
        End Try
    End Function

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click

        'validaciones de CAI para continuar**
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        ' The quotation form opens only when every CAI and cash check passes.
        Dim VerificarCai As Boolean = VerificaCAI()
        If VerificarCai = True Then
            Contenedor_Create_Quotation_New.Title_Name1.LblTituloVenta.Text = "Generacion de Cotizacion/Factura a Cliente"
            Contenedor_Create_Quotation_New.Cod_Cliente = CStr(RadGridView1.CurrentRow.Cells(1).Value)
            Contenedor_Create_Quotation_New.Id_Cliente = CInt(RadGridView1.CurrentRow.Cells(0).Value)
            ' Takes the next quotation number, or 1 when the column is null, and raises the stored
            ' counter before the dialog opens, whatever the dialog then does.
            Contenedor_Create_Quotation_New.NQuotation = CInt(_SQL.Conect.SQLDlookup("isnull(N_Quotation,1)", "Parameters", "IDBussines=" & _IdEmpresa))
            _SQL.Conect.SQLCommand("update Parameters set N_Quotation=N_Quotation+1 where IDBussines=" & _IdEmpresa)
            Contenedor_Create_Quotation_New.chk3Edad.Checked = False
            Contenedor_Create_Quotation_New.txtIdentidad.Enabled = False
            Contenedor_Create_Quotation_New.ShowDialog()
        End If
    End Sub

    Private Sub RadMenuItem4_Click(sender As Object, e As EventArgs) Handles RadMenuItem4.Click
        Try

            Dim _df As New FolderBrowserDialog
            If _df.ShowDialog = DialogResult.OK Then
                ' Exports what the grid shows, skipping the hidden ID column, hidden rows and
                ' summaries, to a file named "Producto" in the chosen folder with the csv
                ' extension.
                Dim exporter As New ExportToCSV(Me.RadGridView1)
                exporter.FileExtension = "csv"
                exporter.HiddenColumnOption = HiddenOption.DoNotExport
                exporter.HiddenRowOption = HiddenOption.DoNotExport
                exporter.SummariesExportOption = SummariesOption.DoNotExport
                exporter.RunExport(_df.SelectedPath & "\Producto")
                MsgBox("Listado de Productos exportados, satisfactoriamente.", vbInformation, "POSTrax")
            End If
        Catch ex As Exception
            MsgBox("Ocurrio el siguiente error: " & ex.Message.ToString)
        End Try
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        ' Add mode: the new-client control is placed in the shared Container form, sized to match,
        ' and this form is hidden.
        Dim _NewUserControl As New AddClient
        My.Forms.Container.Width = _NewUserControl.Width
        My.Forms.Container.Height = _NewUserControl.Height
        My.Forms.Container.AbrirControlUserInPanel(_NewUserControl)
        My.Forms.Container.StartPosition = FormStartPosition.CenterScreen
        Me.Hide()
        My.Forms.Container.Show()

    End Sub

    Private Sub RadTextBox1_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then

        End If
    End Sub

    Private Sub RadMenuItem6_Click(sender As Object, e As EventArgs) Handles RadMenuItem6.Click
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Edit mode in a modal form built here. Both the form and the control are disposed when
        ' the dialog closes, and then the grid is reloaded through the refresh item.
        Using _NewUserControl As New AddClient
            Using _Form As New System.Windows.Forms.Form With {.Width = _NewUserControl.Width, .Height = _NewUserControl.Height}
                _NewUserControl._ViewAddClient = True
                _NewUserControl._CodCliente = CStr(RadGridView1.CurrentRow.Cells(1).Value)
                _NewUserControl.IDCliente = CInt(RadGridView1.CurrentRow.Cells(0).Value)
                _Form.Controls.Add(_NewUserControl)
                _Form.StartPosition = FormStartPosition.CenterScreen
                _Form.ShowDialog()
            End Using
        End Using
        RadMenuItem1.PerformClick()
    End Sub

    Private Sub RadMenuItem7_Click(sender As Object, e As EventArgs) Handles RadMenuItem7.Click
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        ' The statement form is keyed by the trimmed client code and opened modeless.
        Dim Estado As New Estado_Cuenta With {.Cod_Client = CStr(RadGridView1.CurrentRow.Cells(1).Value).Trim}
        Estado.Show()
    End Sub

End Class
