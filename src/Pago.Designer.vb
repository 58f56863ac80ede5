<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pago
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pago))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Title_Name1 = New MIBENIA.Title_Name()
        Me.RadGroupBox1 = New Telerik.WinControls.UI.RadGroupBox()
        Me.Total = New System.Windows.Forms.MaskedTextBox()
        Me.Client = New System.Windows.Forms.TextBox()
        Me.Condicion = New System.Windows.Forms.TextBox()
        Me.NShipper = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadGroupBox2 = New Telerik.WinControls.UI.RadGroupBox()
        Me.Concepto = New System.Windows.Forms.TextBox()
        Me.RadGroupBox3 = New Telerik.WinControls.UI.RadGroupBox()
        Me.ValorEfectivo = New System.Windows.Forms.MaskedTextBox()
        Me.ValorTikect = New System.Windows.Forms.MaskedTextBox()
        Me.dateTikect = New System.Windows.Forms.DateTimePicker()
        Me.NTikect = New System.Windows.Forms.TextBox()
        Me.RadGroupBox4 = New Telerik.WinControls.UI.RadGroupBox()
        Me.Valor = New System.Windows.Forms.MaskedTextBox()
        Me.btnBorrarCheque = New Telerik.WinControls.UI.RadButton()
        Me.DtCheques = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Cuenta = New System.Windows.Forms.TextBox()
        Me.Banco = New System.Windows.Forms.TextBox()
        Me.NCheque = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.RadGroupBox5 = New Telerik.WinControls.UI.RadGroupBox()
        Me.DtListShipper = New System.Windows.Forms.DataGridView()
        Me.Panel1.SuspendLayout()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox1.SuspendLayout()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox2.SuspendLayout()
        CType(Me.RadGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox3.SuspendLayout()
        CType(Me.RadGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox4.SuspendLayout()
        CType(Me.btnBorrarCheque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox5.SuspendLayout()
        CType(Me.DtListShipper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Title_Name1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(991, 45)
        Me.Panel1.TabIndex = 0
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Purple
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(991, 45)
        Me.Title_Name1.TabIndex = 0
        '
        'RadGroupBox1
        '
        Me.RadGroupBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox1.Controls.Add(Me.Total)
        Me.RadGroupBox1.Controls.Add(Me.Client)
        Me.RadGroupBox1.Controls.Add(Me.Condicion)
        Me.RadGroupBox1.Controls.Add(Me.NShipper)
        Me.RadGroupBox1.Controls.Add(Me.Label4)
        Me.RadGroupBox1.Controls.Add(Me.Label3)
        Me.RadGroupBox1.Controls.Add(Me.Label2)
        Me.RadGroupBox1.Controls.Add(Me.Label1)
        Me.RadGroupBox1.GroupBoxStyle = Telerik.WinControls.UI.RadGroupBoxStyle.Office
        Me.RadGroupBox1.HeaderText = "Informacion de Factura"
        Me.RadGroupBox1.Location = New System.Drawing.Point(12, 87)
        Me.RadGroupBox1.Name = "RadGroupBox1"
        Me.RadGroupBox1.Size = New System.Drawing.Size(355, 110)
        Me.RadGroupBox1.TabIndex = 1
        Me.RadGroupBox1.Text = "Informacion de Factura"
        '
        'Total
        '
        Me.Total.Enabled = False
        Me.Total.Location = New System.Drawing.Point(65, 55)
        Me.Total.Mask = "99999.99"
        Me.Total.Name = "Total"
        Me.Total.Size = New System.Drawing.Size(100, 20)
        Me.Total.TabIndex = 14
        '
        'Client
        '
        Me.Client.Enabled = False
        Me.Client.Location = New System.Drawing.Point(65, 83)
        Me.Client.Name = "Client"
        Me.Client.Size = New System.Drawing.Size(228, 20)
        Me.Client.TabIndex = 12
        '
        'Condicion
        '
        Me.Condicion.Enabled = False
        Me.Condicion.Location = New System.Drawing.Point(251, 58)
        Me.Condicion.Name = "Condicion"
        Me.Condicion.Size = New System.Drawing.Size(100, 20)
        Me.Condicion.TabIndex = 11
        '
        'NShipper
        '
        Me.NShipper.Enabled = False
        Me.NShipper.Location = New System.Drawing.Point(88, 30)
        Me.NShipper.Name = "NShipper"
        Me.NShipper.Size = New System.Drawing.Size(263, 20)
        Me.NShipper.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(184, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Condicion"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Cliente"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Total"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nº Facturas"
        '
        'RadMenu1
        '
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 45)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(991, 36)
        Me.RadMenu1.TabIndex = 2
        Me.RadMenu1.Text = "RadMenu1"
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.AccessibleDescription = "Efectuar Pago"
        Me.RadMenuItem1.AccessibleName = "Efectuar Pago"
        Me.RadMenuItem1.Image = My.Resources.Resources.save_as
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Text = "Efectuar Pago"
        Me.RadMenuItem1.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadGroupBox2
        '
        Me.RadGroupBox2.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox2.Controls.Add(Me.Concepto)
        Me.RadGroupBox2.GroupBoxStyle = Telerik.WinControls.UI.RadGroupBoxStyle.Office
        Me.RadGroupBox2.HeaderAlignment = Telerik.WinControls.UI.HeaderAlignment.Center
        Me.RadGroupBox2.HeaderText = "Concepto de Pagos"
        Me.RadGroupBox2.Location = New System.Drawing.Point(387, 87)
        Me.RadGroupBox2.Name = "RadGroupBox2"
        Me.RadGroupBox2.Size = New System.Drawing.Size(281, 110)
        Me.RadGroupBox2.TabIndex = 3
        Me.RadGroupBox2.Text = "Concepto de Pagos"
        '
        'Concepto
        '
        Me.Concepto.Enabled = False
        Me.Concepto.Location = New System.Drawing.Point(5, 21)
        Me.Concepto.Multiline = True
        Me.Concepto.Name = "Concepto"
        Me.Concepto.Size = New System.Drawing.Size(271, 78)
        Me.Concepto.TabIndex = 9
        '
        'RadGroupBox3
        '
        Me.RadGroupBox3.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox3.Controls.Add(Me.ValorEfectivo)
        Me.RadGroupBox3.Controls.Add(Me.ValorTikect)
        Me.RadGroupBox3.Controls.Add(Me.dateTikect)
        Me.RadGroupBox3.Controls.Add(Me.NTikect)
        Me.RadGroupBox3.Controls.Add(Me.RadGroupBox4)
        Me.RadGroupBox3.Controls.Add(Me.CheckBox3)
        Me.RadGroupBox3.Controls.Add(Me.CheckBox2)
        Me.RadGroupBox3.Controls.Add(Me.CheckBox1)
        Me.RadGroupBox3.GroupBoxStyle = Telerik.WinControls.UI.RadGroupBoxStyle.Office
        Me.RadGroupBox3.HeaderText = "Forma de Pago"
        Me.RadGroupBox3.Location = New System.Drawing.Point(12, 203)
        Me.RadGroupBox3.Name = "RadGroupBox3"
        Me.RadGroupBox3.Size = New System.Drawing.Size(959, 253)
        Me.RadGroupBox3.TabIndex = 4
        Me.RadGroupBox3.Text = "Forma de Pago"
        '
        'ValorEfectivo
        '
        Me.ValorEfectivo.Enabled = False
        Me.ValorEfectivo.Location = New System.Drawing.Point(699, 190)
        Me.ValorEfectivo.Mask = "99999.99"
        Me.ValorEfectivo.Name = "ValorEfectivo"
        Me.ValorEfectivo.Size = New System.Drawing.Size(124, 20)
        Me.ValorEfectivo.TabIndex = 17
        '
        'ValorTikect
        '
        Me.ValorTikect.Enabled = False
        Me.ValorTikect.Location = New System.Drawing.Point(113, 216)
        Me.ValorTikect.Mask = "99999.99"
        Me.ValorTikect.Name = "ValorTikect"
        Me.ValorTikect.Size = New System.Drawing.Size(100, 20)
        Me.ValorTikect.TabIndex = 16
        '
        'dateTikect
        '
        Me.dateTikect.Location = New System.Drawing.Point(292, 190)
        Me.dateTikect.Name = "dateTikect"
        Me.dateTikect.Size = New System.Drawing.Size(188, 20)
        Me.dateTikect.TabIndex = 15
        '
        'NTikect
        '
        Me.NTikect.Location = New System.Drawing.Point(113, 188)
        Me.NTikect.Name = "NTikect"
        Me.NTikect.Size = New System.Drawing.Size(164, 20)
        Me.NTikect.TabIndex = 12
        '
        'RadGroupBox4
        '
        Me.RadGroupBox4.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox4.Controls.Add(Me.Valor)
        Me.RadGroupBox4.Controls.Add(Me.btnBorrarCheque)
        Me.RadGroupBox4.Controls.Add(Me.DtCheques)
        Me.RadGroupBox4.Controls.Add(Me.Cuenta)
        Me.RadGroupBox4.Controls.Add(Me.Banco)
        Me.RadGroupBox4.Controls.Add(Me.NCheque)
        Me.RadGroupBox4.Controls.Add(Me.Label8)
        Me.RadGroupBox4.Controls.Add(Me.Label7)
        Me.RadGroupBox4.Controls.Add(Me.Label6)
        Me.RadGroupBox4.Controls.Add(Me.Label5)
        Me.RadGroupBox4.HeaderText = ""
        Me.RadGroupBox4.Location = New System.Drawing.Point(7, 36)
        Me.RadGroupBox4.Name = "RadGroupBox4"
        Me.RadGroupBox4.Size = New System.Drawing.Size(934, 147)
        Me.RadGroupBox4.TabIndex = 5
        '
        'Valor
        '
        Me.Valor.Enabled = False
        Me.Valor.Location = New System.Drawing.Point(660, 15)
        Me.Valor.Mask = "99999.99"
        Me.Valor.Name = "Valor"
        Me.Valor.Size = New System.Drawing.Size(100, 20)
        Me.Valor.TabIndex = 15
        '
        'btnBorrarCheque
        '
        Me.btnBorrarCheque.Image = My.Resources.Resources.delete1
        Me.btnBorrarCheque.Location = New System.Drawing.Point(844, 49)
        Me.btnBorrarCheque.Name = "btnBorrarCheque"
        Me.btnBorrarCheque.Size = New System.Drawing.Size(75, 29)
        Me.btnBorrarCheque.TabIndex = 13
        Me.btnBorrarCheque.Text = "Borrar"
        Me.btnBorrarCheque.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DtCheques
        '
        Me.DtCheques.AllowUserToAddRows = False
        Me.DtCheques.AllowUserToDeleteRows = False
        Me.DtCheques.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DtCheques.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DtCheques.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DtCheques.Location = New System.Drawing.Point(68, 41)
        Me.DtCheques.Name = "DtCheques"
        Me.DtCheques.Size = New System.Drawing.Size(720, 101)
        Me.DtCheques.TabIndex = 12
        '
        'Column1
        '
        Me.Column1.HeaderText = "Selec"
        Me.Column1.Name = "Column1"
        '
        'Cuenta
        '
        Me.Cuenta.Location = New System.Drawing.Point(446, 15)
        Me.Cuenta.Name = "Cuenta"
        Me.Cuenta.Size = New System.Drawing.Size(149, 20)
        Me.Cuenta.TabIndex = 10
        '
        'Banco
        '
        Me.Banco.Location = New System.Drawing.Point(255, 15)
        Me.Banco.Name = "Banco"
        Me.Banco.Size = New System.Drawing.Size(143, 20)
        Me.Banco.TabIndex = 9
        '
        'NCheque
        '
        Me.NCheque.Location = New System.Drawing.Point(104, 15)
        Me.NCheque.Name = "NCheque"
        Me.NCheque.Size = New System.Drawing.Size(109, 20)
        Me.NCheque.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(689, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Valor"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(484, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "#Cuenta"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(310, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Banco"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(133, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "# Cheque"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(609, 193)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(66, 17)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Efectivo"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(6, 196)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(101, 17)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Tarjeta Credito"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(5, 21)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(71, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Cheques"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'RadGroupBox5
        '
        Me.RadGroupBox5.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox5.Controls.Add(Me.DtListShipper)
        Me.RadGroupBox5.GroupBoxStyle = Telerik.WinControls.UI.RadGroupBoxStyle.Office
        Me.RadGroupBox5.HeaderText = "Listado de Facturas"
        Me.RadGroupBox5.Location = New System.Drawing.Point(674, 87)
        Me.RadGroupBox5.Name = "RadGroupBox5"
        Me.RadGroupBox5.Size = New System.Drawing.Size(297, 110)
        Me.RadGroupBox5.TabIndex = 6
        Me.RadGroupBox5.Text = "Listado de Facturas"
        '
        'DtListShipper
        '
        Me.DtListShipper.AllowUserToAddRows = False
        Me.DtListShipper.AllowUserToDeleteRows = False
        Me.DtListShipper.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DtListShipper.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DtListShipper.Location = New System.Drawing.Point(5, 21)
        Me.DtListShipper.Name = "DtListShipper"
        Me.DtListShipper.Size = New System.Drawing.Size(285, 83)
        Me.DtListShipper.TabIndex = 12
        '
        'Pago
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(991, 468)
        Me.Controls.Add(Me.RadGroupBox5)
        Me.Controls.Add(Me.RadGroupBox3)
        Me.Controls.Add(Me.RadGroupBox2)
        Me.Controls.Add(Me.RadMenu1)
        Me.Controls.Add(Me.RadGroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Pago"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pago"
        Me.Panel1.ResumeLayout(False)
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox1.ResumeLayout(False)
        Me.RadGroupBox1.PerformLayout()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox2.ResumeLayout(False)
        Me.RadGroupBox2.PerformLayout()
        CType(Me.RadGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox3.ResumeLayout(False)
        Me.RadGroupBox3.PerformLayout()
        CType(Me.RadGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox4.ResumeLayout(False)
        Me.RadGroupBox4.PerformLayout()
        CType(Me.btnBorrarCheque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox5.ResumeLayout(False)
        CType(Me.DtListShipper, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Title_Name1 As Title_Name
    Friend WithEvents RadGroupBox1 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents Client As TextBox
    Friend WithEvents Condicion As TextBox
    Friend WithEvents NShipper As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents RadGroupBox2 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents Concepto As TextBox
    Friend WithEvents RadGroupBox3 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadGroupBox4 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents DtCheques As DataGridView
    Friend WithEvents Column1 As DataGridViewCheckBoxColumn
    Friend WithEvents Cuenta As TextBox
    Friend WithEvents Banco As TextBox
    Friend WithEvents NCheque As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents NTikect As TextBox
    Friend WithEvents dateTikect As DateTimePicker
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents btnBorrarCheque As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadGroupBox5 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents DtListShipper As DataGridView
    Friend WithEvents Total As MaskedTextBox
    Friend WithEvents ValorEfectivo As MaskedTextBox
    Friend WithEvents ValorTikect As MaskedTextBox
    Friend WithEvents Valor As MaskedTextBox
End Class
