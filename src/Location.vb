' A form for keeping product locations. Each location has a code, a description, a company and an
' area (Bodega or Tienda), and all of them are listed in a grid beside their company's short name.
' LoadData fills the company combo with the companies the user chosen on Form1 can access, fills
' the fixed area combo, and fills the grid. Double-clicking a grid row copies that record into the
' inputs. The menu item then runs SaveData, which updates when the code already exists for the
' chosen company and otherwise inserts under a newly generated code.
Imports SQLOperations
Imports Telerik.WinControls.UI

Public Class Location
    Dim SQL, MSG As New My_Data
    ''' <summary>
    ''' Holds the result of the last insert or update command; only a true value leads to the reload
    ''' and the success message.
    ''' </summary>
    Dim Ingreso As Boolean
    ''' <summary>
    ''' Clears both text inputs and rebinds every combo and the grid through LoadData.
    ''' </summary>
    Private Sub Limpiar()
        Codigo.Text = ""
        Descrip.Text = ""
        LoadData()
    End Sub
    Private Sub LoadData()
        Dim dt, dt1, dt2 As New DataTable
        ' The leading row with ID 0 is the placeholder that SaveData rejects; the user name has
        ' single quotes doubled before it is put into the SQL.
        dt = SQL.Conect.SQLDataTable("select ID=0,ShortName='Seleccione' 
                                                union all
                                                select IdBusiness,B.ShortName
                                                from AccesoEmpresa AE
	                                                join Users U
		                                                on AE.Users=u.Users
	                                                join Business B
		                                                on AE.IdBusiness=B.ID
                                                where U.Users='" & Convert.ToString(Form1.CboUsuario.SelectedValue).Replace("'", "''") & "'")

        ' Area IDs 1 and 2 match the CASE in the grid query, and 0 is the placeholder.
        dt1 = SQL.Conect.SQLDataTable("Select ID=0,ShortName='Seleccione' union all Select ID=1,ShortName='Bodega' union all Select ID=2,ShortName='Tienda'")

        cboempresa.DisplayMember = "ShortName"
        cboempresa.ValueMember = "ID"
        cboempresa.DataSource = dt
        cboArea.DisplayMember = "ShortName"
        cboArea.ValueMember = "ID"
        cboArea.DataSource = dt1

        ' Lists locations of every company, not only the user's; the inner join leaves out any
        ' location whose IDBusiness has no Business row.
        dt2 = SQL.Conect.SQLDataTable("select	l.ID,Codigo=L.Code,Descripcion=L.Description,Area=case when L.Area=0 then 'Seleccione' when L.Area=1 then 'Bodega' when L.Area=2 then 'Tienda' end,Empresa=B.ShortName
                                          from Location L 
                                              join Business B
		                                          on l.IDBusiness=b.ID")
        RadGridView1.DataSource = dt2
        ' Column 0 is the location ID; it stays in the data because the double-click handler reads
        ' it.
        RadGridView1.Columns(0).IsVisible = False
    End Sub
    Private Sub Location_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Title_Name1.LblTituloVenta.Text = "Ubicaciones Productos"
        Try
            LoadData()

        Catch ex As Exception
            MsgBox("Ocurrio el Siguiente error: " & ex.Message, MsgBoxStyle.Information, "Error Location")
        End Try
    End Sub
    Private Sub SaveData()
        Dim dt As New DataTable

        ' If a stored row of the chosen company already has the shown code, the save is an update.
        ' Otherwise a new code is generated and inserted.
        dt = SQL.Conect.SQLDataTable("Select * from Location where Code='" & Codigo.Text.Replace("'", "''") & "' and IDBusiness=" & cboempresa.SelectedValue)

        ' In the insert branch the generated code overwrites whatever the user typed in Codigo.
        If dt.Rows.Count = 0 Then
            ' Takes the company's highest numeric code plus one, or 1 when it has none, and pads
            ' it with zeros to five characters: a maximum of 42 gives 43, length 2, so '000' +
            ' '43' gives '00043'.
            Codigo.Text = SQL.Conect.SQLDlookup("Case when len(isnull(max(CAST(Code as int))+1,1))=1 then RIGHT('0000' +CONVERT(varchar(8),isnull(max(CAST(Code as int))+1,1),8),5)
				                                     when len(isnull(max(CAST(Code as int))+1,1))=2 then RIGHT('000' +CONVERT(varchar(8),isnull(max(CAST(Code as int))+1,1),8),5)
				                                     when len(isnull(max(CAST(Code as int))+1,1))=3 then RIGHT('00' +CONVERT(varchar(8),isnull(max(CAST(Code as int))+1,1),8),5)
				                                     when len(isnull(max(CAST(Code as int))+1,1))=4 then RIGHT('0' +CONVERT(varchar(8),isnull(max(CAST(Code as int))+1,1),8),5)
				                                     when len(isnull(max(CAST(Code as int))+1,1))=5 then RIGHT(CONVERT(varchar(8),isnull(max(CAST(Code as int))+1,1),8),5) end",
                                                                      "Location", "IDBusiness=" & cboempresa.SelectedValue).ToString

            ' Runs after code generation, so Codigo is already filled; in practice this catches an
            ' empty description or a placeholder selection of 0.
            If Codigo.Text = "" Or Descrip.Text = "" Or cboempresa.SelectedValue = 0 Or cboArea.SelectedValue = 0 Then
                MsgBox("No puede dejar Campos vacios", MsgBoxStyle.Information, "POSTrax")
                Exit Sub
            End If
            Dim sql1 As String
            sql1 = "Insert into Location (Code,Description,IDBusiness,Area) " &
                    " values ('" & Codigo.Text.ToString.Replace("'", "''") & "','" & Descrip.Text.ToString.Replace("'", "''") & "'," & cboempresa.SelectedValue & "," & cboArea.SelectedValue & ")"
            Ingreso = SQL.Conect.SQLCommand(sql1)
        Else
            Dim sql1 As String
            If Codigo.Text = "" Or Descrip.Text = "" Or cboempresa.SelectedValue = 0 Or cboArea.SelectedValue = 0 Then
                MsgBox("No puede dejar Campos vacios", MsgBoxStyle.Information, "POSTrax")
                Exit Sub
            End If
            ' The WHERE clause uses the same code and company that found the row, so IDBusiness is
            ' rewritten with its current value.
            sql1 = "Update Location set Description='" & Descrip.Text.ToString.Replace("'", "''") & "',IDBusiness=" & cboempresa.SelectedValue & ",Area=" & cboArea.SelectedValue & " Where Code='" & Codigo.Text.Replace("'", "''") & "' and IDBusiness=" & cboempresa.SelectedValue
            Ingreso = SQL.Conect.SQLCommand(sql1)
        End If

        ' The grid is reloaded only on success, and the same message appears for both insert and
        ' update.
        If Ingreso Then
            LoadData()
            MsgBox("Locacion fue agregar exitosamente", MsgBoxStyle.Information, "POSTrax")
        End If
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Try
            ' Any exception from SaveData, including a failed query, is shown in a message box
            ' instead of escaping the handler.
            SaveData()
        Catch ex As Exception
            MsgBox("Ocurrio el Siguiente error: " & ex.Message, MsgBoxStyle.Information, "Error Location")
        End Try
    End Sub

    Private Sub RadGridView1_DoubleClick(sender As Object, e As EventArgs) Handles RadGridView1.DoubleClick
        Dim dt As New DataTable
        If RadGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Reads the hidden ID in cell 0, so the lookup does not depend on the visible columns.
        dt = SQL.Conect.SQLDataTable("Select * from Location where id=" & Convert.ToInt32(RadGridView1.CurrentRow.Cells(0).Value))
        If dt.Rows.Count > 0 Then
            ' Putting the record's code and company back into the inputs makes the next SaveData
            ' find this row and take the update branch.
            cboempresa.SelectedValue = dt.Rows(0)("IDBusiness")
            Descrip.Text = dt.Rows(0)("Description").ToString
            cboArea.SelectedValue = dt.Rows(0)("Area")
            Codigo.Text = dt.Rows(0)("Code").ToString
        End If
    End Sub
End Class
