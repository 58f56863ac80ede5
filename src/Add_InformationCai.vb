Partial Public Class Add_InformationCai
    Dim _SQL As New My_Data
    ' 0 registers a new CAI; an ID shows that CAI and its ranges.
    Public IDCAI As Integer


    Private Sub Add_InformationCai_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Title_Name1.LblTituloVenta.Text = "Registro de Datos SAR"
        ComboBox1.DisplayMember = "ShortName"
        ComboBox1.ValueMember = "ID"
        ComboBox1.DataSource = _SQL.Conect.SQLDataTable("select ID,ShortName from Business")
        ' Only a positive ID loads a registered CAI; otherwise the form stays open for a new one.
        If IDCAI > 0 Then Mostrar()
    End Sub

    Private Sub Mostrar()
        Dim dt = _SQL.Conect.Consultar("select * from Cai_Header where ID=@p0", IDCAI)
        ' An unknown ID leaves the form empty and editable.
        If dt.Rows.Count = 0 Then Return
        ComboBox1.SelectedValue = dt.Rows(0)("ID_Empire")
        txtCai.Text = dt.Rows(0)("Cai").ToString
        dtLimite.Value = CDate(dt.Rows(0)("Date_Limit"))
        ' The grid lists every range of this CAI, with Status 1 shown as Activo and any other
        ' value as Inactivo.
        RadGridView1.DataSource = _SQL.Conect.Consultar("select [Tipo Doc]=Doc_Description,Desde=Cai_Begin,Hasta=Cai_End,Cantidad=Qty_Otorgada,
                                                Estado=case when Status=1 then 'Activo' else 'Inactivo' end
                                         from Cai_Detail where ID_Cai_Header=@p0", IDCAI)
        ' The first range fills the Desde and Hasta boxes.
        If RadGridView1.Rows.Count > 0 Then
            txtDesde.Text = RadGridView1.Rows(0).Cells("Desde").Value.ToString
            txtHasta.Text = RadGridView1.Rows(0).Cells("Hasta").Value.ToString
        End If
        ' A registered CAI is only viewed.
        For Each c As Control In {ComboBox1, txtCai, dtLimite, txtDesde, txtHasta}
            c.Enabled = False
        Next
        RadMenuItem1.Enabled = False
    End Sub

    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        Dim Desde, Hasta As Integer
        ' Empty CAI, no company, or a non-integer range all count as blank fields.
        If txtCai.Text.Trim = "" Or ComboBox1.SelectedValue Is Nothing Or Not Integer.TryParse(txtDesde.Text, Desde) Or Not Integer.TryParse(txtHasta.Text, Hasta) Then
            MsgBox("No puede dejar campos en blancos", MsgBoxStyle.Information, "POSTrax")
            Return
        End If
        ' A range that ends before it starts, or a limit date already past, is refused; Desde
        ' equal to Hasta allows a single invoice.
        If Hasta < Desde Or dtLimite.Value.Date < Date.Today Then
            MsgBox("Rango de facturas o fecha limite no valida, favor revisar", MsgBoxStyle.Information, "POSTrax")
            Return
        End If
        ' The new CAI replaces the company's active one: invoicing reads the active 'Factura' range.
        IDCAI = CInt(_SQL.Conect.Consultar("update Cai_Header set Status=0 where ID_Empire=@p0 and Status=1
                            insert into Cai_Header (Cai,Date_Limit,Status,ID_Empire,DateRegister) values (@p1,@p2,1,@p0,GETDATE())
                            select ID=SCOPE_IDENTITY()", ComboBox1.SelectedValue, txtCai.Text.Trim, dtLimite.Value.Date).Rows(0)(0))
        ' The granted quantity counts both ends, e.g. 1001 to 1500 gives 500, and the range is
        ' always stored as an active Factura range.
        _SQL.Conect.Consultar("insert into Cai_Detail (ID_Cai_Header,Doc_Description,Qty_Otorgada,Cai_Begin,Cai_End,Status) values (@p0,'Factura',@p1,@p2,@p3,1)",
              IDCAI, Hasta - Desde + 1, Desde, Hasta)
        MsgBox("Registros salvados correctamente", MsgBoxStyle.Information, "POSTrax")
        ' Reloading through Mostrar locks the fields and disables saving, so the same CAI cannot
        ' be registered twice.
        Mostrar()
        ' Any ViewSARInfo list open in the container panel is refreshed to show the new CAI.
        For Each Lista In My.Forms.Container.Panel1.Controls.OfType(Of ViewSARInfo)()
            Lista.LoadData()
        Next
    End Sub
End Class
