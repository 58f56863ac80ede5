<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Add_Purchase
    Inherits System.Windows.Forms.UserControl

    'UserControl1 reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewComboBoxColumn1 As Telerik.WinControls.UI.GridViewComboBoxColumn = New Telerik.WinControls.UI.GridViewComboBoxColumn()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn3 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim SortDescriptor1 As Telerik.WinControls.Data.SortDescriptor = New Telerik.WinControls.Data.SortDescriptor()
        Me.RadSplitContainer1 = New Telerik.WinControls.UI.RadSplitContainer()
        Me.SplitPanel1 = New Telerik.WinControls.UI.SplitPanel()
        Me.RadGroupBox3 = New Telerik.WinControls.UI.RadGroupBox()
        Me.Vendedor = New System.Windows.Forms.ComboBox()
        Me.Proveedor = New System.Windows.Forms.ComboBox()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.RadTextBox2 = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.RadGroupBox2 = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadLabel16 = New Telerik.WinControls.UI.RadLabel()
        Me.MonedaExtranjera = New System.Windows.Forms.TextBox()
        Me.Descuento = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel15 = New Telerik.WinControls.UI.RadLabel()
        Me.Moneda = New System.Windows.Forms.ComboBox()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.OrdenN = New Telerik.WinControls.UI.RadTextBox()
        Me.RadGroupBox1 = New Telerik.WinControls.UI.RadGroupBox()
        Me.txtNFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.Fecha = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.Compra = New System.Windows.Forms.ComboBox()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.Entrega = New System.Windows.Forms.ComboBox()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.SplitPanel2 = New Telerik.WinControls.UI.SplitPanel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.PurchaseDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConection = New MIBENIA.DsConection()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.SplitPanel4 = New Telerik.WinControls.UI.SplitPanel()
        Me.RadGroupBox4 = New Telerik.WinControls.UI.RadGroupBox()
        Me.total = New Telerik.WinControls.UI.RadMaskedEditBox()
        Me.impuesto = New Telerik.WinControls.UI.RadMaskedEditBox()
        Me.subtotal = New Telerik.WinControls.UI.RadMaskedEditBox()
        Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel13 = New Telerik.WinControls.UI.RadLabel()
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem2 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem4 = New Telerik.WinControls.UI.RadMenuItem()
        Me.ParteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescripcionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CantidadDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title_Name1 = New MIBENIA.Title_Name()
        Me.Qty = New Telerik.WinControls.UI.RadTextBox()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.RadMenuItem3 = New Telerik.WinControls.UI.RadMenuItem()
        Me.Purchase_DetailsTableAdapter = New MIBENIA.DsConectionTableAdapters.Purchase_DetailsTableAdapter()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.RadSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadSplitContainer1.SuspendLayout()
        CType(Me.SplitPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel1.SuspendLayout()
        CType(Me.RadGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox3.SuspendLayout()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox2.SuspendLayout()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdenN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox1.SuspendLayout()
        CType(Me.txtNFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView1.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel4.SuspendLayout()
        CType(Me.RadGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox4.SuspendLayout()
        CType(Me.total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.impuesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.subtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadSplitContainer1
        '
        Me.RadSplitContainer1.Controls.Add(Me.SplitPanel1)
        Me.RadSplitContainer1.Controls.Add(Me.SplitPanel2)
        Me.RadSplitContainer1.Controls.Add(Me.SplitPanel4)
        Me.RadSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadSplitContainer1.Location = New System.Drawing.Point(0, 82)
        Me.RadSplitContainer1.Name = "RadSplitContainer1"
        Me.RadSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        '
        '
        Me.RadSplitContainer1.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.RadSplitContainer1.Size = New System.Drawing.Size(1295, 719)
        Me.RadSplitContainer1.TabIndex = 2
        Me.RadSplitContainer1.TabStop = False
        Me.RadSplitContainer1.Text = "RadSplitContainer1"
        '
        'SplitPanel1
        '
        Me.SplitPanel1.Controls.Add(Me.RadGroupBox3)
        Me.SplitPanel1.Controls.Add(Me.RadGroupBox2)
        Me.SplitPanel1.Controls.Add(Me.RadGroupBox1)
        Me.SplitPanel1.Location = New System.Drawing.Point(0, 0)
        Me.SplitPanel1.Name = "SplitPanel1"
        '
        '
        '
        Me.SplitPanel1.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel1.Size = New System.Drawing.Size(1295, 155)
        Me.SplitPanel1.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, -0.1157895!)
        Me.SplitPanel1.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, -62)
        Me.SplitPanel1.TabIndex = 0
        Me.SplitPanel1.TabStop = False
        CType(Me.SplitPanel1, Telerik.WinControls.RadControl).Text = "SplitPanel1"
        '
        'RadGroupBox3
        '
        Me.RadGroupBox3.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox3.Controls.Add(Me.Vendedor)
        Me.RadGroupBox3.Controls.Add(Me.Proveedor)
        Me.RadGroupBox3.Controls.Add(Me.RadLabel1)
        Me.RadGroupBox3.Controls.Add(Me.RadTextBox2)
        Me.RadGroupBox3.Controls.Add(Me.RadLabel7)
        Me.RadGroupBox3.Controls.Add(Me.RadLabel5)
        Me.RadGroupBox3.HeaderText = "Datos Proveedor"
        Me.RadGroupBox3.Location = New System.Drawing.Point(4, 10)
        Me.RadGroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadGroupBox3.Name = "RadGroupBox3"
        Me.RadGroupBox3.Padding = New System.Windows.Forms.Padding(3, 22, 3, 2)
        Me.RadGroupBox3.Size = New System.Drawing.Size(428, 126)
        Me.RadGroupBox3.TabIndex = 12
        Me.RadGroupBox3.Text = "Datos Proveedor"
        '
        'Vendedor
        '
        Me.Vendedor.FormattingEnabled = True
        Me.Vendedor.Location = New System.Drawing.Point(103, 59)
        Me.Vendedor.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Vendedor.Name = "Vendedor"
        Me.Vendedor.Size = New System.Drawing.Size(317, 24)
        Me.Vendedor.TabIndex = 10
        '
        'Proveedor
        '
        Me.Proveedor.FormattingEnabled = True
        Me.Proveedor.Location = New System.Drawing.Point(103, 28)
        Me.Proveedor.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Proveedor.Name = "Proveedor"
        Me.Proveedor.Size = New System.Drawing.Size(317, 24)
        Me.Proveedor.TabIndex = 1
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(7, 32)
        Me.RadLabel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(71, 22)
        Me.RadLabel1.TabIndex = 0
        Me.RadLabel1.Text = "Proveedor"
        '
        'RadTextBox2
        '
        Me.RadTextBox2.Enabled = False
        Me.RadTextBox2.Location = New System.Drawing.Point(103, 91)
        Me.RadTextBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadTextBox2.Name = "RadTextBox2"
        Me.RadTextBox2.Size = New System.Drawing.Size(168, 24)
        Me.RadTextBox2.TabIndex = 4
        '
        'RadLabel7
        '
        Me.RadLabel7.Location = New System.Drawing.Point(7, 62)
        Me.RadLabel7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.Size = New System.Drawing.Size(69, 22)
        Me.RadLabel7.TabIndex = 9
        Me.RadLabel7.Text = "Vendedor"
        '
        'RadLabel5
        '
        Me.RadLabel5.Location = New System.Drawing.Point(7, 94)
        Me.RadLabel5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.Size = New System.Drawing.Size(62, 22)
        Me.RadLabel5.TabIndex = 5
        Me.RadLabel5.Text = "Telefono"
        '
        'RadGroupBox2
        '
        Me.RadGroupBox2.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox2.Controls.Add(Me.RadLabel16)
        Me.RadGroupBox2.Controls.Add(Me.MonedaExtranjera)
        Me.RadGroupBox2.Controls.Add(Me.Descuento)
        Me.RadGroupBox2.Controls.Add(Me.RadLabel15)
        Me.RadGroupBox2.Controls.Add(Me.Moneda)
        Me.RadGroupBox2.Controls.Add(Me.RadLabel2)
        Me.RadGroupBox2.Controls.Add(Me.RadLabel9)
        Me.RadGroupBox2.Controls.Add(Me.OrdenN)
        Me.RadGroupBox2.HeaderText = ""
        Me.RadGroupBox2.Location = New System.Drawing.Point(769, 12)
        Me.RadGroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadGroupBox2.Name = "RadGroupBox2"
        Me.RadGroupBox2.Padding = New System.Windows.Forms.Padding(3, 22, 3, 2)
        Me.RadGroupBox2.Size = New System.Drawing.Size(315, 114)
        Me.RadGroupBox2.TabIndex = 11
        '
        'RadLabel16
        '
        Me.RadLabel16.Location = New System.Drawing.Point(163, 52)
        Me.RadLabel16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel16.Name = "RadLabel16"
        Me.RadLabel16.Size = New System.Drawing.Size(118, 22)
        Me.RadLabel16.TabIndex = 14
        Me.RadLabel16.Text = "Valor Moneda Ext"
        '
        'MonedaExtranjera
        '
        Me.MonedaExtranjera.Location = New System.Drawing.Point(177, 78)
        Me.MonedaExtranjera.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MonedaExtranjera.Name = "MonedaExtranjera"
        Me.MonedaExtranjera.Size = New System.Drawing.Size(132, 22)
        Me.MonedaExtranjera.TabIndex = 13
        '
        'Descuento
        '
        Me.Descuento.Enabled = False
        Me.Descuento.Location = New System.Drawing.Point(9, 78)
        Me.Descuento.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Descuento.Name = "Descuento"
        Me.Descuento.Size = New System.Drawing.Size(144, 24)
        Me.Descuento.TabIndex = 11
        '
        'RadLabel15
        '
        Me.RadLabel15.Location = New System.Drawing.Point(73, 59)
        Me.RadLabel15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel15.Name = "RadLabel15"
        Me.RadLabel15.Size = New System.Drawing.Size(74, 22)
        Me.RadLabel15.TabIndex = 12
        Me.RadLabel15.Text = "Descuento"
        '
        'Moneda
        '
        Me.Moneda.FormattingEnabled = True
        Me.Moneda.Location = New System.Drawing.Point(9, 26)
        Me.Moneda.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Moneda.Name = "Moneda"
        Me.Moneda.Size = New System.Drawing.Size(141, 24)
        Me.Moneda.TabIndex = 10
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(232, 2)
        Me.RadLabel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(64, 22)
        Me.RadLabel2.TabIndex = 3
        Me.RadLabel2.Text = "Orden N."
        '
        'RadLabel9
        '
        Me.RadLabel9.Location = New System.Drawing.Point(88, 2)
        Me.RadLabel9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.Size = New System.Drawing.Size(59, 22)
        Me.RadLabel9.TabIndex = 9
        Me.RadLabel9.Text = "Moneda"
        '
        'OrdenN
        '
        Me.OrdenN.Enabled = False
        Me.OrdenN.Location = New System.Drawing.Point(197, 26)
        Me.OrdenN.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OrdenN.Name = "OrdenN"
        Me.OrdenN.Size = New System.Drawing.Size(109, 24)
        Me.OrdenN.TabIndex = 2
        '
        'RadGroupBox1
        '
        Me.RadGroupBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox1.Controls.Add(Me.txtNFactura)
        Me.RadGroupBox1.Controls.Add(Me.Fecha)
        Me.RadGroupBox1.Controls.Add(Me.Compra)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel3)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel10)
        Me.RadGroupBox1.Controls.Add(Me.Entrega)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel8)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel6)
        Me.RadGroupBox1.HeaderText = "Datos Orden Compra"
        Me.RadGroupBox1.Location = New System.Drawing.Point(440, 7)
        Me.RadGroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadGroupBox1.Name = "RadGroupBox1"
        Me.RadGroupBox1.Padding = New System.Windows.Forms.Padding(3, 22, 3, 2)
        Me.RadGroupBox1.Size = New System.Drawing.Size(296, 117)
        Me.RadGroupBox1.TabIndex = 10
        Me.RadGroupBox1.Text = "Datos Orden Compra"
        '
        'txtNFactura
        '
        Me.txtNFactura.Location = New System.Drawing.Point(285, 39)
        Me.txtNFactura.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtNFactura.Name = "txtNFactura"
        Me.txtNFactura.Size = New System.Drawing.Size(227, 24)
        Me.txtNFactura.TabIndex = 15
        Me.txtNFactura.Visible = False
        '
        'Fecha
        '
        Me.Fecha.Location = New System.Drawing.Point(71, 25)
        Me.Fecha.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(207, 24)
        Me.Fecha.TabIndex = 13
        Me.Fecha.TabStop = False
        Me.Fecha.Value = New Date(2020, 10, 14, 0, 0, 0, 0)
        '
        'Compra
        '
        Me.Compra.FormattingEnabled = True
        Me.Compra.Location = New System.Drawing.Point(96, 85)
        Me.Compra.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Compra.Name = "Compra"
        Me.Compra.Size = New System.Drawing.Size(163, 24)
        Me.Compra.TabIndex = 12
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(355, 12)
        Me.RadLabel3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Size = New System.Drawing.Size(79, 22)
        Me.RadLabel3.TabIndex = 16
        Me.RadLabel3.Text = "No. Factura"
        Me.RadLabel3.Visible = False
        '
        'RadLabel10
        '
        Me.RadLabel10.Location = New System.Drawing.Point(7, 85)
        Me.RadLabel10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.Size = New System.Drawing.Size(80, 22)
        Me.RadLabel10.TabIndex = 11
        Me.RadLabel10.Text = "Via Compra"
        '
        'Entrega
        '
        Me.Entrega.FormattingEnabled = True
        Me.Entrega.Location = New System.Drawing.Point(71, 54)
        Me.Entrega.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Entrega.Name = "Entrega"
        Me.Entrega.Size = New System.Drawing.Size(205, 24)
        Me.Entrega.TabIndex = 8
        '
        'RadLabel8
        '
        Me.RadLabel8.Location = New System.Drawing.Point(7, 59)
        Me.RadLabel8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.Size = New System.Drawing.Size(55, 22)
        Me.RadLabel8.TabIndex = 7
        Me.RadLabel8.Text = "Entrega"
        '
        'RadLabel6
        '
        Me.RadLabel6.Location = New System.Drawing.Point(7, 26)
        Me.RadLabel6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.Size = New System.Drawing.Size(43, 22)
        Me.RadLabel6.TabIndex = 5
        Me.RadLabel6.Text = "Fecha"
        '
        'SplitPanel2
        '
        Me.SplitPanel2.Controls.Add(Me.RadGridView1)
        Me.SplitPanel2.Controls.Add(Me.RadLabel4)
        Me.SplitPanel2.Controls.Add(Me.DataGridView1)
        Me.SplitPanel2.Location = New System.Drawing.Point(0, 159)
        Me.SplitPanel2.Name = "SplitPanel2"
        '
        '
        '
        Me.SplitPanel2.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel2.Size = New System.Drawing.Size(1295, 362)
        Me.SplitPanel2.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, 0.1754386!)
        Me.SplitPanel2.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, 93)
        Me.SplitPanel2.TabIndex = 1
        Me.SplitPanel2.TabStop = False
        CType(Me.SplitPanel2, Telerik.WinControls.RadControl).Text = "SplitPanel2"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1295, 362)
        Me.DataGridView1.TabIndex = 9
        Me.DataGridView1.Visible = False
        '
        'RadGridView1
        '
        Me.RadGridView1.AutoSizeRows = True
        Me.RadGridView1.BackColor = System.Drawing.SystemColors.Control
        Me.RadGridView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.RadGridView1.ForeColor = System.Drawing.Color.Black
        Me.RadGridView1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView1.Location = New System.Drawing.Point(0, 0)
        Me.RadGridView1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        '
        '
        '
        Me.RadGridView1.MasterTemplate.AutoSizeColumnsMode = Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill
        GridViewDecimalColumn1.DataType = GetType(Integer)
        GridViewDecimalColumn1.EnableExpressionEditor = False
        GridViewDecimalColumn1.FieldName = "ID"
        GridViewDecimalColumn1.HeaderText = "ID"
        GridViewDecimalColumn1.IsAutoGenerated = True
        GridViewDecimalColumn1.IsVisible = False
        GridViewDecimalColumn1.Name = "ID"
        GridViewDecimalColumn1.ReadOnly = True
        GridViewDecimalColumn1.Width = 56
        GridViewComboBoxColumn1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        GridViewComboBoxColumn1.EnableExpressionEditor = True
        GridViewComboBoxColumn1.HeaderText = "Descripcion Producto"
        GridViewComboBoxColumn1.IsVisible = False
        GridViewComboBoxColumn1.Name = "Product"
        GridViewComboBoxColumn1.RowSpan = 50
        GridViewComboBoxColumn1.SortOrder = Telerik.WinControls.UI.RadSortOrder.Descending
        GridViewComboBoxColumn1.Width = 260
        GridViewComboBoxColumn1.WrapText = True
        GridViewTextBoxColumn1.EnableExpressionEditor = False
        GridViewTextBoxColumn1.FieldName = "Descripcion"
        GridViewTextBoxColumn1.HeaderText = "Descripcion"
        GridViewTextBoxColumn1.IsAutoGenerated = True
        GridViewTextBoxColumn1.Name = "Descripcion"
        GridViewTextBoxColumn1.Width = 709
        GridViewDecimalColumn2.DataType = GetType(Integer)
        GridViewDecimalColumn2.EnableExpressionEditor = False
        GridViewDecimalColumn2.FieldName = "Cantidad"
        GridViewDecimalColumn2.HeaderText = "Cantidad"
        GridViewDecimalColumn2.IsAutoGenerated = True
        GridViewDecimalColumn2.Name = "Cantidad"
        GridViewDecimalColumn2.Width = 202
        GridViewDecimalColumn3.EnableExpressionEditor = False
        GridViewDecimalColumn3.FieldName = "Precio"
        GridViewDecimalColumn3.HeaderText = "Precio"
        GridViewDecimalColumn3.IsAutoGenerated = True
        GridViewDecimalColumn3.Name = "Precio"
        GridViewDecimalColumn3.Width = 202
        GridViewTextBoxColumn2.EnableExpressionEditor = False
        GridViewTextBoxColumn2.FieldName = "Total"
        GridViewTextBoxColumn2.HeaderText = "Total"
        GridViewTextBoxColumn2.Name = "Total"
        GridViewTextBoxColumn2.ReadOnly = True
        GridViewTextBoxColumn2.Width = 165
        Me.RadGridView1.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDecimalColumn1, GridViewComboBoxColumn1, GridViewTextBoxColumn1, GridViewDecimalColumn2, GridViewDecimalColumn3, GridViewTextBoxColumn2})
        Me.RadGridView1.MasterTemplate.DataSource = Me.PurchaseDetailsBindingSource
        SortDescriptor1.Direction = System.ComponentModel.ListSortDirection.Descending
        SortDescriptor1.PropertyName = "Product"
        Me.RadGridView1.MasterTemplate.SortDescriptors.AddRange(New Telerik.WinControls.Data.SortDescriptor() {SortDescriptor1})
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView1.ShowNoDataText = False
        Me.RadGridView1.ShowRowErrors = False
        Me.RadGridView1.Size = New System.Drawing.Size(1295, 362)
        Me.RadGridView1.TabIndex = 7
        Me.RadGridView1.Text = "RadGridView1"
        Me.RadGridView1.Visible = False
        '
        'PurchaseDetailsBindingSource
        '
        Me.PurchaseDetailsBindingSource.DataMember = "Purchase_Details"
        Me.PurchaseDetailsBindingSource.DataSource = Me.DsConection
        '
        'DsConection
        '
        Me.DsConection.DataSetName = "DsConection"
        Me.DsConection.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RadLabel4
        '
        Me.RadLabel4.Location = New System.Drawing.Point(487, 16)
        Me.RadLabel4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.Size = New System.Drawing.Size(2, 2)
        Me.RadLabel4.TabIndex = 6
        '
        'SplitPanel4
        '
        Me.SplitPanel4.Controls.Add(Me.RadGroupBox4)
        Me.SplitPanel4.Location = New System.Drawing.Point(0, 525)
        Me.SplitPanel4.Name = "SplitPanel4"
        '
        '
        '
        Me.SplitPanel4.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel4.Size = New System.Drawing.Size(1295, 194)
        Me.SplitPanel4.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, -0.05964913!)
        Me.SplitPanel4.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, -111)
        Me.SplitPanel4.TabIndex = 3
        Me.SplitPanel4.TabStop = False
        CType(Me.SplitPanel4, Telerik.WinControls.RadControl).Text = "SplitPanel4"
        '
        'RadGroupBox4
        '
        Me.RadGroupBox4.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox4.Controls.Add(Me.total)
        Me.RadGroupBox4.Controls.Add(Me.impuesto)
        Me.RadGroupBox4.Controls.Add(Me.subtotal)
        Me.RadGroupBox4.Controls.Add(Me.RadLabel11)
        Me.RadGroupBox4.Controls.Add(Me.RadLabel12)
        Me.RadGroupBox4.Controls.Add(Me.RadLabel13)
        Me.RadGroupBox4.Dock = System.Windows.Forms.DockStyle.Right
        Me.RadGroupBox4.HeaderText = "Detalle Total"
        Me.RadGroupBox4.Location = New System.Drawing.Point(1039, 0)
        Me.RadGroupBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadGroupBox4.Name = "RadGroupBox4"
        Me.RadGroupBox4.Padding = New System.Windows.Forms.Padding(3, 22, 3, 2)
        Me.RadGroupBox4.Size = New System.Drawing.Size(256, 194)
        Me.RadGroupBox4.TabIndex = 1
        Me.RadGroupBox4.Text = "Detalle Total"
        '
        'total
        '
        Me.total.Enabled = False
        Me.total.Location = New System.Drawing.Point(79, 90)
        Me.total.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.total.Name = "total"
        Me.total.Size = New System.Drawing.Size(167, 24)
        Me.total.TabIndex = 16
        Me.total.TabStop = False
        '
        'impuesto
        '
        Me.impuesto.Enabled = False
        Me.impuesto.Location = New System.Drawing.Point(79, 58)
        Me.impuesto.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.impuesto.Name = "impuesto"
        Me.impuesto.Size = New System.Drawing.Size(167, 24)
        Me.impuesto.TabIndex = 15
        Me.impuesto.TabStop = False
        '
        'subtotal
        '
        Me.subtotal.Enabled = False
        Me.subtotal.Location = New System.Drawing.Point(79, 26)
        Me.subtotal.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.subtotal.Name = "subtotal"
        Me.subtotal.Size = New System.Drawing.Size(167, 24)
        Me.subtotal.TabIndex = 14
        Me.subtotal.TabStop = False
        '
        'RadLabel11
        '
        Me.RadLabel11.Location = New System.Drawing.Point(7, 92)
        Me.RadLabel11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel11.Name = "RadLabel11"
        Me.RadLabel11.Size = New System.Drawing.Size(38, 22)
        Me.RadLabel11.TabIndex = 13
        Me.RadLabel11.Text = "Total"
        '
        'RadLabel12
        '
        Me.RadLabel12.Location = New System.Drawing.Point(7, 60)
        Me.RadLabel12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel12.Name = "RadLabel12"
        Me.RadLabel12.Size = New System.Drawing.Size(27, 22)
        Me.RadLabel12.TabIndex = 11
        Me.RadLabel12.Text = "ISV"
        '
        'RadLabel13
        '
        Me.RadLabel13.Location = New System.Drawing.Point(7, 28)
        Me.RadLabel13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadLabel13.Name = "RadLabel13"
        Me.RadLabel13.Size = New System.Drawing.Size(59, 22)
        Me.RadLabel13.TabIndex = 9
        Me.RadLabel13.Text = "Subtotal"
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.AccessibleDescription = "Salvar"
        Me.RadMenuItem1.AccessibleName = "Salvar"
        CType(Me.RadMenuItem1, Telerik.WinControls.UI.RadButtonItem).Image = My.Resources.Resources.save_as
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Text = "Salvar Orden"
        Me.RadMenuItem1.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem2
        '
        Me.RadMenuItem2.AccessibleDescription = "Borrar "
        Me.RadMenuItem2.AccessibleName = "Borrar "
        CType(Me.RadMenuItem2, Telerik.WinControls.UI.RadButtonItem).Image = My.Resources.Resources.delete
        Me.RadMenuItem2.Name = "RadMenuItem2"
        Me.RadMenuItem2.Text = "Eliminar Producto"
        Me.RadMenuItem2.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem4
        '
        Me.RadMenuItem4.AccessibleDescription = "Ver Ordenes"
        Me.RadMenuItem4.AccessibleName = "Ver Ordenes"
        CType(Me.RadMenuItem4, Telerik.WinControls.UI.RadButtonItem).Image = My.Resources.Resources.search_plus
        Me.RadMenuItem4.Name = "RadMenuItem4"
        Me.RadMenuItem4.Text = "Ver Ordenes"
        Me.RadMenuItem4.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        '
        'ParteDataGridViewTextBoxColumn
        '
        Me.ParteDataGridViewTextBoxColumn.DataPropertyName = "Parte"
        Me.ParteDataGridViewTextBoxColumn.HeaderText = "Parte"
        Me.ParteDataGridViewTextBoxColumn.Name = "ParteDataGridViewTextBoxColumn"
        Me.ParteDataGridViewTextBoxColumn.ReadOnly = True
        Me.ParteDataGridViewTextBoxColumn.Width = 150
        '
        'DescripcionDataGridViewTextBoxColumn
        '
        Me.DescripcionDataGridViewTextBoxColumn.DataPropertyName = "Descripcion"
        Me.DescripcionDataGridViewTextBoxColumn.HeaderText = "Descripcion"
        Me.DescripcionDataGridViewTextBoxColumn.Name = "DescripcionDataGridViewTextBoxColumn"
        Me.DescripcionDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescripcionDataGridViewTextBoxColumn.Width = 151
        '
        'CantidadDataGridViewTextBoxColumn
        '
        Me.CantidadDataGridViewTextBoxColumn.DataPropertyName = "Cantidad"
        Me.CantidadDataGridViewTextBoxColumn.HeaderText = "Cantidad"
        Me.CantidadDataGridViewTextBoxColumn.Name = "CantidadDataGridViewTextBoxColumn"
        Me.CantidadDataGridViewTextBoxColumn.ReadOnly = True
        Me.CantidadDataGridViewTextBoxColumn.Width = 150
        '
        'PrecioDataGridViewTextBoxColumn
        '
        Me.PrecioDataGridViewTextBoxColumn.DataPropertyName = "Precio"
        Me.PrecioDataGridViewTextBoxColumn.HeaderText = "Precio"
        Me.PrecioDataGridViewTextBoxColumn.Name = "PrecioDataGridViewTextBoxColumn"
        Me.PrecioDataGridViewTextBoxColumn.Width = 150
        '
        'TotalDataGridViewTextBoxColumn
        '
        Me.TotalDataGridViewTextBoxColumn.DataPropertyName = "Total"
        Me.TotalDataGridViewTextBoxColumn.HeaderText = "Total"
        Me.TotalDataGridViewTextBoxColumn.Name = "TotalDataGridViewTextBoxColumn"
        Me.TotalDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalDataGridViewTextBoxColumn.Width = 151
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Purple
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(1295, 46)
        Me.Title_Name1.TabIndex = 0
        '
        'Qty
        '
        Me.Qty.Location = New System.Drawing.Point(519, 12)
        Me.Qty.Name = "Qty"
        Me.Qty.Size = New System.Drawing.Size(100, 20)
        Me.Qty.TabIndex = 8
        '
        'RadMenu1
        '
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1, Me.RadMenuItem2, Me.RadMenuItem4, Me.RadMenuItem3})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 46)
        Me.RadMenu1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(1295, 36)
        Me.RadMenu1.TabIndex = 1
        Me.RadMenu1.Text = "RadMenu1"
        '
        'RadMenuItem3
        '
        Me.RadMenuItem3.AccessibleDescription = "Subir Plantilla"
        Me.RadMenuItem3.AccessibleName = "Subir Plantilla"
        CType(Me.RadMenuItem3, Telerik.WinControls.UI.RadButtonItem).Image = My.Resources.Resources.export_excel
        Me.RadMenuItem3.Name = "RadMenuItem3"
        Me.RadMenuItem3.Text = "Subir Plantilla"
        Me.RadMenuItem3.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'Purchase_DetailsTableAdapter
        '
        Me.Purchase_DetailsTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Add_Purchase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RadSplitContainer1)
        Me.Controls.Add(Me.RadMenu1)
        Me.Controls.Add(Me.Title_Name1)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Add_Purchase"
        Me.Size = New System.Drawing.Size(1295, 801)
        CType(Me.RadSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadSplitContainer1.ResumeLayout(False)
        CType(Me.SplitPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel1.ResumeLayout(False)
        CType(Me.RadGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox3.ResumeLayout(False)
        Me.RadGroupBox3.PerformLayout()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox2.ResumeLayout(False)
        Me.RadGroupBox2.PerformLayout()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdenN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox1.ResumeLayout(False)
        Me.RadGroupBox1.PerformLayout()
        CType(Me.txtNFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel2.ResumeLayout(False)
        Me.SplitPanel2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView1.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel4.ResumeLayout(False)
        CType(Me.RadGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox4.ResumeLayout(False)
        Me.RadGroupBox4.PerformLayout()
        CType(Me.total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.impuesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.subtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Title_Name1 As Title_Name
    Friend WithEvents RadSplitContainer1 As Telerik.WinControls.UI.RadSplitContainer
    Friend WithEvents SplitPanel1 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents OrdenN As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Proveedor As ComboBox
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadGroupBox3 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadTextBox2 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel7 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadGroupBox2 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents Compra As ComboBox
    Friend WithEvents RadLabel10 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Moneda As ComboBox
    Friend WithEvents RadLabel9 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadGroupBox1 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents Entrega As ComboBox
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem2 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem4 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents SplitPanel4 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents RadGroupBox4 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents total As Telerik.WinControls.UI.RadMaskedEditBox
    Friend WithEvents impuesto As Telerik.WinControls.UI.RadMaskedEditBox
    Friend WithEvents subtotal As Telerik.WinControls.UI.RadMaskedEditBox
    Friend WithEvents RadLabel11 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel12 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel13 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents ParteDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DescripcionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CantidadDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrecioDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TotalDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Descuento As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel15 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Fecha As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents RadLabel16 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents MonedaExtranjera As TextBox
    Friend WithEvents SplitPanel2 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Qty As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents PurchaseDetailsBindingSource As BindingSource
    Friend WithEvents DsConection As DsConection
    Friend WithEvents Purchase_DetailsTableAdapter As DsConectionTableAdapters.Purchase_DetailsTableAdapter
    Friend WithEvents Vendedor As ComboBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents RadMenuItem3 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtNFactura As Telerik.WinControls.UI.RadTextBox
End Class
