' This form collects the parameters for one of several reports and then opens the report viewer.
' The constructor receives the name of the menu item that was clicked and stores it in OptionN. It
' then shows only the group box for that report and fills its combo boxes from SQL queries. When
' the print button is clicked, the handler uses OptionN to pick the report key. It checks that a
' real business is selected, passes the chosen values as strings to Form_ContainerReports, and
' hides this form. The ComboBox4 handler adds a client list for the wholesale cost report, so it
' relies on OptionN being set first.
Imports System.Security.Permissions
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class ReportsParameters
    ''' <summary>
    ''' Every query below runs through _data.Conect.SQLDataTable, which returns the result rows as a
    ''' DataTable that is then bound to a combo box.
    ''' </summary>
    Dim _data As New My_Data
    ''' <summary>
    ''' Each query result gets its own table. The business list always goes into _dt3, except in the
    ''' BarButtonItem9 branch, where it goes into _dt2. Because the constructor's option branches
    ''' match disjoint names, at most one branch fills _dt3 per instance.
    ''' </summary>
    Dim _dt As New DataTable
    Dim _dt2 As New DataTable
    Dim _dt3 As New DataTable
    Dim _dt4 As New DataTable
    Dim _dt5 As New DataTable
    Dim _dt6 As New DataTable
    Dim _dt7 As New DataTable
    Dim _dt8 As New DataTable
    Dim _dt9 As New DataTable
    Dim _dt10 As New DataTable
    Dim _dt11 As New DataTable
    Dim _dt12 As New DataTable
    Dim _dt13 As New DataTable
    Dim _dt14 As New DataTable
    Dim _dt15 As New DataTable
    Dim _dt16 As New DataTable
    Dim _dt17 As New DataTable
    Dim _dt18 As New DataTable
    Dim _dt19 As New DataTable
    Dim _dt20 As New DataTable

    ''' <summary>
    ''' OptionN is set only when the constructor recognises the option name. For any other name it
    ''' stays Nothing, and the print button then opens nothing.
    ''' </summary>
    Dim OptionN As String
    Dim todo As String
    Dim _vendedor As String
    ''' <summary>
    ''' _script is a shared buffer that holds the SQL text for the next query. It is overwritten
    ''' before every use.
    ''' </summary>
    Dim _script As String

    ''' <summary>
    ''' The blocks compare OptionN with distinct names, so at most one runs per click. Each block
    ''' checks its business combo, then builds the viewer with an empty first argument, a report key
    ''' and up to seven string parameters padded with "". It shows the viewer and only hides this
    ''' form rather than closing it.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        ' The sales, receivables and invoice reports share ComboBox3 and the DateTimePicker3–4
        ' range. Dates are passed as ToShortDateString text, so their format follows the current
        ' culture.
        If OptionN = "BarButtonItem7" Then
            ' The 'Seleccione' placeholder row carries IdBusiness 0, so leaving it selected stops
            ' the report here with a warning.
            If ComboBox3.SelectedValue = 0 Then
                MsgBox("Imposible, generar impresión de informe debe seleccionar una empresa valida para continuar con el proceso.", MsgBoxStyle.Exclamation, "GarraLix")
                Exit Sub
            End If

            Dim _lst As New Form_ContainerReports("", "Ventas_Cliente", DateTimePicker3.Value.ToShortDateString, DateTimePicker4.Value.ToShortDateString, ComboBox3.SelectedValue.ToString, "", "", "", "")
            _lst.Show()
            Me.Hide()
        End If
        If OptionN = "BarButtonItem020" Then
            If ComboBox3.SelectedValue = 0 Then
                MsgBox("Imposible, generar impresión de informe debe seleccionar una empresa valida para continuar con el proceso.", MsgBoxStyle.Exclamation, "GarraLix")
                Exit Sub
            End If

            Dim _lst As New Form_ContainerReports("", "Ventas_Productos", DateTimePicker3.Value.ToShortDateString, DateTimePicker4.Value.ToShortDateString, ComboBox3.SelectedValue.ToString, "", "", "", "")
            _lst.Show()
            Me.Hide()
        End If
        If OptionN = "BarButtonItem2" Then
            If ComboBox3.SelectedValue = 0 Then
                MsgBox("Imposible, generar impresión de informe debe seleccionar una empresa valida para continuar con el proceso.", MsgBoxStyle.Exclamation, "GarraLix")
                Exit Sub
            End If

            Dim _lst As New Form_ContainerReports("", "TopVentas", DateTimePicker3.Value.ToShortDateString, DateTimePicker4.Value.ToShortDateString, ComboBox3.SelectedValue.ToString, "", "", "", "")
            _lst.Show()
            Me.Hide()
        End If
        If OptionN = "BarButtonItem9" Then

            If ComboBox1.SelectedValue = 0 Then
                todo = 1
                _vendedor = ""
            Else
                todo = 0
                _vendedor = ComboBox1.SelectedValue.ToString
            End If

            If ComboBox2.SelectedValue = 0 Then
                MsgBox("Imposible, generar impresión de informe debe seleccionar una empresa valida para continuar con el proceso.", MsgBoxStyle.Exclamation, "GarraLix")
                Exit Sub
            End If


            ' VentaXemple takes its parameters in a different order from the other reports: the
            ' all-sellers flag and the seller come before the date range, then the business.
            Dim _lst As New Form_ContainerReports("", "VentaXemple", todo, _vendedor, DateTimePicker1.Value.ToShortDateString, DateTimePicker2.Value.ToShortDateString, ComboBox2.SelectedValue.ToString, "", "")
            _lst.Show()
            Me.Hide()
        End If
        If OptionN = "BarButtonItem10" Then
            If ComboBox3.SelectedValue = 0 Then
                MsgBox("Imposible, generar impresión de informe debe seleccionar una empresa valida para continuar con el proceso.", MsgBoxStyle.Exclamation, "GarraLix")
                Exit Sub
            End If

            Dim _lst As New Form_ContainerReports("", "CuentaXCobrar", DateTimePicker3.Value.ToShortDateString, DateTimePicker4.Value.ToShortDateString, ComboBox3.SelectedValue.ToString, "", "", "", "")
            _lst.Show()
            Me.Hide()
        End If
        If OptionN = "BarButtonItem20" Then
            If ComboBox3.SelectedValue = 0 Then
                MsgBox("Imposible, generar impresión de informe debe seleccionar una empresa valida para continuar con el proceso.", MsgBoxStyle.Exclamation, "GarraLix")
                Exit Sub
            End If

            Dim _lst As New Form_ContainerReports("", "FacturaContable", DateTimePicker3.Value.ToShortDateString, DateTimePicker4.Value.ToShortDateString, ComboBox3.SelectedValue.ToString, "", "", "", "")
            _lst.Show()
            Me.Hide()
        End If
        If OptionN = "BarButtonItem11" Then
            If ComboBox3.SelectedValue = 0 Then
                MsgBox("Imposible, generar impresión de informe debe seleccionar una empresa valida para continuar con el proceso.", MsgBoxStyle.Exclamation, "GarraLix")
                Exit Sub
            End If

            Dim _lst As New Form_ContainerReports("", "VentaContado", DateTimePicker3.Value.ToShortDateString, DateTimePicker4.Value.ToShortDateString, ComboBox3.SelectedValue.ToString, "", "", "", "")
            _lst.Show()
            Me.Hide()
        End If
        If OptionN = "BarButtonItem12" Then
            If ComboBox3.SelectedValue = 0 Then
                MsgBox("Imposible, generar impresión de informe debe seleccionar una empresa valida para continuar con el proceso.", MsgBoxStyle.Exclamation, "GarraLix")
                Exit Sub
            End If

            Dim _lst As New Form_ContainerReports("", "VentaSemanal", DateTimePicker3.Value.ToShortDateString, DateTimePicker4.Value.ToShortDateString, ComboBox3.SelectedValue.ToString, "", "", "", "")
            _lst.Show()
            Me.Hide()
        End If
        If OptionN = "BarButtonItem5" Then
            If ComboBox8.SelectedValue = 0 Then
                MsgBox("Imposible, generar impresión de informe debe seleccionar una empresa valida para continuar con el proceso.", MsgBoxStyle.Exclamation, "GarraLix")
                Exit Sub
            End If

            Dim _lst As New Form_ContainerReports("", "IngresoInventario", DateTimePicker6.Value.ToShortDateString, DateTimePicker5.Value.ToShortDateString, ComboBox8.SelectedValue.ToString, ComboBox9.SelectedValue.ToString, "", "", "")
            _lst.Show()
            Me.Hide()
        End If
        If OptionN = "BarButtonItem4" Then
            If ComboBox4.SelectedValue = 0 Then
                MsgBox("Imposible, generar impresión de informe debe seleccionar una empresa valida para continuar con el proceso.", MsgBoxStyle.Exclamation, "GarraLix")
                Exit Sub
            End If

            ' CostoDetalle needs only the business, which is why the constructor hides the client
            ' combo for this option.
            Dim _lst As New Form_ContainerReports("", "CostoDetalle", ComboBox4.SelectedValue.ToString, "", "", "", "", "", "")
            _lst.Show()
            Me.Hide()
        End If
        If OptionN = "BarButtonItem17" Then
            If ComboBox4.SelectedValue = 0 Then
                MsgBox("Imposible, generar impresión de informe debe seleccionar una empresa valida para continuar con el proceso.", MsgBoxStyle.Exclamation, "GarraLix")
                Exit Sub
            End If

            ' The client id comes from ComboBox7, which the ComboBox4 handler fills with the
            ' wholesale clients of the selected business.
            Dim _lst As New Form_ContainerReports("", "CostoMayoreo", ComboBox4.SelectedValue.ToString, ComboBox7.SelectedValue.ToString, "", "", "", "", "")
            _lst.Show()
            Me.Hide()
        End If
        ' Both menu items open the same "Catalago" report with only the business id.
        If OptionN = "BarButtonItem8" Or OptionN = "BarButtonItem13" Then
            If ComboBox4.SelectedValue = 0 Then
                MsgBox("Imposible, generar impresión de informe debe seleccionar una empresa valida para continuar con el proceso.", MsgBoxStyle.Exclamation, "GarraLix")
                Exit Sub
            End If

            Dim _lst As New Form_ContainerReports("", "Catalago", ComboBox4.SelectedValue.ToString, "", "", "", "", "", "")
            _lst.Show()
            Me.Hide()
        End If
        If OptionN = "BarButtonItem14" Then
            If ComboBox5.SelectedValue = 0 Then
                MsgBox("Imposible, generar impresión de informe debe seleccionar una empresa valida para continuar con el proceso.", MsgBoxStyle.Exclamation, "GarraLix")
                Exit Sub
            End If

            ' _ubicacion always receives the selected location code, including '00000' when the
            ' 'Todas' row is chosen.
            Dim _ubicacion As String
            If ComboBox6.SelectedValue.ToString = "00000" Then
                _ubicacion = ComboBox6.SelectedValue.ToString
            Else
                _ubicacion = ComboBox6.SelectedValue.ToString
            End If

            Dim _lst As New Form_ContainerReports("", "InvXUbicacion", ComboBox5.SelectedValue.ToString, _ubicacion, "", "", "", "", "")
            _lst.Show()
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' InitializeComponent must run first, because every branch below touches designer-created
    ''' controls. Each branch makes one group box visible and docks it to fill the form, so only
    ''' that report's inputs show.
    ''' </summary>
    Public Sub New(_OptionName As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        If _OptionName = "BarButtonItem9" Then
            OptionN = _OptionName
            GrpVentaXemple.Visible = True
            GrpVentaXemple.Dock = DockStyle.Fill

            _script = ""
            _script = "Select Codigo='0',Nombre='Todos' union all Select Codigo=E.Cod_Empleoye,Nombre=E.Name+' '+E.LastName from Employe E"

            _dt = _data.Conect.SQLDataTable(_script)
            ComboBox1.DisplayMember = "Nombre"
            ComboBox1.ValueMember = "Codigo"
            ' DisplayMember and ValueMember are set before DataSource, so the binding already
            ' knows which columns to show and to return when the rows arrive.
            ComboBox1.DataSource = _dt

            _script = ""
            ' This query lists only the businesses the current user can reach through
            ' AccesoEmpresa, with a 'Seleccione' row of id 0 on top. The user comes from
            ' Form1.CboUsuario, and Replace doubles any single quote so the name stays inside the
            ' quoted SQL literal; for example, a'b becomes a''b.
            _script = "Select IdBusiness=0,ShortName='Seleccione' union all Select IdBusiness,B.ShortName
                                                from AccesoEmpresa AE
	                                                join Users U
		                                                on AE.Users=u.Users
	                                                join Business B
		                                                on AE.IdBusiness=B.ID
                                                where U.Users='" & Replace(Form1.CboUsuario.SelectedValue.ToString, "'", "''") & "'"

            _dt2 = _data.Conect.SQLDataTable(_script)
            ComboBox2.DisplayMember = "ShortName"
            ComboBox2.ValueMember = "IdBusiness"
            ComboBox2.DataSource = _dt2
        End If
        ' These seven options share one group: ComboBox3 for the business and DateTimePicker3–4
        ' for the range. The click handler tells them apart by OptionN alone.
        If _OptionName = "BarButtonItem7" Or _OptionName = "BarButtonItem20" Or _OptionName = "BarButtonItem2" Or _OptionName = "BarButtonItem020" Or _OptionName = "BarButtonItem10" Or _OptionName = "BarButtonItem11" Or _OptionName = "BarButtonItem12" Then
            OptionN = _OptionName
            GrpCuentxCobrar.Visible = True
            GrpCuentxCobrar.Dock = DockStyle.Fill

            _script = ""
            _script = "Select IdBusiness=0,ShortName='Seleccione' union all Select IdBusiness,B.ShortName
                                                from AccesoEmpresa AE
	                                                join Users U
		                                                on AE.Users=u.Users
	                                                join Business B
		                                                on AE.IdBusiness=B.ID
                                                where U.Users='" & Replace(Form1.CboUsuario.SelectedValue.ToString, "'", "''") & "'"

            _dt3 = _data.Conect.SQLDataTable(_script)
            ComboBox3.DisplayMember = "ShortName"
            ComboBox3.ValueMember = "IdBusiness"
            ComboBox3.DataSource = _dt3
        End If
        If _OptionName = "BarButtonItem5" Then
            OptionN = _OptionName
            GrpInventario.Visible = True
            GrpInventario.Dock = DockStyle.Fill

            _script = ""
            _script = "Select IdBusiness=0,ShortName='Seleccione' union all Select IdBusiness,B.ShortName
                                                from AccesoEmpresa AE
	                                                join Users U
		                                                on AE.Users=u.Users
	                                                join Business B
		                                                on AE.IdBusiness=B.ID
                                                where U.Users='" & Replace(Form1.CboUsuario.SelectedValue.ToString, "'", "''") & "'"

            _dt3 = _data.Conect.SQLDataTable(_script)
            ComboBox8.DisplayMember = "ShortName"
            ComboBox8.ValueMember = "IdBusiness"
            ComboBox8.DataSource = _dt3

            _script = ""
            _script = "Select code='00000',description='Todo' union all Select code,description from location"
            _dt6 = _data.Conect.SQLDataTable(_script)
            ComboBox9.DisplayMember = "description"
            ComboBox9.ValueMember = "code"
            ComboBox9.DataSource = _dt6
        End If
        ' The three cost reports and the catalogue share GrpReportCostos and ComboBox4. OptionN is
        ' set before ComboBox4 is bound, so anything that reacts to its selection already knows
        ' which report is open.
        If _OptionName = "BarButtonItem4" Or _OptionName = "BarButtonItem17" Or _OptionName = "BarButtonItem8" Or _OptionName = "BarButtonItem13" Then
            OptionN = _OptionName
            GrpReportCostos.Visible = True
            GrpReportCostos.Dock = DockStyle.Fill

            _script = ""
            _script = "Select IdBusiness=0,ShortName='Seleccione' union all Select IdBusiness,B.ShortName
                                                from AccesoEmpresa AE
	                                                join Users U
		                                                on AE.Users=u.Users
	                                                join Business B
		                                                on AE.IdBusiness=B.ID
                                                where U.Users='" & Replace(Form1.CboUsuario.SelectedValue.ToString, "'", "''") & "'"

            _dt3 = _data.Conect.SQLDataTable(_script)
            ComboBox4.DisplayMember = "ShortName"
            ComboBox4.ValueMember = "IdBusiness"
            ComboBox4.DataSource = _dt3
        End If
        ' Only the wholesale cost option uses a client, so for BarButtonItem4 the client combo and
        ' its label are hidden.
        If _OptionName = "BarButtonItem4" Then
            ComboBox7.Visible = False
            Label11.Visible = False
        End If
        If _OptionName = "BarButtonItem14" Then
            OptionN = _OptionName
            GrpInventarioUbicacion.Visible = True
            GrpInventarioUbicacion.Dock = DockStyle.Fill

            _script = ""
            _script = "Select IdBusiness=0,ShortName='Seleccione' union all Select IdBusiness,B.ShortName
                                                from AccesoEmpresa AE
	                                                join Users U
		                                                on AE.Users=u.Users
	                                                join Business B
		                                                on AE.IdBusiness=B.ID
                                                where U.Users='" & Replace(Form1.CboUsuario.SelectedValue.ToString, "'", "''") & "'"

            _dt3 = _data.Conect.SQLDataTable(_script)
            ComboBox5.DisplayMember = "ShortName"
            ComboBox5.ValueMember = "IdBusiness"
            ComboBox5.DataSource = _dt3


            ' The query prepends a 'Todas' row with code '00000' ahead of every location.
            _dt4 = _data.Conect.SQLDataTable(" Select code='00000',Description='Todas' union all Select L.Code,L.Description from Location L")
            If _dt4.Rows.Count > 0 Then
                ComboBox6.DisplayMember = "Description"
                ComboBox6.ValueMember = "code"
                ComboBox6.DataSource = _dt4
            End If
        End If
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' This handler runs on every selection change of ComboBox4, but it reloads clients only
        ' for the wholesale cost report while its group is visible. All other options ignore the
        ' event.
        If OptionN = "BarButtonItem17" And GrpReportCostos.Visible = True Then
            _script = ""
            ' The query lists each client of the selected business that has at least one row in
            ' PartClientMayoreo, once each, under a 'Seleccione' row with Id 0. The business id is
            ' concatenated into the query without quotes, as a number.
            _script = "Select Id=0,Name='Seleccione' union all Select distinct C.ID,C.Name
                       from Cliente C
	                       join PartClientMayoreo PCM
		                       on PCM.idCliente=C.ID
			                       and PCM.idBusiness=C.IdBusiness
                       where C.IdBusiness=" & ComboBox4.SelectedValue

            _dt5 = _data.Conect.SQLDataTable(_script)
            ComboBox7.DisplayMember = "Name"
            ComboBox7.ValueMember = "ID"
            ComboBox7.DataSource = _dt5
        End If
    End Sub
End Class
