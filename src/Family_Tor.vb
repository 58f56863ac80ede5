''' <summary>
''' Creates or edits one Family_Part row, which holds a description and a business id. On load, the
''' business combo box is filled with the businesses linked to the user chosen in Form1's
''' CboUsuario, headed by a "Seleccione" entry whose value is 0. If the caller sets the public ID
''' above zero before the form loads, that row's values are loaded into the controls. The save menu
''' item updates that row when ID is above zero and inserts a new row otherwise.
''' </summary>
Public Class Family_Tor
    Dim dt As New DataTable, dtEmpresa As New DataTable
    Dim MSG As New My_Data, SQL As New My_Data
    Public ID As Integer
    Dim Ingreso As Boolean
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Try
            ' A value of 0 means the "Seleccione" placeholder is still selected, so a business
            ' must be picked.
            If Descrip.Text.Length = 0 Or ComboBox1.SelectedValue = 0 Then
                MsgBox("No puede dejar en blanco, Favor revisar",  vbInformation, "BralaRen")
                Exit Sub
            End If
            If ID > 0 Then
                Ingreso = SQL.Conect.SQLCommand("Update Family_Part set Descripcion='" & Descrip.Text.ToString.Replace("'", "''") & "', IDBussines='" & ComboBox1.SelectedValue & "' where Id=" & ID)
                If Ingreso Then
                    MSG.SetMessage("Actualizacion Exitosa", True, "POSTrax")
                End If
            Else
                Ingreso = SQL.Conect.SQLCommand("Insert into Family_Part (Descripcion,IDBussines) values ('" & Descrip.Text.ToString.Replace("'", "''") & "','" & ComboBox1.SelectedValue & "')")
                If Ingreso Then
                    MsgBox("Ingreso Exitosamente", vbInformation, "BralaRen")
                    ' ID stays 0 after an insert, so each later save inserts another row.
                    Descrip.Text = ""
                End If
            End If
        Catch ex As Exception
            MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, False, "Add Family")
        End Try
    End Sub

    Private Sub Family_Tor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dtEmpresa = SQL.Conect.SQLDataTable("select ID=0,ShortName='Seleccione' 
                                                 union all
                                                 select IdBusiness,B.ShortName
                                                 from AccesoEmpresa AE
	                                                 join Users U
		                                                 on AE.Users=u.Users
	                                                 join Business B
		                                                 on AE.IdBusiness=B.ID
                                                 where U.Users='" & Replace(CStr(Form1.CboUsuario.SelectedValue), "'", "''") & "'")
            ' The union always yields the placeholder row, so this holds even when the user has no
            ' businesses.
            If dtEmpresa.Rows.Count > 0 Then
                ComboBox1.DisplayMember = "ShortName"
                ComboBox1.ValueMember = "ID"
                ComboBox1.DataSource = dtEmpresa
            End If

            If ID > 0 Then
                dt = SQL.Conect.SQLDataTable("Select * from Family_Part where id=" & ID)
                Descrip.text = dt.Rows(0)("Descripcion").ToString
                ' This runs after the DataSource is bound, so the stored id can match an item's ID
                ' value.
                ComboBox1.SelectedValue = dt.Rows(0)("IDBussines")

            End If
        Catch ex As Exception

        End Try
    End Sub


End Class
