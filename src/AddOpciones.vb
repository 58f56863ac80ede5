' Builds the menu options granted to one role for a chosen employee, using Telerik grid and combo
' controls over the Menu_Acceso, Rol_a_Menu_Acceso, Employe and Roles tables. The constructor
' stores the role id, and Load fills the parent-menu and employee combos and shows the role's
' current options in the grid. Picking a parent fills the child combo, and picking an employee
' filters the grid to that user. The two menu items add or delete Rol_a_Menu_Acceso rows and then
' re-run the grid and combo loads. The iResult field is shared state: once an add or delete
' succeeds, later LoadGrupo calls leave the employee list alone.
Imports Telerik.WinControls.UI
Public Class AddOpciones
    Dim _data As New My_Data
    Dim dt As New DataTable
    Dim dtGroup As New DataTable
    Dim dtOptionGroup As New DataTable
    Dim _script As String
    Dim filtro As String
    ''' <summary>
    ''' Stays False until an add or delete succeeds, so LoadGrupo only rebuilds the employee combo
    ''' before the first successful change and keeps the current employee selected after it.
    ''' </summary>
    Dim iResult As Boolean = False
    ''' <summary>
    ''' Role id from the constructor, used in every role filter, insert and delete.
    ''' </summary>
    Dim idnumber As Integer

    Public Sub LoadGrupo()
        _script = ""
        ' The union adds a placeholder row with id 0 at the top, so an unselected combo yields 0
        ' rather than nothing.
        _script = "Select idnumber=0,Nombre_Amigable='Seleccione' union all Select idnumber,Nombre_Amigable from Menu_Acceso where Opcion=0"
        dtGroup = _data.Conect.SQLDataTable(_script)
        If dtGroup.Rows.Count > 0 Then
            ComboBox1.DisplayMember = "Nombre_Amigable"
            ComboBox1.ValueMember = "idnumber"
            ComboBox1.DataSource = dtGroup
        End If
        If iResult = False Then

            _script = ""
            ' Only employees with Status=0 are listed, and the display name joins Name and
            ' LastName with a space.
            _script = "Select Cod_Empleoye=0,Nombre='Seleccione' union all Select Cod_Empleoye,Nombre=Name+' '+LastName from Employe where Status=0"
            dtGroup = _data.Conect.SQLDataTable(_script)
            If dtGroup.Rows.Count > 0 Then
                ComboBox3.DisplayMember = "Nombre"
                ComboBox3.ValueMember = "Cod_Empleoye"
                ComboBox3.DataSource = dtGroup
            End If
        End If


    End Sub
    Sub LoadDataGridOneTime()
        _script = "Select	RMA.idMenu,[Nombre Opcion]=MA.Nombre_Amigable,
		                        [Opcion de Menu]=case when MA.Opcion=0 then 'Padre' else 'Hijo' end
                        from Menu_Acceso MA
	                        left join Rol_a_Menu_Acceso RMA
		                        on RMA.idMenu=MA.idnumber
                        where idRol =" & idnumber

        dt = _data.Conect.SQLDataTable(_script)
        RadGridView1.DataSource = dt
        ' Column 0 holds idMenu; it stays hidden but RemoveOption reads it as the row to delete.
        RadGridView1.Columns(0).IsVisible = False
    End Sub
    Sub LoadOptionGroup(ByVal IdGroup As Integer)
        _script = ""
        ' Children are menu rows whose Opcion equals the parent's idnumber, so a parent of 0 would
        ' list the parents again.
        _script = "Select idnumber=0,Nombre_Amigable='Seleccione' union all Select idnumber,Nombre_Amigable from Menu_Acceso where Opcion=" & IdGroup

        dtGroup = _data.Conect.SQLDataTable(_script)
        If dtGroup.Rows.Count > 0 Then
            ComboBox2.DisplayMember = "Nombre_Amigable"
            ComboBox2.ValueMember = "idnumber"
            ComboBox2.DataSource = dtGroup
        End If
    End Sub
    Sub DataOpcion()
        _script = "Select	RMA.idMenu,[Nombre Opcion]=MA.Nombre_Amigable,
		                        Opcion=case when MA.Opcion=0 then 'Padre' else 'Hijo' end
                        from Menu_Acceso MA
	                        left join Rol_a_Menu_Acceso RMA
		                        on RMA.idMenu=MA.idnumber
                        where Users=" & Convert.ToInt32(ComboBox3.SelectedValue) & " and idRol =" & idnumber
        dt = _data.Conect.SQLDataTable(_script)
        RadGridView1.DataSource = dt
        RadGridView1.Columns(0).IsVisible = False
    End Sub
    Sub addOpcion()
        Dim dt As DataTable = New DataTable
        _script = ""
        ' Checks whether the chosen parent is already linked to this employee, whatever the role.
        _script = "Select *
                   from Menu_Acceso MA
	                   join Rol_a_Menu_Acceso RMA
		                   on MA.idnumber=RMA.idMenu
                   where RMA.idMenu=" & ComboBox1.SelectedValue & " and RMA.Users=" & ComboBox3.SelectedValue
        dt = _data.Conect.SQLDataTable(_script)

        _script = ""
        ' Example: parent 3 not yet linked to user 7 inserts both (role,3,7) and (role,child,7);
        ' if it is already linked, only the child row is inserted.
        If dt.Rows.Count = 0 Then

            _script = "insert into Rol_a_Menu_Acceso (idRol,idMenu,Users) 
                   values (" & idnumber & "," & ComboBox1.SelectedValue & "," & ComboBox3.SelectedValue & ")"
            _script = _script & vbCrLf & "insert into Rol_a_Menu_Acceso (idRol,idMenu,Users) 
                   values (" & idnumber & "," & ComboBox2.SelectedValue & "," & ComboBox3.SelectedValue & ")"
        Else
            _script = "insert into Rol_a_Menu_Acceso (idRol,idMenu,Users) 
                   values (" & idnumber & "," & ComboBox2.SelectedValue & "," & ComboBox3.SelectedValue & ")"
        End If
        iResult = _data.Conect.SQLCommand(_script)
        If iResult = True Then
            MsgBox("Opcion agregada a Rol, satisfactoriamente", MsgBoxStyle.Information, "GarraLix")
            DataOpcion()
            LoadGrupo()
        End If
    End Sub
    Sub RemoveOption()
        _script = ""
        iResult = False
        ' Nothing happens when no grid row is selected.
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        ' The role and user are passed as parameters. When the user is 0 (placeholder), @p1=0 is
        ' true for every row, so the menu id is removed for all users of the role; for user 7,
        ' only user 7's row is removed.
        _script = "delete from Rol_a_Menu_Acceso where idMenu=" & Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value) & " and idRol=@p0 and (@p1=0 or Users=@p1)"
        If MsgBox("Está seguro?", MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.YesNo, "GarraLix") = vbYes Then
            If MsgBox("Está realmente seguro ?", MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.YesNo, "GarraLix") = vbYes Then
                ' Success means the call returned any non-Nothing result; declining either
                ' confirmation leaves iResult False and skips the refresh.
                iResult = _data.Conect.Consultar(_script, idnumber, Convert.ToInt32(ComboBox3.SelectedValue)) IsNot Nothing
            End If

        End If


        If iResult = True Then
            MsgBox("Opcion agregada a Rol, satisfactoriamente", MsgBoxStyle.Information, "GarraLix")
            DataOpcion()
            LoadGrupo()
        End If
    End Sub
    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        addOpcion()
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        RemoveOption()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Locking the combo keeps the employee fixed while options are added or removed for them.
        ComboBox3.Enabled = False
        DataOpcion()
    End Sub

    Private Sub RadGridView1_CellFormatting(sender As Object, e As CellFormattingEventArgs) Handles RadGridView1.CellFormatting


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim dt As DataTable = New DataTable
        _script = ""
        ' Finds existing grants of the selected parent for any role or user; if there are none,
        ' the employee combo is disabled.
        _script = "select * from Rol_a_Menu_Acceso where idMenu in ( Select idnumber from Menu_Acceso where Opcion=0 and idnumber=" & Convert.ToInt32(ComboBox1.SelectedValue) & ")"
        dt = _data.Conect.SQLDataTable(_script)
        If dt.Rows.Count = 0 Then
            ComboBox3.Enabled = False
        Else
            ComboBox3.Enabled = True
        End If

        LoadOptionGroup(Convert.ToInt32(ComboBox1.SelectedValue))

    End Sub

    Private Sub AddOpciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The title shows the role name looked up by idnumber, so idnumber must already be set,
        ' which the constructor does.
        Title_Name1.LblTituloVenta.Text = "Construccion de Opcion para Rol " & _data.Conect.SQLDlookup("Roles", "Roles", "idnumber=" & idnumber).ToString
        LoadGrupo()
        LoadDataGridOneTime()
    End Sub

    Public Sub New(ByVal ID As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        idnumber = ID
        ' Add any initialization after the InitializeComponent() call.
    End Sub
End Class
