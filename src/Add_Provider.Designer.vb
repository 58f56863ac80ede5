<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Add_Provider
    Inherits System.Windows.Forms.UserControl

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Title_Name1 = New MIBENIA.Title_Name()
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem2 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem3 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Codigo = New Telerik.WinControls.UI.RadTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Nombre = New Telerik.WinControls.UI.RadTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Empresa = New Telerik.WinControls.UI.RadTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Direccion = New Telerik.WinControls.UI.RadTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Telefono = New Telerik.WinControls.UI.RadTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Correo = New Telerik.WinControls.UI.RadTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RTN = New Telerik.WinControls.UI.RadTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Tipo = New System.Windows.Forms.ComboBox()
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.Panel1.SuspendLayout()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView1.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Title_Name1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 54)
        Me.Panel1.TabIndex = 0
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Purple
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(600, 54)
        Me.Title_Name1.TabIndex = 0
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.Image = Global.MIBENIA.My.Resources.Resources.save_as
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Text = "Guardar"
        '
        'RadMenuItem2
        '
        Me.RadMenuItem2.Image = Global.MIBENIA.My.Resources.Resources.add
        Me.RadMenuItem2.Name = "RadMenuItem2"
        Me.RadMenuItem2.Text = "Registrar CAI"
        '
        'RadMenuItem3
        '
        Me.RadMenuItem3.Image = Global.MIBENIA.My.Resources.Resources.group_go
        Me.RadMenuItem3.Name = "RadMenuItem3"
        Me.RadMenuItem3.Text = "Contactos"
        '
        'RadMenu1
        '
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1, Me.RadMenuItem2, Me.RadMenuItem3})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 54)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(600, 36)
        Me.RadMenu1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 108)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Codigo"
        '
        'Codigo
        '
        Me.Codigo.Location = New System.Drawing.Point(150, 105)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(150, 22)
        Me.Codigo.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Nombre"
        '
        'Nombre
        '
        Me.Nombre.Location = New System.Drawing.Point(150, 137)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(380, 22)
        Me.Nombre.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Empresa"
        '
        'Empresa
        '
        Me.Empresa.Location = New System.Drawing.Point(150, 169)
        Me.Empresa.Name = "Empresa"
        Me.Empresa.Size = New System.Drawing.Size(380, 22)
        Me.Empresa.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 204)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Direccion"
        '
        'Direccion
        '
        Me.Direccion.Location = New System.Drawing.Point(150, 201)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(380, 22)
        Me.Direccion.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 236)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Telefono"
        '
        'Telefono
        '
        Me.Telefono.Location = New System.Drawing.Point(150, 233)
        Me.Telefono.Name = "Telefono"
        Me.Telefono.Size = New System.Drawing.Size(200, 22)
        Me.Telefono.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 268)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Correo"
        '
        'Correo
        '
        Me.Correo.Location = New System.Drawing.Point(150, 265)
        Me.Correo.Name = "Correo"
        Me.Correo.Size = New System.Drawing.Size(380, 22)
        Me.Correo.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 300)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "RTN"
        '
        'RTN
        '
        Me.RTN.Location = New System.Drawing.Point(150, 297)
        Me.RTN.Name = "RTN"
        Me.RTN.Size = New System.Drawing.Size(200, 22)
        Me.RTN.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 332)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Tipo"
        '
        'Tipo
        '
        Me.Tipo.Location = New System.Drawing.Point(150, 329)
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Size = New System.Drawing.Size(200, 22)
        Me.Tipo.TabIndex = 9
        Me.Tipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tipo.Items.AddRange(New Object() {"Contado", "Credito"})
        '
        'RadGridView1
        '
        Me.RadGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadGridView1.Location = New System.Drawing.Point(0, 365)
        Me.RadGridView1.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView1.MasterTemplate.AutoSizeColumnsMode = Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.ReadOnly = True
        Me.RadGridView1.Size = New System.Drawing.Size(600, 155)
        Me.RadGridView1.TabIndex = 10
        '
        'Add_Provider
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RadGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Codigo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Nombre)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Empresa)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Direccion)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Telefono)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Correo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.RTN)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Tipo)
        Me.Controls.Add(Me.RadMenu1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Add_Provider"
        Me.Size = New System.Drawing.Size(600, 520)
        Me.Panel1.ResumeLayout(False)
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView1.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Title_Name1 As MIBENIA.Title_Name
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem2 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem3 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Codigo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Nombre As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Empresa As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Direccion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Telefono As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Correo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RTN As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Tipo As System.Windows.Forms.ComboBox
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
End Class
