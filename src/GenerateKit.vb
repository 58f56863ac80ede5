''' <summary>
''' Builds a product kit: the code typed in ComboBox1 is stored in Part_Definition as a kit, and
''' non-kit parts found by a code search are attached to it as pending Part_Kits rows, which can be
''' removed before the kit is finalized. The steps follow the enabled controls: RadButton3 registers
''' the kit and unlocks the search box, the add and remove buttons and the menu item, RadButton1
''' adds ticked parts, RadButton2 deletes ticked pending rows, and RadMenuItem1 confirms them.
''' ComboBox1's text is the key in every query, so changing it between steps moves later work to
''' another kit.
''' </summary>
Public Class GenerateKit
    Dim _SQL As New My_Data
    Dim _MSG As New My_Data()
    Dim dt As New DataTable
    Public Cod As String
    Dim ingreso As Boolean
    Public _saveValidate As Boolean = False
    ''' <summary>
    ''' Set as a cell of DataGridView1 is left and read by CellParsing, so parsing acts only on a
    ''' cell that was being edited.
    ''' </summary>
    Private blnEditMode As Boolean = False

    Private Sub RadButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton3.Click
        Try
            If ComboBox1.Text.Length = 0 Then
                _MSG.SetMessage("No puede dejar en blanco, es Necesario definir Medida", True, "GarraLix")
                Exit Sub
            End If

            ' The combo text is stored as both code and description, flagged Is_Kit=1, with the
            ' user taken from Form1's user combo; single quotes are doubled so the text fits
            ' inside SQL literals.
            ingreso = _SQL.Conect.SQLCommand("Insert into Part_Definition (Cod_Product,Description,Is_Kit,Users) values ('" & ComboBox1.Text.ToString.Replace("'", "''") & "','" & ComboBox1.Text.ToString.Replace("'", "''") & "',1,'" & Convert.ToString(Form1.CboUsuario.SelectedValue).Replace("'", "''") & "')")
            ' The kit-building controls stay disabled unless the insert reports success.
            If ingreso Then
                TextBox1.Enabled = True
                RadButton1.Enabled = True
                RadButton2.Enabled = True
                RadMenuItem1.Enabled = True
            End If
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error: " & ex.Message, True, "MIBENIA")
        End Try

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Matches any part whose code contains the typed text and that is not a kit
                ' (Is_Kit not 1, or null); typing "AB" matches "XAB12".
                dt = _SQL.Conect.SQLDataTable("Select Cod_Product as Cod,Description as Descp from Part_Definition where (is_kit!=1 or Is_Kit is null) and Cod_Product like '%" & TextBox1.Text.Replace("'", "''") & "%'")
                ' With no match the grid keeps its previous results.
                If dt.Rows.Count > 0 Then
                    DataGridView1.DataSource = dt
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RadButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton1.Click
        Try
            For Each Myrow As DataGridViewRow In DataGridView1.Rows
                Dim CheckCell As New DataGridViewCheckBoxCell
                CheckCell = Myrow.Cells(2)
                ' An unset tick box counts as unticked; only the exact string "True" adds the row.
                If CheckCell.Value Is Nothing Then CheckCell.Value = "False"
                Dim original = CheckCell.Value.ToString
                Select Case original
                    Case "True"
                        ' Cell 1 holds the part code, which becomes a child of the kit with Status
                        ' 0, meaning not yet confirmed.
                        ingreso = _SQL.Conect.SQLCommand("Insert into Part_Kits (Part_KitFather,Part_KitSon,Status) values ('" & ComboBox1.Text.Replace("'", "''") & "','" & Convert.ToString(Myrow.Cells(1).Value).Replace("'", "''") & "',0)")
                        Dim Dt2 As New DataTable
                        ' Reloads every pending child of this kit, so DataGridView2 shows the
                        ' earlier additions as well as this one.
                        Dt2 = _SQL.Conect.SQLDataTable("SElect ID,PartKitF=Part_KitFather,PartKit=Part_KitSon from Part_Kits where Status=0 and Part_KitFather='" & ComboBox1.Text.Replace("'", "''") & "'")

                        ' Unticking stops a second click from inserting the same part again.
                        CheckCell.Value = "False"
                        TextBox1.Text = ""
                        DataGridView2.DataSource = Dt2
                End Select
            Next
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error:" & ex.Message, True, "GarraLix")
        End Try
    End Sub

    Private Sub DataGridView1_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        blnEditMode = DataGridView1.IsCurrentCellInEditMode
    End Sub

    Private Sub DataGridView1_CellParsing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs) Handles DataGridView1.CellParsing
        ' When the flag is set, a parsed value in the code column is copied to the public Cod, and
        ' BeginEdit(False) puts the cell back into edit mode.
        If blnEditMode = True Then
            If DataGridView1.Columns(e.ColumnIndex).Name = "CodDataGridViewTextBoxColumn" Then
                Cod = e.Value
            End If
            DataGridView1.BeginEdit(False)
        End If
    End Sub


    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Only formatting and preferred-size errors are silenced; errors in other contexts keep
        ' the grid's default handling.
        If ((e.Context = DataGridViewDataErrorContexts.Formatting) Or (e.Context = DataGridViewDataErrorContexts.PreferredSize)) Then e.ThrowException = False
    End Sub

    Private Sub DataGridView2_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView2.DataError
        If ((e.Context = DataGridViewDataErrorContexts.Formatting) Or (e.Context = DataGridViewDataErrorContexts.PreferredSize)) Then e.ThrowException = False
    End Sub

    Private Sub RadButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton2.Click
        Try
            For Each Myrow As DataGridViewRow In DataGridView2.Rows
                Dim CheckCell As New DataGridViewCheckBoxCell
                ' Column 3 is the tick box; column 0 carries the Part_Kits ID used for the delete.
                CheckCell = Myrow.Cells(3)
                If CheckCell.Value Is Nothing Then CheckCell.Value = "False"
                Dim original = CheckCell.Value.ToString
                Select Case original
                    Case "True"
                        ingreso = _SQL.Conect.SQLCommand("Delete from Part_Kits where ID=" & Myrow.Cells(0).Value)

                        CheckCell.Value = "False"
                End Select
            Next
            ' The grid is shown again once every ticked row is deleted: rebinding it inside the loop ends the loop.
            Dim Dt2 As New DataTable
            Dt2 = _SQL.Conect.SQLDataTable("SElect ID,PartKitF=Part_KitFather,PartKit=Part_KitSon from Part_Kits where Status=0 and Part_KitFather='" & ComboBox1.Text.Replace("'", "''") & "'")

            DataGridView2.DataSource = Dt2
        Catch ex As Exception
            _MSG.SetMessage("Ocurrio siguiente error:" & ex.Message, True, "GarraLix")
        End Try
    End Sub

    Private Sub RadMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem1.Click
        Try
            ' Sets all of the kit's child rows to Status 1. After that they no longer appear in
            ' the pending list, and the screen is reset for a new kit.
            ingreso = _SQL.Conect.SQLCommand("Update Part_Kits set Status=1 where Part_KitFather='" & ComboBox1.Text.Replace("'", "''") & "'")
            If ingreso Then
                _MSG.SetMessage("Kit Generado correctamente", True, "GarraLix")
                DataGridView1.DataSource = Nothing
                DataGridView2.DataSource = Nothing
                RadButton3.Enabled = True
                TextBox1.Text = ""
                Dim dt As New DataTable
                ' The union puts a "Seleccione" row first, followed by every kit code, so the list
                ' always has at least the placeholder row.
                dt = _SQL.Conect.SQLDataTable("select Cod_Product='Seleccione' union all Select Cod_Product from Part_Definition where Is_Kit=1")
                If dt.Rows.Count > 0 Then
                    ComboBox1.DisplayMember = "Cod_Product"
                    ComboBox1.ValueMember = "Cod_Product"
                    ComboBox1.DataSource = dt
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GenerateKit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As New DataTable
        ' Fills the kit list on opening with the same query used after a kit is confirmed.
        dt = _SQL.Conect.SQLDataTable("select Cod_Product='Seleccione' union all Select Cod_Product from Part_Definition where Is_Kit=1")
        If dt.Rows.Count > 0 Then
            ComboBox1.DisplayMember = "Cod_Product"
            ComboBox1.ValueMember = "Cod_Product"
            ComboBox1.DataSource = dt
        End If

    End Sub
End Class
