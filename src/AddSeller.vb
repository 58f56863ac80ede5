Imports ZalreVan
Imports ZalreVan.ZalreVan
''' <summary>
''' Edits one employee account: on load it fills the text boxes from the Employe row named by
''' _EmployeCod and merges the list of businesses, with this user's access flags, into DataSet1's
''' Table1. Save inserts or updates the Employe row and the Users login, then rewrites the user's
''' AccesoEmpresa rows from the checked grid rows. The two status menu items set Status to 1 or 0 in
''' both Employe and Users, so Status 0 means active. _EmployeCod is the shared state: the caller
''' sets it before the form loads, and Save sets it to the saved code.
''' </summary>
Public Class AddSeller
    Dim _SQL As New My_Data
    Dim _MSG As New My_Data
    Dim _Encry As New My_Data.Encrypt
    ''' <summary>
    ''' Holds the result of the last SQLCommand run in Save, and that last result alone decides
    ''' whether the success path runs.
    ''' </summary>
    Dim Ingreso As Boolean
    Dim cambio As Boolean
    ''' <summary>
    ''' Values above zero make LoadData read an existing employee; zero or less leaves the fields
    ''' empty for a new one.
    ''' </summary>
    Public _EmployeCod As Integer
    Dim isChecked As Boolean = False
    Dim dtAcceso, dtExisteEmple, dtStatus, dtEmpl As New DataTable
    Dim dtGridData, dtEmpresa As New DataTable
    Dim dtUserBodega As New DataTable

    ''' <summary>
    ''' Deactivates after two confirmations by setting Status=1 on the Employe row and the Users row
    ''' whose Users column equals the employee code, then reloads the form.
    ''' </summary>
    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        Dim codEmp As Integer
        codEmp = _EmployeCod
        If MsgBox("Esta seguro de realizar la baja de Acceso?", vbQuestion + vbCritical + vbYesNo) = vbYes Then
            If MsgBox("Esta realmene seguro de realizar la baja  de Acceso?", vbQuestion + vbCritical + vbYesNo) = vbYes Then
                _SQL.Conect.SQLCommand("update dbo.Employe set Status=1 where Cod_Empleoye='" & codEmp & "'")
                _SQL.Conect.SQLCommand("update dbo.Users set Status=1 where Users='" & codEmp & "'")
                LoadData()
                MsgBox("Datos actualizados correctamente.", MsgBoxStyle.Information, "POSTrax")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reactivates the employee by putting Status back to 0 in both tables, with the same two
    ''' confirmations and reload.
    ''' </summary>
    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        Dim codEmp As Integer
        codEmp = _EmployeCod
        If MsgBox("Esta seguro de realizar la activacion  de Acceso?", vbQuestion + vbCritical + vbYesNo) = vbYes Then
            If MsgBox("Esta realmene seguro de realizar la baja  de Acceso?", vbQuestion + vbCritical + vbYesNo) = vbYes Then
                _SQL.Conect.SQLCommand("update dbo.Employe set Status=0 where Cod_Empleoye='" & codEmp & "'")
                _SQL.Conect.SQLCommand("update dbo.Users set Status=0 where Users='" & codEmp & "'")
                LoadData()
                MsgBox("Datos actualizados correctamente.", MsgBoxStyle.Information, "POSTrax")
            End If
        End If
    End Sub
    Private Sub LoadData()
        Title_Name1.LblTituloVenta.Text = "Registro de Cuentas Usuarios"
        If _EmployeCod > 0 Then
            ' A matching Employe row must exist, since Rows(0) on an empty result throws.
            dtEmpl = _SQL.Conect.SQLDataTable("select * from Employe where Cod_Empleoye=" & _EmployeCod)
            Cod_Employe.Text = dtEmpl.Rows(0).Item("Cod_Empleoye").ToString()
            Nombre.Text = dtEmpl.Rows(0).Item("Name").ToString()
            Apellido.Text = dtEmpl.Rows(0).Item("LastName").ToString()
            Direccion.Text = dtEmpl.Rows(0).Item("Address").ToString()
            Identidad.Text = dtEmpl.Rows(0).Item("Identidad").ToString()
            Telefo.Text = dtEmpl.Rows(0).Item("Phone").ToString()
            txtEmail.Text = dtEmpl.Rows(0).Item("Email").ToString()

        End If
        ' The left join returns every business, with idnumber 0 where this user has no
        ' AccesoEmpresa row; for a new employee the code box is empty, so every business gets 0.
        dtEmpresa = _SQL.Conect.SQLDataTable("Select B.ID,idnumber=isnull(AE.idnumber,0),B.ShortName,AE.Activo
                                              from Business B
	                                              left join AccesoEmpresa AE
		                                              on B.ID=AE.IdBusiness and AE.Users='" & SqlText(Cod_Employe.Text) & "'")
        ' Only the first business row is tested: if it has idnumber 0, the whole list is reloaded
        ' with idnumber equal to each business's own ID, and the Activo column is dropped.
        If dtEmpresa.Rows.Count > 0 Then
            Dim idnumer As String
            idnumer = dtEmpresa.Rows(0).Item("idnumber")
            If idnumer = 0 Then
                dtEmpresa = _SQL.Conect.SQLDataTable("Select ID,idnumber=ID,ShortName from Business")
            End If
        End If
        ' Merge combines these rows into Table1 instead of replacing its contents.
        DataSet1.Tables("Table1").Merge(dtEmpresa)

    End Sub
    Private Sub Save()
        Try
            RadMenu1.Enabled = False
            If Nombre.Text = "" Or Apellido.Text = "" Or txtEmail.Text.Length = 0 Then
                MsgBox("No puede dejar campos en blancos", MsgBoxStyle.Information, "POSTrax")
                RadMenu1.Enabled = True
                Exit Sub
            End If
            ' The code box decides insert versus update, so an empty box takes the insert path.
            dtExisteEmple = _SQL.Conect.SQLDataTable("select * from Employe where Cod_Empleoye='" & SqlText(Cod_Employe.Text) & "'")

            If dtExisteEmple.Rows.Count = 0 Then
                ' The next employee code comes from Parameters, and a NULL there yields 2016001.
                Cod_Employe.Text = _SQL.Conect.SQLDlookup("isnull(Cod_Empleoye,2016001)", "Parameters", "").ToString()
                Ingreso = _SQL.Conect.SQLCommand("insert into Employe (Cod_Empleoye,Name,LastName,Date_register,Address,Identidad,Phone,Email)
                                              values ('" & SqlText(Cod_Employe.Text) & "','" & SqlText(Nombre.Text.ToString()) & "','" & SqlText(Apellido.Text.ToString()) & "',Getdate(),'" & SqlText(Direccion.Text.ToString()) & "','" & SqlText(Identidad.Text) & "','" & SqlText(Telefo.Text.ToString()) & "','" & SqlText(txtEmail.Text.ToString()) & "') ")

                ' A login row is created only when a password was typed; it starts active, not
                ' first-time, and must be changed after 30 days.
                If Clave.Text.Length > 0 Then
                    Ingreso = _SQL.Conect.SQLCommand("Insert into Users (Users,Password,NextChangePaswords,Status,IsFirtsTime) 
                                              values ('" & SqlText(Cod_Employe.Text) & "','" & SqlText(_Encry.encryptMe(Clave.Text.ToString())) & "',DATEADD(dd,30,GETDATE()),0,0)")
                End If
            Else
                Ingreso = _SQL.Conect.SQLCommand("update Employe set  Name='" & SqlText(Nombre.Text.ToString()) & "',Email='" & SqlText(txtEmail.Text.ToString()) & "'  ,LastName='" & SqlText(Apellido.Text.ToString()) & "',Identidad='" & SqlText(Identidad.Text) & "',Phone='" & SqlText(Telefo.Text.ToString()) & "' where Cod_Empleoye='" & SqlText(Cod_Employe.Text) & "'")
                If Clave.Text.Length > 0 Then
                    ' This update matches on _EmployeCod rather than on the code box.
                    cambio = _SQL.Conect.SQLCommand("Update Users Set Password='" & SqlText(_Encry.encryptMe(Clave.Text.ToString())) & "',NextChangePaswords=DATEADD(dd,30,GETDATE()),IsFirtsTime=0 
                                              where Users='" & _EmployeCod & "'")
                End If
            End If
            ' i makes the delete run once, before the first grid row, so the user's access rows
            ' are replaced as a whole; an empty grid deletes nothing.
            Dim i As Integer = 1
            For Each rowView As Telerik.WinControls.UI.GridViewRowInfo In RadGridView1.Rows
                If i = 1 Then
                    _SQL.Conect.SQLCommand("delete from AccesoEmpresa where Users='" & SqlText(Cod_Employe.Text) & "'")
                End If

                Bool(rowView.Cells(2).Value)

                ' Cell 2 holds the access check and cell 0 the business ID.
                If Bool(rowView.Cells(2).Value) Then
                    Dim AccesoEmpresa As Integer
                    AccesoEmpresa = Convert.ToInt32(rowView.Cells(0).Value)
                    Dim sql As String = "insert into AccesoEmpresa (Users,IdBusiness,activo) values ('" & SqlText(Cod_Employe.Text) & "'," & AccesoEmpresa & ",'True')"
                    Ingreso = _SQL.Conect.SQLCommand(sql)

                End If
                i = 2
            Next

            If Ingreso = True Then
                RadMenu1.Enabled = True
                MsgBox("Registros salvados correctamente", MsgBoxStyle.Information, "POSTrax")
                ' For a new employee the counter is advanced: code 2016005 stores 2016006 in every
                ' Parameters row.
                If dtExisteEmple.Rows.Count = 0 Then
                    Dim existeNumero As Integer = CInt(Cod_Employe.Text)
                    existeNumero += 1
                    _SQL.Conect.SQLCommand("Update Parameters set Cod_Empleoye=" & existeNumero)
                End If

                _EmployeCod = CInt(Cod_Employe.Text)
                DisplayWindows.Hide()
            End If
        Catch ex As Exception
            RadMenu1.Enabled = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, "POSTrax")
        End Try
    End Sub

    ''' <summary>
    ''' Doubles single quotes for use inside SQL literals: O'Neil becomes O''Neil.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Nothing and DBNull give False; any other value goes through CBool, which throws for text
    ''' such as "abc".
    ''' </summary>
    Public Shared Function Bool(ByVal Item As Object) As Boolean
        Return Not Item Is Nothing AndAlso Not IsDBNull(Item) AndAlso CBool(Item)
    End Function

    ''' <summary>
    ''' LoadData runs here, so _EmployeCod has to be set before the form is shown.
    ''' </summary>
    Private Sub AddSeller_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadData()
    End Sub

    Private Sub RadButton3_Click(sender As Object, e As EventArgs) Handles RadButton3.Click

    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Save()
    End Sub
End Class
