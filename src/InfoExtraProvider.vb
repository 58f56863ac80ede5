''' <summary>
''' Shows and saves the name and phone entries stored in Provider_DataExtra for the provider code in
''' lblCodProvider. On load, the rows for that code are bound to the grid and merged into DataSet1,
''' but only if any exist. Saving deletes the stored rows for the code, if the query finds some, and
''' then inserts every grid row. Each command's result is folded into _Result, so a single failure
''' shows a warning and the form stays open. Row validation stops a grid row from being committed
''' while its third cell is empty.
''' </summary>
Public Class InfoExtraProvider
    Dim _SQL As New My_Data
    Dim _MSG As New My_Data
    Dim _Result As Boolean
    Private Sub InfoExtraProvider_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Single quotes in the code are doubled so the value stays inside the SQL string literal.
        Dim DT As DataTable = _SQL.Conect.SQLDataTable("Select name_provider,Phone_provider from dbo.Provider_DataExtra where Code_Provider='" & Replace(lblCodProvider.Text, "'", "''") & "'")
        If DT.Rows.Count > 0 Then
            RadGridView1.DataSource = DT
            DataSet1.Merge(DT)
        End If

    End Sub
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Try
            Dim DT As DataTable = _SQL.Conect.SQLDataTable("Select name_provider,Phone_provider from dbo.Provider_DataExtra where Code_Provider='" & Replace(lblCodProvider.Text, "'", "''") & "'")
            ' Records stored for this code are removed first, then every grid row is inserted.
            _Result = True
            If DT.Rows.Count > 0 Then
                _Result = _SQL.Conect.SQLCommand("Delete from Provider_DataExtra where Code_Provider='" & Replace(lblCodProvider.Text, "'", "''") & "'")
            End If
            For i As Integer = 0 To RadGridView1.Rows.Count - 1
                ' And, not AndAlso, still runs each insert after a failure. With no grid rows,
                ' only the delete decides whether the save counts as a success.
                _Result = _Result And _SQL.Conect.SQLCommand("Insert Into Provider_DataExtra (Code_Provider,Name_Provider,Phone_Provider)  values ('" & Replace(lblCodProvider.Text, "'", "''") & "','" & Replace(Convert.ToString(RadGridView1.Rows(i).Cells("Name_Provider").Value), "'", "''") & "','" & Replace(Convert.ToString(RadGridView1.Rows(i).Cells("Phone_Provider").Value), "'", "''") & "')")
            Next
            If _Result Then
                _MSG.SetMessage("Datos a Proveedor agregados correctamente", True, "POSTrax")
                Me.Dispose()
                Me.Hide()
            Else
                MsgBox("No se pudieron guardar todos los datos del Proveedor", MsgBoxStyle.Exclamation, "POSTrax")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "POSTrax")
        End Try


    End Sub

    Private Sub RadGridView1_RowValidating(sender As Object, e As Telerik.WinControls.UI.RowValidatingEventArgs) Handles RadGridView1.RowValidating
        e.Row.ErrorText = String.Empty
        Dim dataRow = TryCast(e.Row, Telerik.WinControls.UI.GridViewDataRowInfo)
        If dataRow IsNot Nothing Then
            If e.Row.Cells(2).Value Is Nothing Then
                e.Row.ErrorText = "Empty value is not allowed"
                ' Cancelling keeps the row from being committed until the cell is filled.
                e.Cancel = True
            End If
        End If
    End Sub


End Class
