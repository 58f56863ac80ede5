Imports SQLOperations
Public Class AddCitys
    ''' <summary>
    ''' Ingreso holds the result of the last save; RadMenuItem1_Click sets it and reloads the grid
    ''' only when it is True.
    ''' </summary>
    Dim Ingreso As Boolean
    Dim MSG As My_Data = New My_Data
    Dim SQL As My_Data = New My_Data


    Private Sub LoadData()
        Dim DTable As New DataTable
        Dim DConfig As New DataTable
        Dim Encabezado As New DataTable
        Dim PosicEncabez As New DataTable

        ' Every Citys row is re-read and rebound, so after a save the grid shows the current table
        ' contents.
        DTable = SQL.Conect.SQLDataTable("Select * from Citys")
        DataGridView1.DataSource = DTable
    End Sub

    Private Sub AddCitys_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadData()
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        If RadTextBox1.Text.Length = 0 Then
            MSG.SetMessage("Es necesario digitar una ciudad para poder Registrarla", True, "POSTrax")
            Exit Sub
        End If

        Dim Actualizado As Boolean = False
        Dim TodoOk As Boolean = True
        ' Column 0 is read as a checkbox and column 1 as the row id; each checked row gets its
        ' Descripcion replaced by the typed text.
        For Each Fila As DataGridViewRow In DataGridView1.Rows
            Dim Celda1 As New DataGridViewCheckBoxCell
            Celda1 = Fila.Cells(0)
            Dim Celda2 As New DataGridViewTextBoxCell
            Celda2 = Fila.Cells(1)
            ' An untouched checkbox cell holds Nothing, so it becomes "False" before ToString is
            ' called on it.
            If Celda1.Value Is Nothing Then
                Celda1.Value = "False"
            End If

            Select Case Celda1.Value.ToString
                Case "True"
                    TodoOk = SQL.Conect.SQLCommand("Update Citys set Descripcion='" & RadTextBox1.Text.ToString.Replace("'", "''") & "' where id =" & Celda2.Value & " ") And TodoOk
                    Actualizado = True


            End Select

        Next
        ' A new row is inserted only when no row was checked; otherwise the combined update result
        ' decides.
        If Actualizado Then
            Ingreso = TodoOk
        Else
            ' Single quotes are doubled so they stay inside the SQL string literal.
            Ingreso = SQL.Conect.SQLCommand("Insert into Citys (Descripcion) values ('" & RadTextBox1.Text.ToString.Replace("'", "''") & "') ")
        End If


        If Ingreso = True Then
            MSG.SetMessage("Dato agregado correctamente.", True, "BralaRen")
            LoadData()
        End If

    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Only formatting and preferred-size errors are silenced; any other data error still
        ' raises.
        If e.Context = DataGridViewDataErrorContexts.Formatting Or e.Context = DataGridViewDataErrorContexts.PreferredSize Then
            e.ThrowException = False
        End If
    End Sub
End Class
