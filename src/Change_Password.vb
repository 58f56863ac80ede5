' Lets the user selected in Form1's user combo change their stored password. On load, the form
' reads that user's Users row, shows the employee name and keeps the stored Password text as a
' token, with the new-password fields disabled. Pressing Enter in the token box enables those
' fields only when the entry matches the token. The save button then writes the encrypted new
' password back to the same Users row.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Imports Telerik.WinControls.Data
Imports System.Runtime.Remoting.Messaging
Imports SQLOperations

Public Class Change_Password
    Private _SQL As New My_Data
    Private _MSG As New My_Data
    Private Encry As New My_Data.Encrypt
    Private dt As New DataTable
    Private ingreso As Boolean
    Private token As String
    Private Sub Change_Password_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both this lookup and the later update key on the same combo value, so the row read here
        ' is the row written.
        dt = _SQL.Conect.SQLDataTable("Select * from Users where Users='" & SqlText(Form1.CboUsuario.SelectedValue) & "'")
        If dt.Rows.Count > 0 Then
            lblUser.Text = "Usario: " & _SQL.Conect.SQLDlookup("name", "Employe", "cod_empleoye=" & dt.Rows(0)("Users"))
            token = dt.Rows(0)("Password").ToString
        End If
        Title_Name1.LblTituloVenta.Text = "Cambiar Clave de Acceso"
        Confirmar.Enabled = False
        Nueva.Enabled = False
    End Sub

    Private Function SqlText(value As Object) As String
        ' Doubles single quotes so text fits inside a SQL literal, e.g. O'Brien becomes O''Brien.
        Return Convert.ToString(value).Replace("'", "''")
    End Function

    Private Sub RadButton2_Click(sender As Object, e As EventArgs) Handles RadButton2.Click
        Me.Close()
    End Sub

    Private Sub RadTextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles RadTextBox1.KeyDown
        If e.KeyData = Keys.Enter Then
            ' The token is checked against the stored Password text both as typed and in encrypted
            ' form. After a change, that text is the encrypted form of the new password.
            If RadTextBox1.Text.Trim <> token AndAlso Encry.encryptMe(RadTextBox1.Text.Trim) <> token Then
                MsgBox("Token ingresado no es correcto favor revisar, intentar nuevamente.", MsgBoxStyle.Information, "POSTrax")
            Else
                Confirmar.Enabled = True
                Nueva.Enabled = True
            End If
        End If
    End Sub

    Private Sub RadButton1_Click(sender As Object, e As EventArgs) Handles RadButton1.Click
        ' Both fields are trimmed before comparing, so " abc" and "abc " match, and the trimmed
        ' text is what gets encrypted.
        If Nueva.Text.ToString.Trim <> Confirmar.Text.ToString.Trim Then
            MsgBox("Error clave no coincide", MsgBoxStyle.Information, "POSTrax")
        Else
            ingreso = _SQL.Conect.SQLCommand("Update Users set Password='" & SqlText(Encry.encryptMe(Confirmar.Text.ToString.Trim)) & "' where Users='" & SqlText(Form1.CboUsuario.SelectedValue) & "'")
            ' If the update reports failure, the form stays open with no message.
            If ingreso Then
                MsgBox("Cambio de contraseña efectuado", MsgBoxStyle.Information, "POSTrax")
                Me.Close()
            End If
        End If
    End Sub
End Class
