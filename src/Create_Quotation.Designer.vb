<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Create_Quotation
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.dgProduct = New System.Windows.Forms.DataGridView()
        Me.Selec = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtMedida = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel16 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel17 = New Telerik.WinControls.UI.RadLabel()
        Me.QTY = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel15 = New Telerik.WinControls.UI.RadLabel()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel()
        Me.RadSplitContainer2 = New Telerik.WinControls.UI.RadSplitContainer()
        Me.SplitPanel3 = New Telerik.WinControls.UI.SplitPanel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubtotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.SplitPanel4 = New Telerik.WinControls.UI.SplitPanel()
        Me.RadGroupBox1 = New Telerik.WinControls.UI.RadGroupBox()
        Me.total = New Telerik.WinControls.UI.RadMaskedEditBox()
        Me.impuesto = New Telerik.WinControls.UI.RadMaskedEditBox()
        Me.subtotal = New Telerik.WinControls.UI.RadMaskedEditBox()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.RadSplitContainer1 = New Telerik.WinControls.UI.RadSplitContainer()
        Me.SplitPanel1 = New Telerik.WinControls.UI.SplitPanel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.Clinet_Information1 = New MIBENIA.Clinet_Information()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Address = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel14 = New Telerik.WinControls.UI.RadLabel()
        Me.Phone = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel13 = New Telerik.WinControls.UI.RadLabel()
        Me.NameClient = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel()
        Me.SplitPanel2 = New Telerik.WinControls.UI.SplitPanel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Descuento = New Telerik.WinControls.UI.RadTextBox()
        Me.RadDateTimePicker1 = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.Pago = New System.Windows.Forms.ComboBox()
        Me.Condicion = New System.Windows.Forms.ComboBox()
        Me.Vendedor = New System.Windows.Forms.ComboBox()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.Moneda = New System.Windows.Forms.ComboBox()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.NCotizacion = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.RadGridView1 = New Telerik.WinControls.UI.MasterGridViewTemplate()
        Me.RadSplitContainer3 = New Telerik.WinControls.UI.RadSplitContainer()
        Me.SplitPanel5 = New Telerik.WinControls.UI.SplitPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Title_Name1 = New MIBENIA.Title_Name()
        Me.SplitPanel6 = New Telerik.WinControls.UI.SplitPanel()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem3 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem2 = New Telerik.WinControls.UI.RadMenuItem()
        Me.SplitPanel7 = New Telerik.WinControls.UI.SplitPanel()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Panel3 = New System.Windows.Forms.Panel()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dgProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.txtMedida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QTY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadSplitContainer2.SuspendLayout()
        CType(Me.SplitPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel4.SuspendLayout()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox1.SuspendLayout()
        CType(Me.total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.impuesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.subtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadSplitContainer1.SuspendLayout()
        CType(Me.SplitPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Phone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel2.SuspendLayout()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDateTimePicker1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCotizacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadSplitContainer3.SuspendLayout()
        CType(Me.SplitPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.SplitPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel6.SuspendLayout()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadMenu1.SuspendLayout()
        CType(Me.SplitPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel7.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgProduct)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.RadSplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1107, 390)
        Me.SplitContainer1.SplitterDistance = 379
        Me.SplitContainer1.TabIndex = 1
        '
        'dgProduct
        '
        Me.dgProduct.AllowUserToAddRows = False
        Me.dgProduct.AllowUserToDeleteRows = False
        Me.dgProduct.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgProduct.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Selec})
        Me.dgProduct.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgProduct.Location = New System.Drawing.Point(0, 87)
        Me.dgProduct.Name = "dgProduct"
        Me.dgProduct.Size = New System.Drawing.Size(379, 303)
        Me.dgProduct.TabIndex = 1
        '
        'Selec
        '
        Me.Selec.FalseValue = "False"
        Me.Selec.FillWeight = 50.0!
        Me.Selec.HeaderText = "Selec"
        Me.Selec.Name = "Selec"
        Me.Selec.TrueValue = "True"
        Me.Selec.Width = 50
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtMedida)
        Me.Panel2.Controls.Add(Me.RadLabel16)
        Me.Panel2.Controls.Add(Me.RadLabel17)
        Me.Panel2.Controls.Add(Me.QTY)
        Me.Panel2.Controls.Add(Me.RadLabel15)
        Me.Panel2.Controls.Add(Me.ComboBox2)
        Me.Panel2.Controls.Add(Me.RadLabel11)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(379, 87)
        Me.Panel2.TabIndex = 0
        '
        'txtMedida
        '
        Me.txtMedida.Location = New System.Drawing.Point(94, 6)
        Me.txtMedida.Name = "txtMedida"
        Me.txtMedida.Size = New System.Drawing.Size(205, 20)
        Me.txtMedida.TabIndex = 12
        '
        'RadLabel16
        '
        Me.RadLabel16.Location = New System.Drawing.Point(620, 6)
        Me.RadLabel16.Name = "RadLabel16"
        Me.RadLabel16.Size = New System.Drawing.Size(80, 18)
        Me.RadLabel16.TabIndex = 11
        Me.RadLabel16.Text = "Qty Disponible"
        '
        'RadLabel17
        '
        Me.RadLabel17.Location = New System.Drawing.Point(10, 8)
        Me.RadLabel17.Name = "RadLabel17"
        Me.RadLabel17.Size = New System.Drawing.Size(81, 18)
        Me.RadLabel17.TabIndex = 11
        Me.RadLabel17.Text = "Digitar Medida"
        '
        'QTY
        '
        Me.QTY.Location = New System.Drawing.Point(228, 61)
        Me.QTY.Name = "QTY"
        Me.QTY.Size = New System.Drawing.Size(100, 20)
        Me.QTY.TabIndex = 10
        '
        'RadLabel15
        '
        Me.RadLabel15.Location = New System.Drawing.Point(228, 43)
        Me.RadLabel15.Name = "RadLabel15"
        Me.RadLabel15.Size = New System.Drawing.Size(51, 18)
        Me.RadLabel15.TabIndex = 9
        Me.RadLabel15.Text = "Cantidad"
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(3, 61)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(219, 21)
        Me.ComboBox2.TabIndex = 3
        '
        'RadLabel11
        '
        Me.RadLabel11.Location = New System.Drawing.Point(2, 43)
        Me.RadLabel11.Name = "RadLabel11"
        Me.RadLabel11.Size = New System.Drawing.Size(86, 18)
        Me.RadLabel11.TabIndex = 2
        Me.RadLabel11.Text = "Seleccione Prod"
        '
        'RadSplitContainer2
        '
        Me.RadSplitContainer2.Controls.Add(Me.SplitPanel3)
        Me.RadSplitContainer2.Controls.Add(Me.SplitPanel4)
        Me.RadSplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadSplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.RadSplitContainer2.Name = "RadSplitContainer2"
        Me.RadSplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        '
        '
        Me.RadSplitContainer2.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.RadSplitContainer2.Size = New System.Drawing.Size(724, 390)
        Me.RadSplitContainer2.TabIndex = 0
        Me.RadSplitContainer2.TabStop = False
        Me.RadSplitContainer2.Text = "RadSplitContainer2"
        '
        'SplitPanel3
        '
        Me.SplitPanel3.Controls.Add(Me.DataGridView1)
        Me.SplitPanel3.Location = New System.Drawing.Point(0, 0)
        Me.SplitPanel3.Name = "SplitPanel3"
        '
        '
        '
        Me.SplitPanel3.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel3.Size = New System.Drawing.Size(724, 263)
        Me.SplitPanel3.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, 0.1813471!)
        Me.SplitPanel3.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, 66)
        Me.SplitPanel3.TabIndex = 0
        Me.SplitPanel3.TabStop = False
        Me.SplitPanel3.Text = "SplitPanel3"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.CodigoDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.QuantityDataGridViewTextBoxColumn, Me.PrecioDataGridViewTextBoxColumn, Me.SubtotalDataGridViewTextBoxColumn, Me.Column1})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(724, 263)
        Me.DataGridView1.TabIndex = 1
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'CodigoDataGridViewTextBoxColumn
        '
        Me.CodigoDataGridViewTextBoxColumn.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn.FillWeight = 85.06599!
        Me.CodigoDataGridViewTextBoxColumn.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn.Name = "CodigoDataGridViewTextBoxColumn"
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.FillWeight = 85.06599!
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        '
        'QuantityDataGridViewTextBoxColumn
        '
        Me.QuantityDataGridViewTextBoxColumn.DataPropertyName = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn.FillWeight = 85.06599!
        Me.QuantityDataGridViewTextBoxColumn.HeaderText = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn.Name = "QuantityDataGridViewTextBoxColumn"
        '
        'PrecioDataGridViewTextBoxColumn
        '
        Me.PrecioDataGridViewTextBoxColumn.DataPropertyName = "Precio"
        Me.PrecioDataGridViewTextBoxColumn.FillWeight = 85.06599!
        Me.PrecioDataGridViewTextBoxColumn.HeaderText = "Precio"
        Me.PrecioDataGridViewTextBoxColumn.Name = "PrecioDataGridViewTextBoxColumn"
        '
        'SubtotalDataGridViewTextBoxColumn
        '
        Me.SubtotalDataGridViewTextBoxColumn.DataPropertyName = "Subtotal"
        Me.SubtotalDataGridViewTextBoxColumn.FillWeight = 85.06599!
        Me.SubtotalDataGridViewTextBoxColumn.HeaderText = "Subtotal"
        Me.SubtotalDataGridViewTextBoxColumn.Name = "SubtotalDataGridViewTextBoxColumn"
        '
        'Column1
        '
        Me.Column1.FillWeight = 50.0!
        Me.Column1.HeaderText = "Selec"
        Me.Column1.Name = "Column1"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ID"
        Me.DataColumn1.DataType = GetType(Decimal)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "Codigo"
        Me.DataColumn2.DataType = GetType(Decimal)
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Description"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "Quantity"
        Me.DataColumn4.DataType = GetType(Decimal)
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "Precio"
        Me.DataColumn5.DataType = GetType(Decimal)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "Subtotal"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'SplitPanel4
        '
        Me.SplitPanel4.Controls.Add(Me.RadGroupBox1)
        Me.SplitPanel4.Location = New System.Drawing.Point(0, 267)
        Me.SplitPanel4.Name = "SplitPanel4"
        '
        '
        '
        Me.SplitPanel4.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel4.Size = New System.Drawing.Size(724, 123)
        Me.SplitPanel4.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, -0.1813471!)
        Me.SplitPanel4.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, -66)
        Me.SplitPanel4.TabIndex = 1
        Me.SplitPanel4.TabStop = False
        Me.SplitPanel4.Text = "SplitPanel4"
        '
        'RadGroupBox1
        '
        Me.RadGroupBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox1.Controls.Add(Me.total)
        Me.RadGroupBox1.Controls.Add(Me.impuesto)
        Me.RadGroupBox1.Controls.Add(Me.subtotal)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel10)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel9)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel8)
        Me.RadGroupBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RadGroupBox1.HeaderText = "Detalle Total"
        Me.RadGroupBox1.Location = New System.Drawing.Point(461, 0)
        Me.RadGroupBox1.Name = "RadGroupBox1"
        Me.RadGroupBox1.Size = New System.Drawing.Size(263, 123)
        Me.RadGroupBox1.TabIndex = 0
        Me.RadGroupBox1.Text = "Detalle Total"
        '
        'total
        '
        Me.total.Enabled = False
        Me.total.Location = New System.Drawing.Point(59, 80)
        Me.total.Name = "total"
        Me.total.Size = New System.Drawing.Size(125, 20)
        Me.total.TabIndex = 16
        Me.total.TabStop = False
        '
        'impuesto
        '
        Me.impuesto.Enabled = False
        Me.impuesto.Location = New System.Drawing.Point(59, 54)
        Me.impuesto.Name = "impuesto"
        Me.impuesto.Size = New System.Drawing.Size(125, 20)
        Me.impuesto.TabIndex = 15
        Me.impuesto.TabStop = False
        '
        'subtotal
        '
        Me.subtotal.Enabled = False
        Me.subtotal.Location = New System.Drawing.Point(59, 28)
        Me.subtotal.Name = "subtotal"
        Me.subtotal.Size = New System.Drawing.Size(125, 20)
        Me.subtotal.TabIndex = 14
        Me.subtotal.TabStop = False
        '
        'RadLabel10
        '
        Me.RadLabel10.Location = New System.Drawing.Point(5, 82)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.Size = New System.Drawing.Size(31, 18)
        Me.RadLabel10.TabIndex = 13
        Me.RadLabel10.Text = "Total"
        '
        'RadLabel9
        '
        Me.RadLabel9.Location = New System.Drawing.Point(5, 56)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.Size = New System.Drawing.Size(22, 18)
        Me.RadLabel9.TabIndex = 11
        Me.RadLabel9.Text = "ISV"
        '
        'RadLabel8
        '
        Me.RadLabel8.Location = New System.Drawing.Point(5, 30)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.Size = New System.Drawing.Size(48, 18)
        Me.RadLabel8.TabIndex = 9
        Me.RadLabel8.Text = "Subtotal"
        '
        'RadSplitContainer1
        '
        Me.RadSplitContainer1.Controls.Add(Me.SplitPanel1)
        Me.RadSplitContainer1.Controls.Add(Me.SplitPanel2)
        Me.RadSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadSplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.RadSplitContainer1.Name = "RadSplitContainer1"
        '
        '
        '
        Me.RadSplitContainer1.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.RadSplitContainer1.Size = New System.Drawing.Size(1107, 160)
        Me.RadSplitContainer1.TabIndex = 0
        Me.RadSplitContainer1.TabStop = False
        Me.RadSplitContainer1.Text = "RadSplitContainer1"
        '
        'SplitPanel1
        '
        Me.SplitPanel1.Controls.Add(Me.TabControl1)
        Me.SplitPanel1.Location = New System.Drawing.Point(0, 0)
        Me.SplitPanel1.Name = "SplitPanel1"
        '
        '
        '
        Me.SplitPanel1.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel1.Size = New System.Drawing.Size(629, 160)
        Me.SplitPanel1.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.07026291!, 0.0!)
        Me.SplitPanel1.SizeInfo.SplitterCorrection = New System.Drawing.Size(77, 0)
        Me.SplitPanel1.TabIndex = 0
        Me.SplitPanel1.TabStop = False
        Me.SplitPanel1.Text = "SplitPanel1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(629, 160)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.RadLabel1)
        Me.TabPage1.Controls.Add(Me.Clinet_Information1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(621, 134)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Datos Cliente"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(210, 6)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(219, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(107, 8)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(97, 18)
        Me.RadLabel1.TabIndex = 0
        Me.RadLabel1.Text = "Seleccione Cliente"
        '
        'Clinet_Information1
        '
        Me.Clinet_Information1.Location = New System.Drawing.Point(6, 6)
        Me.Clinet_Information1.Name = "Clinet_Information1"
        Me.Clinet_Information1.Size = New System.Drawing.Size(579, 109)
        Me.Clinet_Information1.TabIndex = 2
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Address)
        Me.TabPage2.Controls.Add(Me.RadLabel14)
        Me.TabPage2.Controls.Add(Me.Phone)
        Me.TabPage2.Controls.Add(Me.RadLabel13)
        Me.TabPage2.Controls.Add(Me.NameClient)
        Me.TabPage2.Controls.Add(Me.RadLabel12)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(621, 134)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Datos Cliente"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Address
        '
        Me.Address.Location = New System.Drawing.Point(101, 75)
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(296, 20)
        Me.Address.TabIndex = 14
        '
        'RadLabel14
        '
        Me.RadLabel14.Location = New System.Drawing.Point(10, 77)
        Me.RadLabel14.Name = "RadLabel14"
        Me.RadLabel14.Size = New System.Drawing.Size(53, 18)
        Me.RadLabel14.TabIndex = 13
        Me.RadLabel14.Text = "Direccion"
        '
        'Phone
        '
        Me.Phone.Location = New System.Drawing.Point(101, 48)
        Me.Phone.Name = "Phone"
        Me.Phone.Size = New System.Drawing.Size(123, 20)
        Me.Phone.TabIndex = 12
        '
        'RadLabel13
        '
        Me.RadLabel13.Location = New System.Drawing.Point(10, 50)
        Me.RadLabel13.Name = "RadLabel13"
        Me.RadLabel13.Size = New System.Drawing.Size(32, 18)
        Me.RadLabel13.TabIndex = 11
        Me.RadLabel13.Text = "R.T.N"
        '
        'NameClient
        '
        Me.NameClient.Location = New System.Drawing.Point(101, 21)
        Me.NameClient.Name = "NameClient"
        Me.NameClient.Size = New System.Drawing.Size(251, 20)
        Me.NameClient.TabIndex = 10
        '
        'RadLabel12
        '
        Me.RadLabel12.Location = New System.Drawing.Point(10, 23)
        Me.RadLabel12.Name = "RadLabel12"
        Me.RadLabel12.Size = New System.Drawing.Size(85, 18)
        Me.RadLabel12.TabIndex = 9
        Me.RadLabel12.Text = "Nombre Cliente"
        '
        'SplitPanel2
        '
        Me.SplitPanel2.Controls.Add(Me.CheckBox1)
        Me.SplitPanel2.Controls.Add(Me.Descuento)
        Me.SplitPanel2.Controls.Add(Me.RadDateTimePicker1)
        Me.SplitPanel2.Controls.Add(Me.Pago)
        Me.SplitPanel2.Controls.Add(Me.Condicion)
        Me.SplitPanel2.Controls.Add(Me.Vendedor)
        Me.SplitPanel2.Controls.Add(Me.RadLabel6)
        Me.SplitPanel2.Controls.Add(Me.RadLabel7)
        Me.SplitPanel2.Controls.Add(Me.RadLabel4)
        Me.SplitPanel2.Controls.Add(Me.RadLabel5)
        Me.SplitPanel2.Controls.Add(Me.Moneda)
        Me.SplitPanel2.Controls.Add(Me.RadLabel2)
        Me.SplitPanel2.Location = New System.Drawing.Point(633, 0)
        Me.SplitPanel2.Name = "SplitPanel2"
        '
        '
        '
        Me.SplitPanel2.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel2.Size = New System.Drawing.Size(474, 160)
        Me.SplitPanel2.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(-0.07026291!, 0.0!)
        Me.SplitPanel2.SizeInfo.SplitterCorrection = New System.Drawing.Size(-77, 0)
        Me.SplitPanel2.TabIndex = 1
        Me.SplitPanel2.TabStop = False
        Me.SplitPanel2.Text = "SplitPanel2"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(236, 50)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox1.TabIndex = 15
        Me.CheckBox1.Text = "Decuento"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Descuento
        '
        Me.Descuento.Enabled = False
        Me.Descuento.Location = New System.Drawing.Point(318, 48)
        Me.Descuento.Name = "Descuento"
        Me.Descuento.Size = New System.Drawing.Size(99, 20)
        Me.Descuento.TabIndex = 14
        '
        'RadDateTimePicker1
        '
        Me.RadDateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RadDateTimePicker1.Location = New System.Drawing.Point(318, 20)
        Me.RadDateTimePicker1.Name = "RadDateTimePicker1"
        Me.RadDateTimePicker1.Size = New System.Drawing.Size(128, 20)
        Me.RadDateTimePicker1.TabIndex = 12
        Me.RadDateTimePicker1.TabStop = False
        Me.RadDateTimePicker1.Text = "2016-08-01"
        Me.RadDateTimePicker1.Value = New Date(2016, 8, 1, 15, 23, 12, 929)
        '
        'Pago
        '
        Me.Pago.FormattingEnabled = True
        Me.Pago.Location = New System.Drawing.Point(67, 100)
        Me.Pago.Name = "Pago"
        Me.Pago.Size = New System.Drawing.Size(133, 21)
        Me.Pago.TabIndex = 11
        '
        'Condicion
        '
        Me.Condicion.FormattingEnabled = True
        Me.Condicion.Location = New System.Drawing.Point(67, 49)
        Me.Condicion.Name = "Condicion"
        Me.Condicion.Size = New System.Drawing.Size(133, 21)
        Me.Condicion.TabIndex = 10
        '
        'Vendedor
        '
        Me.Vendedor.FormattingEnabled = True
        Me.Vendedor.Location = New System.Drawing.Point(67, 73)
        Me.Vendedor.Name = "Vendedor"
        Me.Vendedor.Size = New System.Drawing.Size(219, 21)
        Me.Vendedor.TabIndex = 9
        '
        'RadLabel6
        '
        Me.RadLabel6.Location = New System.Drawing.Point(4, 49)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.Size = New System.Drawing.Size(57, 18)
        Me.RadLabel6.TabIndex = 7
        Me.RadLabel6.Text = "Condicion"
        '
        'RadLabel7
        '
        Me.RadLabel7.Location = New System.Drawing.Point(6, 97)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.Size = New System.Drawing.Size(32, 18)
        Me.RadLabel7.TabIndex = 6
        Me.RadLabel7.Text = "Pago"
        '
        'RadLabel4
        '
        Me.RadLabel4.Location = New System.Drawing.Point(236, 22)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.Size = New System.Drawing.Size(69, 18)
        Me.RadLabel4.TabIndex = 5
        Me.RadLabel4.Text = "Fecha Valida"
        '
        'RadLabel5
        '
        Me.RadLabel5.Location = New System.Drawing.Point(6, 73)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.Size = New System.Drawing.Size(55, 18)
        Me.RadLabel5.TabIndex = 4
        Me.RadLabel5.Text = "Vendedor"
        '
        'Moneda
        '
        Me.Moneda.FormattingEnabled = True
        Me.Moneda.Location = New System.Drawing.Point(67, 22)
        Me.Moneda.Name = "Moneda"
        Me.Moneda.Size = New System.Drawing.Size(133, 21)
        Me.Moneda.TabIndex = 3
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(4, 25)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(48, 18)
        Me.RadLabel2.TabIndex = 0
        Me.RadLabel2.Text = "Moneda"
        '
        'NCotizacion
        '
        Me.NCotizacion.Enabled = False
        Me.NCotizacion.Location = New System.Drawing.Point(824, 9)
        Me.NCotizacion.Name = "NCotizacion"
        Me.NCotizacion.Size = New System.Drawing.Size(121, 20)
        Me.NCotizacion.TabIndex = 8
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(760, 15)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Size = New System.Drawing.Size(58, 18)
        Me.RadLabel3.TabIndex = 2
        Me.RadLabel3.Text = "Cotizacion"
        '
        'RadGridView1
        '
        Me.RadGridView1.AllowAddNewRow = False
        Me.RadGridView1.AutoSizeColumnsMode = Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill
        '
        'RadSplitContainer3
        '
        Me.RadSplitContainer3.Controls.Add(Me.SplitPanel5)
        Me.RadSplitContainer3.Controls.Add(Me.SplitPanel6)
        Me.RadSplitContainer3.Controls.Add(Me.SplitPanel7)
        Me.RadSplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadSplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.RadSplitContainer3.Name = "RadSplitContainer3"
        Me.RadSplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        '
        '
        Me.RadSplitContainer3.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.RadSplitContainer3.Size = New System.Drawing.Size(1107, 643)
        Me.RadSplitContainer3.TabIndex = 2
        Me.RadSplitContainer3.TabStop = False
        Me.RadSplitContainer3.Text = "RadSplitContainer3"
        '
        'SplitPanel5
        '
        Me.SplitPanel5.Controls.Add(Me.Panel1)
        Me.SplitPanel5.Location = New System.Drawing.Point(0, 0)
        Me.SplitPanel5.Name = "SplitPanel5"
        '
        '
        '
        Me.SplitPanel5.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel5.Size = New System.Drawing.Size(1107, 42)
        Me.SplitPanel5.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, -0.2671916!)
        Me.SplitPanel5.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, -78)
        Me.SplitPanel5.TabIndex = 0
        Me.SplitPanel5.TabStop = False
        Me.SplitPanel5.Text = "SplitPanel5"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Title_Name1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1107, 41)
        Me.Panel1.TabIndex = 5
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Purple
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(1107, 41)
        Me.Title_Name1.TabIndex = 0
        '
        'SplitPanel6
        '
        Me.SplitPanel6.Controls.Add(Me.RadMenu1)
        Me.SplitPanel6.Location = New System.Drawing.Point(0, 46)
        Me.SplitPanel6.Name = "SplitPanel6"
        '
        '
        '
        Me.SplitPanel6.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel6.Size = New System.Drawing.Size(1107, 39)
        Me.SplitPanel6.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, -0.271916!)
        Me.SplitPanel6.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, -280)
        Me.SplitPanel6.TabIndex = 1
        Me.SplitPanel6.TabStop = False
        Me.SplitPanel6.Text = "SplitPanel6"
        '
        'RadMenu1
        '
        Me.RadMenu1.Controls.Add(Me.RadLabel3)
        Me.RadMenu1.Controls.Add(Me.NCotizacion)
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1, Me.RadMenuItem3, Me.RadMenuItem2})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 0)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(1107, 36)
        Me.RadMenu1.TabIndex = 7
        Me.RadMenu1.Text = "RadMenu1"
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.AccessibleDescription = "Salvar Cotizacion"
        Me.RadMenuItem1.AccessibleName = "Salvar Cotizacion"
        Me.RadMenuItem1.Image = My.Resources.Resources.save_as
        Me.RadMenuItem1.ImageAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Text = "Salvar Cotizacion"
        Me.RadMenuItem1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadMenuItem1.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem3
        '
        Me.RadMenuItem3.AccessibleDescription = "Eliminar"
        Me.RadMenuItem3.AccessibleName = "Eliminar"
        Me.RadMenuItem3.Image = My.Resources.Resources.delete
        Me.RadMenuItem3.Name = "RadMenuItem3"
        Me.RadMenuItem3.Text = "Eliminar"
        Me.RadMenuItem3.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem2
        '
        Me.RadMenuItem2.AccessibleDescription = "Imprimir Cotizacion"
        Me.RadMenuItem2.AccessibleName = "Imprimir Cotizacion"
        Me.RadMenuItem2.Image = My.Resources.Resources.printer
        Me.RadMenuItem2.Name = "RadMenuItem2"
        Me.RadMenuItem2.Text = "Imprimir Cotizacion"
        Me.RadMenuItem2.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        '
        'SplitPanel7
        '
        Me.SplitPanel7.Controls.Add(Me.SplitContainer2)
        Me.SplitPanel7.Location = New System.Drawing.Point(0, 89)
        Me.SplitPanel7.Name = "SplitPanel7"
        '
        '
        '
        Me.SplitPanel7.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel7.Size = New System.Drawing.Size(1107, 554)
        Me.SplitPanel7.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, 0.5391076!)
        Me.SplitPanel7.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, 358)
        Me.SplitPanel7.TabIndex = 2
        Me.SplitPanel7.TabStop = False
        Me.SplitPanel7.Text = "SplitPanel7"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer1)
        Me.SplitContainer2.Size = New System.Drawing.Size(1107, 554)
        Me.SplitContainer2.SplitterDistance = 160
        Me.SplitContainer2.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadSplitContainer1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1107, 160)
        Me.Panel3.TabIndex = 2
        '
        'Create_Quotation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RadSplitContainer3)
        Me.Name = "Create_Quotation"
        Me.Size = New System.Drawing.Size(1107, 643)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dgProduct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.txtMedida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QTY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadSplitContainer2.ResumeLayout(False)
        CType(Me.SplitPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataGridView1.DataMember = "Table1"
        Me.DataGridView1.DataSource = Me.DataSet1
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel4.ResumeLayout(False)
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox1.ResumeLayout(False)
        Me.RadGroupBox1.PerformLayout()
        CType(Me.total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.impuesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.subtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadSplitContainer1.ResumeLayout(False)
        CType(Me.SplitPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Phone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel2.ResumeLayout(False)
        Me.SplitPanel2.PerformLayout()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDateTimePicker1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCotizacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadSplitContainer3.ResumeLayout(False)
        CType(Me.SplitPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.SplitPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel6.ResumeLayout(False)
        Me.SplitPanel6.PerformLayout()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadMenu1.ResumeLayout(False)
        Me.RadMenu1.PerformLayout()
        CType(Me.SplitPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel7.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents RadSplitContainer1 As Telerik.WinControls.UI.RadSplitContainer
    Friend WithEvents SplitPanel1 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents SplitPanel2 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Clinet_Information1 As MIBENIA.Clinet_Information
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel7 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Moneda As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadDateTimePicker1 As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents Pago As System.Windows.Forms.ComboBox
    Friend WithEvents Condicion As System.Windows.Forms.ComboBox
    Friend WithEvents Vendedor As System.Windows.Forms.ComboBox
    Friend WithEvents NCotizacion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadSplitContainer2 As Telerik.WinControls.UI.RadSplitContainer
    Friend WithEvents SplitPanel3 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SplitPanel4 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents RadGroupBox1 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents total As Telerik.WinControls.UI.RadMaskedEditBox
    Friend WithEvents impuesto As Telerik.WinControls.UI.RadMaskedEditBox
    Friend WithEvents subtotal As Telerik.WinControls.UI.RadMaskedEditBox
    Friend WithEvents RadLabel10 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel9 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel11 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Address As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel14 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Phone As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel13 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents NameClient As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel12 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents QTY As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel15 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel16 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.MasterGridViewTemplate
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents RadSplitContainer3 As Telerik.WinControls.UI.RadSplitContainer
    Friend WithEvents SplitPanel6 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents SplitPanel5 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Title_Name1 As MIBENIA.Title_Name
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents SplitPanel7 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents RadMenuItem2 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents Descuento As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadMenuItem3 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dgProduct As System.Windows.Forms.DataGridView
    Friend WithEvents Selec As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubtotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents txtMedida As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel17 As Telerik.WinControls.UI.RadLabel
End Class
