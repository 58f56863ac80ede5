<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class View_Product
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
        Me.RadMenuItem4 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem5 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Codigo = New Telerik.WinControls.UI.RadTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Descripcion = New Telerik.WinControls.UI.RadTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Familia = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Proveedor = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Precio = New Telerik.WinControls.UI.RadTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Costo = New Telerik.WinControls.UI.RadTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.IVA = New Telerik.WinControls.UI.RadTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MinTienda = New Telerik.WinControls.UI.RadTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MinBodega = New Telerik.WinControls.UI.RadTextBox()
        Me.Activo = New System.Windows.Forms.CheckBox()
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
        Me.Panel1.Size = New System.Drawing.Size(820, 54)
        Me.Panel1.TabIndex = 0
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Purple
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(820, 54)
        Me.Title_Name1.TabIndex = 0
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.Image = Global.MIBENIA.My.Resources.Resources.add
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Text = "Nuevo"
        '
        'RadMenuItem2
        '
        Me.RadMenuItem2.Image = Global.MIBENIA.My.Resources.Resources.save_as
        Me.RadMenuItem2.Name = "RadMenuItem2"
        Me.RadMenuItem2.Text = "Guardar"
        '
        'RadMenuItem3
        '
        Me.RadMenuItem3.Image = Global.MIBENIA.My.Resources.Resources.search_plus
        Me.RadMenuItem3.Name = "RadMenuItem3"
        Me.RadMenuItem3.Text = "Buscar"
        '
        'RadMenuItem4
        '
        Me.RadMenuItem4.Image = Global.MIBENIA.My.Resources.Resources.money_dollar
        Me.RadMenuItem4.Name = "RadMenuItem4"
        Me.RadMenuItem4.Text = "Costos por Proveedor"
        '
        'RadMenuItem5
        '
        Me.RadMenuItem5.Image = Global.MIBENIA.My.Resources.Resources.update
        Me.RadMenuItem5.Name = "RadMenuItem5"
        Me.RadMenuItem5.Text = "Refrescar"
        '
        'RadMenu1
        '
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1, Me.RadMenuItem2, Me.RadMenuItem3, Me.RadMenuItem4, Me.RadMenuItem5})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 54)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(820, 36)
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
        Me.Label2.Text = "Descripcion"
        '
        'Descripcion
        '
        Me.Descripcion.Location = New System.Drawing.Point(150, 137)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(250, 22)
        Me.Descripcion.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Familia"
        '
        'Familia
        '
        Me.Familia.Location = New System.Drawing.Point(150, 169)
        Me.Familia.Name = "Familia"
        Me.Familia.Size = New System.Drawing.Size(250, 22)
        Me.Familia.TabIndex = 4
        Me.Familia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 204)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Proveedor"
        '
        'Proveedor
        '
        Me.Proveedor.Location = New System.Drawing.Point(150, 201)
        Me.Proveedor.Name = "Proveedor"
        Me.Proveedor.Size = New System.Drawing.Size(250, 22)
        Me.Proveedor.TabIndex = 5
        Me.Proveedor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(430, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Precio Venta"
        '
        'Precio
        '
        Me.Precio.Location = New System.Drawing.Point(560, 105)
        Me.Precio.Name = "Precio"
        Me.Precio.Size = New System.Drawing.Size(120, 22)
        Me.Precio.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(430, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Costo"
        '
        'Costo
        '
        Me.Costo.Location = New System.Drawing.Point(560, 137)
        Me.Costo.Name = "Costo"
        Me.Costo.Size = New System.Drawing.Size(120, 22)
        Me.Costo.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(430, 172)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "IVA %"
        '
        'IVA
        '
        Me.IVA.Location = New System.Drawing.Point(560, 169)
        Me.IVA.Name = "IVA"
        Me.IVA.Size = New System.Drawing.Size(120, 22)
        Me.IVA.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(430, 204)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Stock Min. Tienda"
        '
        'MinTienda
        '
        Me.MinTienda.Location = New System.Drawing.Point(560, 201)
        Me.MinTienda.Name = "MinTienda"
        Me.MinTienda.Size = New System.Drawing.Size(120, 22)
        Me.MinTienda.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(430, 236)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Stock Min. Bodega"
        '
        'MinBodega
        '
        Me.MinBodega.Location = New System.Drawing.Point(560, 233)
        Me.MinBodega.Name = "MinBodega"
        Me.MinBodega.Size = New System.Drawing.Size(120, 22)
        Me.MinBodega.TabIndex = 10
        '
        'Activo
        '
        Me.Activo.Location = New System.Drawing.Point(150, 235)
        Me.Activo.Name = "Activo"
        Me.Activo.Size = New System.Drawing.Size(120, 22)
        Me.Activo.TabIndex = 11
        Me.Activo.Text = "Activo"
        Me.Activo.Checked = True
        '
        'RadGridView1
        '
        Me.RadGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadGridView1.Location = New System.Drawing.Point(0, 270)
        Me.RadGridView1.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView1.MasterTemplate.AutoSizeColumnsMode = Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.ReadOnly = True
        Me.RadGridView1.Size = New System.Drawing.Size(820, 330)
        Me.RadGridView1.TabIndex = 12
        '
        'View_Product
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RadGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Codigo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Descripcion)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Familia)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Proveedor)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Precio)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Costo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.IVA)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.MinTienda)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.MinBodega)
        Me.Controls.Add(Me.Activo)
        Me.Controls.Add(Me.RadMenu1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "View_Product"
        Me.Size = New System.Drawing.Size(820, 600)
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
    Friend WithEvents RadMenuItem4 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem5 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Codigo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Descripcion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Familia As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Proveedor As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Precio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Costo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents IVA As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MinTienda As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents MinBodega As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Activo As System.Windows.Forms.CheckBox
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
End Class
