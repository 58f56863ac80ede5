''' <summary>
''' Lists suppliers from the Provider table in a grid and opens an Add_Provider control, hosted in a
''' plain modal form, to add or edit one. Load and the fourth menu item run the same query and hide
''' the first grid column, which holds the id. The edit item reads that hidden id from the current
''' row and passes it to Add_Provider with mode flag 1, while the add item passes flag 0 and no id.
''' A third item opens a fixed web address.
''' </summary>
Public Class ViewAllProvider
    ''' <summary>
    ''' The single data-access object used by both grid-loading methods.
    ''' </summary>
    Dim _SQL As New My_Data
    Private Sub ViewAllProvider_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim dt As New DataTable
            ' The aliases give Spanish display names, and the CASE shows 'Contado' only when
            ' Type_Prov is 1. Any other value, including NULL, shows 'Credito'.
            dt = _SQL.Conect.SQLDataTable("Select   id,Codigo=Code_Provider,Nombre=Name_Provider,Direccion=Address,
                                                    Empresa=Company,Telefono=Phone,Correo=Email,
                                                    Tipo=case when Type_Prov=1 then 'Contado' else 'Credito' end, RTN 
                                           from Provider")
            RadGridView1.DataSource = dt
            ' Column 0 is id. It is hidden from view but still read by the edit handler.
            RadGridView1.Columns.Item(0).IsVisible = False


        Catch ex As Exception
            ' On any failure the grid keeps whatever it showed before.
            MsgBox("Ocurrio el siguiente error: " & ex.Message, MsgBoxStyle.Critical, "CaltetoPOSTrax")
        End Try
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Using _Add_Provider As New Add_Provider()
            ' The host form takes the control's size, and both objects are disposed once the
            ' dialog closes.
            Using _frm As New Form
                _frm.Width = _Add_Provider.Width
                _frm.Height = _Add_Provider.Height
                _frm.Controls.Add(_Add_Provider)
                ' Flag 0 here, against 1 in the edit handler, tells Add_Provider which mode to run
                ' in.
                _Add_Provider._ISViewProvider = 0
                _frm.StartPosition = FormStartPosition.CenterScreen
                _frm.ShowDialog()
            End Using
        End Using
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        Using _Add_Provider As New Add_Provider()
            Using _frm As New Form
                _frm.Width = _Add_Provider.Width
                _frm.Height = _Add_Provider.Height
                _frm.Controls.Add(_Add_Provider)
                _Add_Provider._ISViewProvider = 1
                ' This guard prevents CInt from failing when no row is selected or the id cell is
                ' DBNull or Nothing. Exit Sub still disposes both objects through Using.
                If RadGridView1.CurrentRow Is Nothing OrElse IsDBNull(RadGridView1.CurrentRow.Cells.Item(0).Value) OrElse RadGridView1.CurrentRow.Cells.Item(0).Value Is Nothing Then
                    MsgBox("Ocurrio el siguiente error: Seleccionar un Proveedor", MsgBoxStyle.Information, "CaltetoPOSTrax")
                    Exit Sub
                End If
                ' The hidden id cell, for example 17, becomes the supplier key handed to the
                ' editor.
                _Add_Provider._iDProveedor = CInt(RadGridView1.CurrentRow.Cells.Item(0).Value)
                If _Add_Provider._iDProveedor.ToString.Length = 0 Then
                    MsgBox("Ocurrio el siguiente error: Seleccionar un Proveedor", MsgBoxStyle.Information, "CaltetoPOSTrax")
                    Exit Sub
                End If
                _frm.StartPosition = FormStartPosition.CenterScreen
                _frm.ShowDialog()
            End Using
        End Using
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        ' Giving a web address as FileName relies on the shell to open it in the default browser.
        Dim MyProcess As New Process
        With MyProcess
            .StartInfo.FileName = "http://validador.cpat.gob.hn/"
            .Start()
        End With
    End Sub

    Private Sub RadMenuItem4_Click(sender As Object, e As EventArgs) Handles RadMenuItem4.Click
        Try
            Dim dt As New DataTable
            ' Re-running the load query refreshes the grid with changes saved through the dialogs.
            dt = _SQL.Conect.SQLDataTable("Select   id,Codigo=Code_Provider,Nombre=Name_Provider,Direccion=Address,Empresa=Company,
                                                    Telefono=Phone,Correo=Email,Tipo=case when Type_Prov=1 then 'Contado' else 'Credito' end, RTN 
                                           from Provider")
            RadGridView1.DataSource = dt
            RadGridView1.Columns.Item(0).IsVisible = False


        Catch ex As Exception
            MsgBox("Ocurrio el siguiente error: " & ex.Message, MsgBoxStyle.Critical, "CaltetoPOSTrax")
        End Try
    End Sub

End Class
