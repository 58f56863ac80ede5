''' <summary>
''' Edits one row of the Roles table, identified by the id given to the constructor, which is stored
''' before the Load handler uses it. Load reads that row's name into the text box. The save menu
''' updates the row when the id is positive and otherwise inserts a new one. After a successful save
''' it refreshes every View_Access list hosted in the main container's panel.
''' </summary>
Public Class AddRoles
    Private _data As New My_Data
    Private _iResult As Boolean
    Private _script As String
    Private dt As DataTable = New DataTable

    Sub New(ID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        idnumber = ID
    End Sub
    Private Sub AddRoles_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Crear Rol"
        ' When no row matches, as for a new role with id 0, the text box keeps its current text.
        dt = _data.Conect.SQLDataTable("select * from Roles where idnumber=" & idnumber)
        If dt.Rows.Count > 0 Then
            TextBox1.Text = dt.Rows(0)("Roles").ToString
        End If
    End Sub
    Dim idnumber As Integer
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        If TextBox1.Text.Length = 0 Then
            MsgBox("El campo esta vacio favor digitar un nombre de Rol, Favor Revisar", MsgBoxStyle.Information, "POSTrax")
            Return
        End If
        ' The name is trimmed and each single quote is doubled, so a name such as Jefe's stays
        ' inside the SQL string literal.
        If idnumber > 0 Then
            _script = "Update Roles set Roles='" & TextBox1.Text.Trim.ToString.Replace("'", "''") & "' where idnumber=" & idnumber
        Else
            _script = "insert into Roles (Roles) values ('" & TextBox1.Text.Trim.ToString.Replace("'", "''") & "')"
        End If
        _iResult = _data.Conect.SQLCommand(_script)
        ' On failure the text is kept so the user can retry.
        If _iResult = True Then
            TextBox1.Text = ""
            For Each Form In My.Forms.Container.Panel1.Controls.OfType(Of View_Access)()
                Form.LoadRol()
            Next
        End If
    End Sub
End Class
