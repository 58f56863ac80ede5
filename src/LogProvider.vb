' Shows the provider cost log for one part code and lets the user edit an entry's cost or delete
' an entry. Part must be set before the form loads. loaddata queries the data and binds the grid
' and combo box, and it runs again after each successful update or delete. Double-clicking a row
' fills lblID, TextBox2 and ComboBox1, and the update handler reads these back.
Imports System.Globalization

Public Class LogProvider
    Private sql As New My_Data
    Private dt As New DataTable
    Private dtProvider As New DataTable
    Public Part As String
    Private iResult As Boolean = False
    Private Sub LogProvider_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loaddata()
    End Sub

    Private Sub loaddata()
        ' Single quotes in Part are doubled so the value stays inside the SQL string literal.
        dt = sql.Conect.SQLDataTable("Select CP.ID,CP.CostProduct,Name_Provider=P.Company,CP.DateRegister,CP.Part,CP.ID_Provider from [dbo].[CostLogProvider] CP join Provider P on cp.ID_Provider=P.ID where Part ='" & Replace(Me.Part, "'", "''") & "'")
        ' An extra row with ID 0 is added through the union, and ORDER BY sorts the whole result
        ' by its second column, the label.
        dtProvider = sql.Conect.SQLDataTable("Select ID=0,Proveedor='Sin Definir' union all Select dt.ID,Proveedor='Nombre: '+dt.Proveedor+'-- Compañia'+dt.Company  from (  select ID,Proveedor=case when Name_Provider='' then 'No Definido' else Name_Provider end,Company  from Provider)dt order by 2 desc ")
        RadGridView1.DataSource = dt
        If dt.Rows.Count > 0 Then
            lblCodigoProducto.Text = Me.Part
            ' By the SELECT order, columns 0, 4 and 5 are ID, Part and ID_Provider.
            Me.RadGridView1.Columns(0).IsVisible = False
            Me.RadGridView1.Columns(4).IsVisible = False
            Me.RadGridView1.Columns(5).IsVisible = False
        End If
        ComboBox1.DisplayMember = "Proveedor"
        ComboBox1.ValueMember = "ID"
        ComboBox1.DataSource = dtProvider
    End Sub
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Try
            Dim cost As Decimal
            Dim id As Long
            ' Invariant culture means "12.50" parses with a dot in any locale. Thousands
            ' separators aren't allowed, so "1,250" fails and nothing is updated.
            If Decimal.TryParse(TextBox2.Text, NumberStyles.AllowDecimalPoint Or NumberStyles.AllowLeadingSign Or NumberStyles.AllowLeadingWhite Or NumberStyles.AllowTrailingWhite, CultureInfo.InvariantCulture, cost) AndAlso Long.TryParse(lblID.Text, id) Then
                iResult = sql.Conect.SQLCommand("Update CostLogProvider set CostProduct=" & cost.ToString(CultureInfo.InvariantCulture) & " where ID=" & id.ToString(CultureInfo.InvariantCulture))
                If iResult Then
                    loaddata()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        Try
            Dim _Result = False
            ' Cell 0 holds the ID. With no current row, the exception is caught and its message is
            ' shown.
            _Result = sql.Conect.SQLCommand("Delete from CostLogProvider where ID=" & Me.RadGridView1.CurrentRow.Cells(0).Value)
            If _Result Then
                loaddata()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RadGridView1_DoubleClick(sender As Object, e As EventArgs) Handles RadGridView1.DoubleClick
        If Me.RadGridView1.CurrentRow Is Nothing Then Return
        lblID.Text = Me.RadGridView1.CurrentRow.Cells(0).Value
        TextBox2.Text = Convert.ToString(Me.RadGridView1.CurrentRow.Cells(1).Value, CultureInfo.InvariantCulture)
        ' Cell 5 is ID_Provider, which matches the combo box's ValueMember "ID".
        ComboBox1.SelectedValue = Me.RadGridView1.CurrentRow.Cells(5).Value

    End Sub
End Class
