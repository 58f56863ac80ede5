<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddClient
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
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Codigo = New Telerik.WinControls.UI.RadTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Nombre = New Telerik.WinControls.UI.RadTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Identidad = New Telerik.WinControls.UI.RadTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Tipo = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Credito = New Telerik.WinControls.UI.RadTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Correo = New Telerik.WinControls.UI.RadTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Telefono = New Telerik.WinControls.UI.RadTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Contacto = New Telerik.WinControls.UI.RadTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Direccion = New Telerik.WinControls.UI.RadTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Formato = New System.Windows.Forms.ComboBox()
        Me.Panel1.SuspendLayout()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Title_Name1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(560, 54)
        Me.Panel1.TabIndex = 0
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Purple
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(560, 54)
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
        Me.RadMenuItem2.Text = "Nuevo"
        '
        'RadMenu1
        '
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1, Me.RadMenuItem2})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 54)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(560, 36)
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
        Me.Codigo.Size = New System.Drawing.Size(200, 22)
        Me.Codigo.TabIndex = 2
        Me.Codigo.ReadOnly = True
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
        Me.Nombre.Size = New System.Drawing.Size(360, 22)
        Me.Nombre.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "RTN / Identidad"
        '
        'Identidad
        '
        Me.Identidad.Location = New System.Drawing.Point(150, 169)
        Me.Identidad.Name = "Identidad"
        Me.Identidad.Size = New System.Drawing.Size(200, 22)
        Me.Identidad.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 204)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Tipo de Cliente"
        '
        'Tipo
        '
        Me.Tipo.Location = New System.Drawing.Point(150, 201)
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Size = New System.Drawing.Size(200, 22)
        Me.Tipo.TabIndex = 5
        Me.Tipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tipo.Items.AddRange(New Object() {"Detalle", "Mayorista"})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 236)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Limite de Credito"
        '
        'Credito
        '
        Me.Credito.Location = New System.Drawing.Point(150, 233)
        Me.Credito.Name = "Credito"
        Me.Credito.Size = New System.Drawing.Size(200, 22)
        Me.Credito.TabIndex = 6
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
        Me.Correo.Size = New System.Drawing.Size(360, 22)
        Me.Correo.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 300)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Telefono Contacto"
        '
        'Telefono
        '
        Me.Telefono.Location = New System.Drawing.Point(150, 297)
        Me.Telefono.Name = "Telefono"
        Me.Telefono.Size = New System.Drawing.Size(200, 22)
        Me.Telefono.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 332)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Contacto"
        '
        'Contacto
        '
        Me.Contacto.Location = New System.Drawing.Point(150, 329)
        Me.Contacto.Name = "Contacto"
        Me.Contacto.Size = New System.Drawing.Size(360, 22)
        Me.Contacto.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 364)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Direccion"
        '
        'Direccion
        '
        Me.Direccion.Location = New System.Drawing.Point(150, 361)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(360, 22)
        Me.Direccion.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 396)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Formato de Factura"
        '
        'Formato
        '
        Me.Formato.Location = New System.Drawing.Point(150, 393)
        Me.Formato.Name = "Formato"
        Me.Formato.Size = New System.Drawing.Size(200, 22)
        Me.Formato.TabIndex = 11
        Me.Formato.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Formato.Items.AddRange(New Object() {"Cliente Detalle", "Cliente Empresarial"})
        '
        'AddClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Codigo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Nombre)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Identidad)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Tipo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Credito)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Correo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Telefono)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Contacto)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Direccion)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Formato)
        Me.Controls.Add(Me.RadMenu1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "AddClient"
        Me.Size = New System.Drawing.Size(560, 470)
        Me.Panel1.ResumeLayout(False)
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Title_Name1 As MIBENIA.Title_Name
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem2 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Codigo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Nombre As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Identidad As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tipo As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Credito As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Correo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Telefono As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Contacto As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Direccion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Formato As System.Windows.Forms.ComboBox
End Class
