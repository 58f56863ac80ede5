<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Create_Quotation__New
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Create_Quotation__New))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RadSplitContainer1 = New Telerik.WinControls.UI.RadSplitContainer()
        Me.SplitPanel1 = New Telerik.WinControls.UI.SplitPanel()
        Me.RadSplitContainer2 = New Telerik.WinControls.UI.RadSplitContainer()
        Me.SplitPanel4 = New Telerik.WinControls.UI.SplitPanel()
        Me.RadGroupBox1 = New Telerik.WinControls.UI.RadGroupBox()
        Me.txtrtn = New Telerik.WinControls.UI.RadTextBox()
        Me.lblRtn = New System.Windows.Forms.Label()
        Me.txtCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.SplitPanel5 = New Telerik.WinControls.UI.SplitPanel()
        Me.RadGroupBox2 = New Telerik.WinControls.UI.RadGroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Pago = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Vendedor = New System.Windows.Forms.ComboBox()
        Me.RadDateTimePicker1 = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NCotizacion = New Telerik.WinControls.UI.RadTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem2 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem3 = New Telerik.WinControls.UI.RadMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SplitPanel2 = New Telerik.WinControls.UI.SplitPanel()
        Me.RadSplitContainer3 = New Telerik.WinControls.UI.RadSplitContainer()
        Me.SplitPanel6 = New Telerik.WinControls.UI.SplitPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RadTextBox2 = New Telerik.WinControls.UI.RadTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescripcionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.SplitPanel7 = New Telerik.WinControls.UI.SplitPanel()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Sele = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubtotalDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescuentoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Desc6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Desc7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataSet2 = New System.Data.DataSet()
        Me.DataTable4 = New System.Data.DataTable()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.SplitPanel3 = New Telerik.WinControls.UI.SplitPanel()
        Me.RadGroupBox3 = New Telerik.WinControls.UI.RadGroupBox()
        Me.txtDescuento = New Telerik.WinControls.UI.RadMaskedEditBox()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.total = New Telerik.WinControls.UI.RadMaskedEditBox()
        Me.impuesto = New Telerik.WinControls.UI.RadMaskedEditBox()
        Me.subtotal = New Telerik.WinControls.UI.RadMaskedEditBox()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescuentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubtotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Desc5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Desc10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubtotalDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescuentoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clinet_Information1 = New MIBENIA.Clinet_Information()
        Me.Title_Name1 = New MIBENIA.Title_Name()
        CType(Me.RadSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadSplitContainer1.SuspendLayout()
        CType(Me.SplitPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel1.SuspendLayout()
        CType(Me.RadSplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadSplitContainer2.SuspendLayout()
        CType(Me.SplitPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel4.SuspendLayout()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox1.SuspendLayout()
        CType(Me.txtrtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel5.SuspendLayout()
        CType(Me.RadGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox2.SuspendLayout()
        CType(Me.RadDateTimePicker1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCotizacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SplitPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel2.SuspendLayout()
        CType(Me.RadSplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadSplitContainer3.SuspendLayout()
        CType(Me.SplitPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel6.SuspendLayout()
        CType(Me.RadTextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel7.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel3.SuspendLayout()
        CType(Me.RadGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox3.SuspendLayout()
        CType(Me.txtDescuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.impuesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.subtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadSplitContainer1
        '
        Me.RadSplitContainer1.Controls.Add(Me.SplitPanel1)
        Me.RadSplitContainer1.Controls.Add(Me.SplitPanel2)
        Me.RadSplitContainer1.Controls.Add(Me.SplitPanel3)
        Me.RadSplitContainer1.Location = New System.Drawing.Point(36, 45)
        Me.RadSplitContainer1.Name = "RadSplitContainer1"
        Me.RadSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        '
        '
        Me.RadSplitContainer1.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.RadSplitContainer1.Size = New System.Drawing.Size(1126, 670)
        Me.RadSplitContainer1.TabIndex = 0
        Me.RadSplitContainer1.TabStop = False
        Me.RadSplitContainer1.Text = "RadSplitContainer1"
        '
        'SplitPanel1
        '
        Me.SplitPanel1.Controls.Add(Me.RadSplitContainer2)
        Me.SplitPanel1.Controls.Add(Me.RadMenu1)
        Me.SplitPanel1.Controls.Add(Me.Panel1)
        Me.SplitPanel1.Location = New System.Drawing.Point(0, 0)
        Me.SplitPanel1.Name = "SplitPanel1"
        '
        '
        '
        Me.SplitPanel1.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel1.Size = New System.Drawing.Size(1126, 212)
        Me.SplitPanel1.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, -0.01309165!)
        Me.SplitPanel1.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, -11)
        Me.SplitPanel1.TabIndex = 0
        Me.SplitPanel1.TabStop = False
        Me.SplitPanel1.Text = "SplitPanel1"
        '
        'RadSplitContainer2
        '
        Me.RadSplitContainer2.Controls.Add(Me.SplitPanel4)
        Me.RadSplitContainer2.Controls.Add(Me.SplitPanel5)
        Me.RadSplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadSplitContainer2.Location = New System.Drawing.Point(0, 77)
        Me.RadSplitContainer2.Name = "RadSplitContainer2"
        '
        '
        '
        Me.RadSplitContainer2.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.RadSplitContainer2.Size = New System.Drawing.Size(1126, 135)
        Me.RadSplitContainer2.TabIndex = 2
        Me.RadSplitContainer2.TabStop = False
        Me.RadSplitContainer2.Text = "RadSplitContainer2"
        '
        'SplitPanel4
        '
        Me.SplitPanel4.Controls.Add(Me.RadGroupBox1)
        Me.SplitPanel4.Location = New System.Drawing.Point(0, 0)
        Me.SplitPanel4.Name = "SplitPanel4"
        '
        '
        '
        Me.SplitPanel4.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel4.Size = New System.Drawing.Size(581, 135)
        Me.SplitPanel4.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.01782531!, 0.0!)
        Me.SplitPanel4.SizeInfo.SplitterCorrection = New System.Drawing.Size(14, 0)
        Me.SplitPanel4.TabIndex = 0
        Me.SplitPanel4.TabStop = False
        Me.SplitPanel4.Text = "SplitPanel4"
        '
        'RadGroupBox1
        '
        Me.RadGroupBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox1.Controls.Add(Me.txtrtn)
        Me.RadGroupBox1.Controls.Add(Me.lblRtn)
        Me.RadGroupBox1.Controls.Add(Me.txtCliente)
        Me.RadGroupBox1.Controls.Add(Me.lblCliente)
        Me.RadGroupBox1.Controls.Add(Me.Clinet_Information1)
        Me.RadGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGroupBox1.GroupBoxStyle = Telerik.WinControls.UI.RadGroupBoxStyle.Office
        Me.RadGroupBox1.HeaderText = "Informacion de Cliente"
        Me.RadGroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.RadGroupBox1.Name = "RadGroupBox1"
        Me.RadGroupBox1.Size = New System.Drawing.Size(581, 135)
        Me.RadGroupBox1.TabIndex = 0
        Me.RadGroupBox1.Text = "Informacion de Cliente"
        '
        'txtrtn
        '
        Me.txtrtn.Location = New System.Drawing.Point(108, 82)
        Me.txtrtn.Name = "txtrtn"
        Me.txtrtn.Size = New System.Drawing.Size(290, 20)
        Me.txtrtn.TabIndex = 4
        '
        'lblRtn
        '
        Me.lblRtn.AutoSize = True
        Me.lblRtn.Location = New System.Drawing.Point(15, 84)
        Me.lblRtn.Name = "lblRtn"
        Me.lblRtn.Size = New System.Drawing.Size(33, 13)
        Me.lblRtn.TabIndex = 5
        Me.lblRtn.Text = "R.T.N"
        '
        'txtCliente
        '
        Me.txtCliente.Location = New System.Drawing.Point(108, 55)
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New System.Drawing.Size(290, 20)
        Me.txtCliente.TabIndex = 2
        '
        'lblCliente
        '
        Me.lblCliente.AutoSize = True
        Me.lblCliente.Location = New System.Drawing.Point(15, 57)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(87, 13)
        Me.lblCliente.TabIndex = 3
        Me.lblCliente.Text = "Nombre Cliente"
        '
        'SplitPanel5
        '
        Me.SplitPanel5.Controls.Add(Me.RadGroupBox2)
        Me.SplitPanel5.Location = New System.Drawing.Point(585, 0)
        Me.SplitPanel5.Name = "SplitPanel5"
        '
        '
        '
        Me.SplitPanel5.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel5.Size = New System.Drawing.Size(541, 135)
        Me.SplitPanel5.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(-0.01782531!, 0.0!)
        Me.SplitPanel5.SizeInfo.SplitterCorrection = New System.Drawing.Size(91, 0)
        Me.SplitPanel5.TabIndex = 1
        Me.SplitPanel5.TabStop = False
        Me.SplitPanel5.Text = "SplitPanel5"
        '
        'RadGroupBox2
        '
        Me.RadGroupBox2.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox2.Controls.Add(Me.CheckBox1)
        Me.RadGroupBox2.Controls.Add(Me.Pago)
        Me.RadGroupBox2.Controls.Add(Me.Label4)
        Me.RadGroupBox2.Controls.Add(Me.Vendedor)
        Me.RadGroupBox2.Controls.Add(Me.RadDateTimePicker1)
        Me.RadGroupBox2.Controls.Add(Me.Label3)
        Me.RadGroupBox2.Controls.Add(Me.Label2)
        Me.RadGroupBox2.Controls.Add(Me.NCotizacion)
        Me.RadGroupBox2.Controls.Add(Me.Label1)
        Me.RadGroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGroupBox2.GroupBoxStyle = Telerik.WinControls.UI.RadGroupBoxStyle.Office
        Me.RadGroupBox2.HeaderText = "Informacion General"
        Me.RadGroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.RadGroupBox2.Name = "RadGroupBox2"
        Me.RadGroupBox2.Size = New System.Drawing.Size(541, 135)
        Me.RadGroupBox2.TabIndex = 2
        Me.RadGroupBox2.Text = "Informacion General"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(8, 109)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox1.TabIndex = 9
        Me.CheckBox1.Text = "Factura con Kit"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Pago
        '
        Me.Pago.FormattingEnabled = True
        Me.Pago.Location = New System.Drawing.Point(72, 79)
        Me.Pago.Name = "Pago"
        Me.Pago.Size = New System.Drawing.Size(184, 21)
        Me.Pago.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Condicion"
        '
        'Vendedor
        '
        Me.Vendedor.FormattingEnabled = True
        Me.Vendedor.Location = New System.Drawing.Point(72, 52)
        Me.Vendedor.Name = "Vendedor"
        Me.Vendedor.Size = New System.Drawing.Size(184, 21)
        Me.Vendedor.TabIndex = 6
        '
        'RadDateTimePicker1
        '
        Me.RadDateTimePicker1.Location = New System.Drawing.Point(262, 26)
        Me.RadDateTimePicker1.Name = "RadDateTimePicker1"
        Me.RadDateTimePicker1.Size = New System.Drawing.Size(169, 20)
        Me.RadDateTimePicker1.TabIndex = 5
        Me.RadDateTimePicker1.TabStop = False
        Me.RadDateTimePicker1.Text = "Tuesday, March 14, 2017"
        Me.RadDateTimePicker1.Value = New Date(2017, 3, 14, 22, 12, 13, 496)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Vendendor"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(219, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Fecha"
        '
        'NCotizacion
        '
        Me.NCotizacion.Enabled = False
        Me.NCotizacion.Location = New System.Drawing.Point(72, 26)
        Me.NCotizacion.Name = "NCotizacion"
        Me.NCotizacion.Size = New System.Drawing.Size(116, 20)
        Me.NCotizacion.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Cotizacion"
        '
        'RadMenu1
        '
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1, Me.RadMenuItem2, Me.RadMenuItem3})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 41)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(1126, 36)
        Me.RadMenu1.TabIndex = 1
        Me.RadMenu1.Text = "RadMenu1"
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.AccessibleDescription = "RadMenuItem1"
        Me.RadMenuItem1.AccessibleName = "RadMenuItem1"
        Me.RadMenuItem1.Image = CType(resources.GetObject("RadMenuItem1.Image"), System.Drawing.Image)
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Text = "Salvar"
        Me.RadMenuItem1.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem2
        '
        Me.RadMenuItem2.AccessibleDescription = "RadMenuItem2"
        Me.RadMenuItem2.AccessibleName = "RadMenuItem2"
        Me.RadMenuItem2.Image = CType(resources.GetObject("RadMenuItem2.Image"), System.Drawing.Image)
        Me.RadMenuItem2.Name = "RadMenuItem2"
        Me.RadMenuItem2.Text = "Borrar"
        Me.RadMenuItem2.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem3
        '
        Me.RadMenuItem3.AccessibleDescription = "Imprimir"
        Me.RadMenuItem3.AccessibleName = "Imprimir"
        Me.RadMenuItem3.Image = CType(resources.GetObject("RadMenuItem3.Image"), System.Drawing.Image)
        Me.RadMenuItem3.Name = "RadMenuItem3"
        Me.RadMenuItem3.Text = "Imprimir"
        Me.RadMenuItem3.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Title_Name1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1126, 41)
        Me.Panel1.TabIndex = 0
        '
        'SplitPanel2
        '
        Me.SplitPanel2.Controls.Add(Me.RadSplitContainer3)
        Me.SplitPanel2.Location = New System.Drawing.Point(0, 216)
        Me.SplitPanel2.Name = "SplitPanel2"
        '
        '
        '
        Me.SplitPanel2.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel2.Size = New System.Drawing.Size(1126, 281)
        Me.SplitPanel2.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, 0.09113795!)
        Me.SplitPanel2.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, 51)
        Me.SplitPanel2.TabIndex = 1
        Me.SplitPanel2.TabStop = False
        Me.SplitPanel2.Text = "SplitPanel2"
        '
        'RadSplitContainer3
        '
        Me.RadSplitContainer3.Controls.Add(Me.SplitPanel6)
        Me.RadSplitContainer3.Controls.Add(Me.SplitPanel7)
        Me.RadSplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadSplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.RadSplitContainer3.Name = "RadSplitContainer3"
        '
        '
        '
        Me.RadSplitContainer3.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.RadSplitContainer3.Size = New System.Drawing.Size(1126, 281)
        Me.RadSplitContainer3.TabIndex = 0
        Me.RadSplitContainer3.TabStop = False
        Me.RadSplitContainer3.Text = "RadSplitContainer3"
        '
        'SplitPanel6
        '
        Me.SplitPanel6.Controls.Add(Me.Label6)
        Me.SplitPanel6.Controls.Add(Me.RadTextBox2)
        Me.SplitPanel6.Controls.Add(Me.Label5)
        Me.SplitPanel6.Controls.Add(Me.DataGridView1)
        Me.SplitPanel6.Location = New System.Drawing.Point(0, 0)
        Me.SplitPanel6.Name = "SplitPanel6"
        '
        '
        '
        Me.SplitPanel6.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel6.Size = New System.Drawing.Size(425, 281)
        Me.SplitPanel6.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(-0.1212121!, 0.0!)
        Me.SplitPanel6.SizeInfo.SplitterCorrection = New System.Drawing.Size(-123, 0)
        Me.SplitPanel6.TabIndex = 0
        Me.SplitPanel6.TabStop = False
        Me.SplitPanel6.Text = "SplitPanel6"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(138, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Buscar Medida Inventario"
        '
        'RadTextBox2
        '
        Me.RadTextBox2.Location = New System.Drawing.Point(280, 18)
        Me.RadTextBox2.Name = "RadTextBox2"
        Me.RadTextBox2.Size = New System.Drawing.Size(92, 20)
        Me.RadTextBox2.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(190, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Digitar Medida"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codigo, Me.DescripcionDataGridViewTextBoxColumn, Me.QuantityDataGridViewTextBoxColumn})
        Me.DataGridView1.DataMember = "Table1"
        Me.DataGridView1.DataSource = Me.DataSet1
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.DataGridView1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.DataGridView1.Location = New System.Drawing.Point(7, 42)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(415, 228)
        Me.DataGridView1.TabIndex = 0
        '
        'Codigo
        '
        Me.Codigo.DataPropertyName = "Codigo"
        Me.Codigo.FillWeight = 56.34519!
        Me.Codigo.HeaderText = "Codigo"
        Me.Codigo.Name = "Codigo"
        Me.Codigo.ReadOnly = True
        '
        'DescripcionDataGridViewTextBoxColumn
        '
        Me.DescripcionDataGridViewTextBoxColumn.DataPropertyName = "Descripcion"
        Me.DescripcionDataGridViewTextBoxColumn.FillWeight = 199.8134!
        Me.DescripcionDataGridViewTextBoxColumn.HeaderText = "Medida"
        Me.DescripcionDataGridViewTextBoxColumn.Name = "DescripcionDataGridViewTextBoxColumn"
        Me.DescripcionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuantityDataGridViewTextBoxColumn
        '
        Me.QuantityDataGridViewTextBoxColumn.DataPropertyName = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn.FillWeight = 43.84145!
        Me.QuantityDataGridViewTextBoxColumn.HeaderText = "Cant"
        Me.QuantityDataGridViewTextBoxColumn.Name = "QuantityDataGridViewTextBoxColumn"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Codigo"
        Me.DataColumn1.DataType = GetType(Decimal)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "Descripcion"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Quantity"
        Me.DataColumn3.DataType = GetType(Decimal)
        '
        'SplitPanel7
        '
        Me.SplitPanel7.Controls.Add(Me.CheckBox3)
        Me.SplitPanel7.Controls.Add(Me.Label7)
        Me.SplitPanel7.Controls.Add(Me.CheckBox2)
        Me.SplitPanel7.Controls.Add(Me.DataGridView2)
        Me.SplitPanel7.Location = New System.Drawing.Point(429, 0)
        Me.SplitPanel7.Name = "SplitPanel7"
        '
        '
        '
        Me.SplitPanel7.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel7.Size = New System.Drawing.Size(697, 281)
        Me.SplitPanel7.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.1212121!, 0.0!)
        Me.SplitPanel7.SizeInfo.SplitterCorrection = New System.Drawing.Size(123, 0)
        Me.SplitPanel7.TabIndex = 1
        Me.SplitPanel7.TabStop = False
        Me.SplitPanel7.Text = "SplitPanel7"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(615, 20)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox3.TabIndex = 11
        Me.CheckBox3.Text = "Selec Todo"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(485, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(197, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Productos en Proceso de Facturacion"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(525, 20)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox2.TabIndex = 10
        Me.CheckBox2.Text = "Selec Todo"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.IDDataGridViewTextBoxColumn2, Me.CodigoDataGridViewTextBoxColumn2, Me.DescriptionDataGridViewTextBoxColumn2, Me.QuantityDataGridViewTextBoxColumn3, Me.PrecioDataGridViewTextBoxColumn2, Me.SubtotalDataGridViewTextBoxColumn2, Me.DescuentoDataGridViewTextBoxColumn2, Me.Desc6, Me.Desc7})
        Me.DataGridView2.DataMember = "Table2"
        Me.DataGridView2.DataSource = Me.DataSet2
        Me.DataGridView2.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.DataGridView2.Location = New System.Drawing.Point(3, 36)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(681, 234)
        Me.DataGridView2.TabIndex = 0
        '
        'Sele
        '
        Me.Sele.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Sele.FalseValue = "False"
        Me.Sele.Frozen = True
        Me.Sele.HeaderText = "Selec"
        Me.Sele.Name = "Sele"
        Me.Sele.TrueValue = "True"
        Me.Sele.Width = 71
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.Visible = False
        '
        'CodigoDataGridViewTextBoxColumn
        '
        Me.CodigoDataGridViewTextBoxColumn.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn.Name = "CodigoDataGridViewTextBoxColumn"
        Me.CodigoDataGridViewTextBoxColumn.Width = 81
        '
        'DescriptionDataGridViewTextBoxColumn1
        '
        Me.DescriptionDataGridViewTextBoxColumn1.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn1.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn1.Name = "DescriptionDataGridViewTextBoxColumn1"
        Me.DescriptionDataGridViewTextBoxColumn1.Width = 81
        '
        'QuantityDataGridViewTextBoxColumn2
        '
        Me.QuantityDataGridViewTextBoxColumn2.DataPropertyName = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn2.HeaderText = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn2.Name = "QuantityDataGridViewTextBoxColumn2"
        Me.QuantityDataGridViewTextBoxColumn2.Width = 81
        '
        'PrecioDataGridViewTextBoxColumn1
        '
        Me.PrecioDataGridViewTextBoxColumn1.DataPropertyName = "Precio"
        Me.PrecioDataGridViewTextBoxColumn1.HeaderText = "Precio"
        Me.PrecioDataGridViewTextBoxColumn1.Name = "PrecioDataGridViewTextBoxColumn1"
        Me.PrecioDataGridViewTextBoxColumn1.Width = 81
        '
        'SubtotalDataGridViewTextBoxColumn1
        '
        Me.SubtotalDataGridViewTextBoxColumn1.DataPropertyName = "Subtotal"
        Me.SubtotalDataGridViewTextBoxColumn1.HeaderText = "Subtotal"
        Me.SubtotalDataGridViewTextBoxColumn1.Name = "SubtotalDataGridViewTextBoxColumn1"
        Me.SubtotalDataGridViewTextBoxColumn1.Width = 81
        '
        'DescuentoDataGridViewTextBoxColumn1
        '
        Me.DescuentoDataGridViewTextBoxColumn1.DataPropertyName = "Descuento"
        Me.DescuentoDataGridViewTextBoxColumn1.HeaderText = "Descuento"
        Me.DescuentoDataGridViewTextBoxColumn1.Name = "DescuentoDataGridViewTextBoxColumn1"
        Me.DescuentoDataGridViewTextBoxColumn1.Visible = False
        '
        'Desc6
        '
        Me.Desc6.FalseValue = "False"
        Me.Desc6.HeaderText = "Desc5"
        Me.Desc6.Name = "Desc6"
        Me.Desc6.TrueValue = "True"
        Me.Desc6.Width = 81
        '
        'Desc7
        '
        Me.Desc7.FalseValue = "False"
        Me.Desc7.HeaderText = "Desc10"
        Me.Desc7.Name = "Desc7"
        Me.Desc7.TrueValue = "True"
        Me.Desc7.Width = 81
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "NewDataSet"
        Me.DataSet2.Tables.AddRange(New System.Data.DataTable() {Me.DataTable4})
        '
        'DataTable4
        '
        Me.DataTable4.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20})
        Me.DataTable4.TableName = "Table2"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "ID"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "Codigo"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "Description"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "Quantity"
        Me.DataColumn17.DataType = GetType(Decimal)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "Precio"
        Me.DataColumn18.DataType = GetType(Decimal)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "Subtotal"
        Me.DataColumn19.DataType = GetType(Decimal)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "Descuento"
        Me.DataColumn20.DataType = GetType(Decimal)
        '
        'SplitPanel3
        '
        Me.SplitPanel3.Controls.Add(Me.RadGroupBox3)
        Me.SplitPanel3.Location = New System.Drawing.Point(0, 501)
        Me.SplitPanel3.Name = "SplitPanel3"
        '
        '
        '
        Me.SplitPanel3.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel3.Size = New System.Drawing.Size(1126, 169)
        Me.SplitPanel3.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, -0.07804634!)
        Me.SplitPanel3.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, -40)
        Me.SplitPanel3.TabIndex = 2
        Me.SplitPanel3.TabStop = False
        Me.SplitPanel3.Text = "SplitPanel3"
        '
        'RadGroupBox3
        '
        Me.RadGroupBox3.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox3.Controls.Add(Me.txtDescuento)
        Me.RadGroupBox3.Controls.Add(Me.RadLabel1)
        Me.RadGroupBox3.Controls.Add(Me.total)
        Me.RadGroupBox3.Controls.Add(Me.impuesto)
        Me.RadGroupBox3.Controls.Add(Me.subtotal)
        Me.RadGroupBox3.Controls.Add(Me.RadLabel10)
        Me.RadGroupBox3.Controls.Add(Me.RadLabel9)
        Me.RadGroupBox3.Controls.Add(Me.RadLabel8)
        Me.RadGroupBox3.Dock = System.Windows.Forms.DockStyle.Right
        Me.RadGroupBox3.GroupBoxStyle = Telerik.WinControls.UI.RadGroupBoxStyle.Office
        Me.RadGroupBox3.HeaderText = "Detalle Total"
        Me.RadGroupBox3.Location = New System.Drawing.Point(871, 0)
        Me.RadGroupBox3.Name = "RadGroupBox3"
        Me.RadGroupBox3.Size = New System.Drawing.Size(255, 169)
        Me.RadGroupBox3.TabIndex = 1
        Me.RadGroupBox3.Text = "Detalle Total"
        '
        'txtDescuento
        '
        Me.txtDescuento.Enabled = False
        Me.txtDescuento.Location = New System.Drawing.Point(108, 47)
        Me.txtDescuento.MaskType = Telerik.WinControls.UI.MaskType.Numeric
        Me.txtDescuento.Name = "txtDescuento"
        Me.txtDescuento.Size = New System.Drawing.Size(125, 20)
        Me.txtDescuento.TabIndex = 18
        Me.txtDescuento.TabStop = False
        Me.txtDescuento.Text = "0"
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(43, 49)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(59, 18)
        Me.RadLabel1.TabIndex = 17
        Me.RadLabel1.Text = "Descuento"
        '
        'total
        '
        Me.total.Enabled = False
        Me.total.Location = New System.Drawing.Point(108, 99)
        Me.total.MaskType = Telerik.WinControls.UI.MaskType.Numeric
        Me.total.Name = "total"
        Me.total.Size = New System.Drawing.Size(125, 20)
        Me.total.TabIndex = 16
        Me.total.TabStop = False
        Me.total.Text = "0"
        '
        'impuesto
        '
        Me.impuesto.Enabled = False
        Me.impuesto.Location = New System.Drawing.Point(108, 73)
        Me.impuesto.MaskType = Telerik.WinControls.UI.MaskType.Numeric
        Me.impuesto.Name = "impuesto"
        Me.impuesto.Size = New System.Drawing.Size(125, 20)
        Me.impuesto.TabIndex = 15
        Me.impuesto.TabStop = False
        Me.impuesto.Text = "0"
        '
        'subtotal
        '
        Me.subtotal.Enabled = False
        Me.subtotal.Location = New System.Drawing.Point(108, 21)
        Me.subtotal.MaskType = Telerik.WinControls.UI.MaskType.Numeric
        Me.subtotal.Name = "subtotal"
        Me.subtotal.Size = New System.Drawing.Size(125, 20)
        Me.subtotal.TabIndex = 14
        Me.subtotal.TabStop = False
        Me.subtotal.Text = "0"
        '
        'RadLabel10
        '
        Me.RadLabel10.Location = New System.Drawing.Point(43, 101)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.Size = New System.Drawing.Size(31, 18)
        Me.RadLabel10.TabIndex = 13
        Me.RadLabel10.Text = "Total"
        '
        'RadLabel9
        '
        Me.RadLabel9.Location = New System.Drawing.Point(43, 77)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.Size = New System.Drawing.Size(22, 18)
        Me.RadLabel9.TabIndex = 11
        Me.RadLabel9.Text = "ISV"
        '
        'RadLabel8
        '
        Me.RadLabel8.Location = New System.Drawing.Point(43, 23)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.Size = New System.Drawing.Size(48, 18)
        Me.RadLabel8.TabIndex = 9
        Me.RadLabel8.Text = "Subtotal"
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column1.FalseValue = "False"
        Me.Column1.FillWeight = 27.7244!
        Me.Column1.Frozen = True
        Me.Column1.HeaderText = "Selec"
        Me.Column1.Name = "Column1"
        Me.Column1.TrueValue = "True"
        Me.Column1.Width = 34
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'CodigoDataGridViewTextBoxColumn1
        '
        Me.CodigoDataGridViewTextBoxColumn1.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn1.FillWeight = 63.70515!
        Me.CodigoDataGridViewTextBoxColumn1.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn1.Name = "CodigoDataGridViewTextBoxColumn1"
        Me.CodigoDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CodigoDataGridViewTextBoxColumn1.Width = 79
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.FillWeight = 63.70515!
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Descrip"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescriptionDataGridViewTextBoxColumn.Width = 80
        '
        'QuantityDataGridViewTextBoxColumn1
        '
        Me.QuantityDataGridViewTextBoxColumn1.DataPropertyName = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn1.FillWeight = 63.70515!
        Me.QuantityDataGridViewTextBoxColumn1.HeaderText = "Cant"
        Me.QuantityDataGridViewTextBoxColumn1.Name = "QuantityDataGridViewTextBoxColumn1"
        Me.QuantityDataGridViewTextBoxColumn1.ReadOnly = True
        Me.QuantityDataGridViewTextBoxColumn1.Width = 79
        '
        'PrecioDataGridViewTextBoxColumn
        '
        Me.PrecioDataGridViewTextBoxColumn.DataPropertyName = "Precio"
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.PrecioDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.PrecioDataGridViewTextBoxColumn.FillWeight = 63.70515!
        Me.PrecioDataGridViewTextBoxColumn.HeaderText = "P/Unit"
        Me.PrecioDataGridViewTextBoxColumn.Name = "PrecioDataGridViewTextBoxColumn"
        Me.PrecioDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrecioDataGridViewTextBoxColumn.Width = 80
        '
        'DescuentoDataGridViewTextBoxColumn
        '
        Me.DescuentoDataGridViewTextBoxColumn.DataPropertyName = "Descuento"
        Me.DescuentoDataGridViewTextBoxColumn.FillWeight = 57.44501!
        Me.DescuentoDataGridViewTextBoxColumn.HeaderText = "Desc"
        Me.DescuentoDataGridViewTextBoxColumn.Name = "DescuentoDataGridViewTextBoxColumn"
        Me.DescuentoDataGridViewTextBoxColumn.Visible = False
        '
        'SubtotalDataGridViewTextBoxColumn
        '
        Me.SubtotalDataGridViewTextBoxColumn.DataPropertyName = "Subtotal"
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.SubtotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.SubtotalDataGridViewTextBoxColumn.FillWeight = 63.70515!
        Me.SubtotalDataGridViewTextBoxColumn.HeaderText = "Total"
        Me.SubtotalDataGridViewTextBoxColumn.Name = "SubtotalDataGridViewTextBoxColumn"
        Me.SubtotalDataGridViewTextBoxColumn.ReadOnly = True
        Me.SubtotalDataGridViewTextBoxColumn.Width = 79
        '
        'Desc5
        '
        Me.Desc5.FalseValue = "False"
        Me.Desc5.FillWeight = 85.37096!
        Me.Desc5.HeaderText = "5%"
        Me.Desc5.Name = "Desc5"
        Me.Desc5.TrueValue = "True"
        Me.Desc5.Width = 107
        '
        'Desc10
        '
        Me.Desc10.FalseValue = "False"
        Me.Desc10.FillWeight = 80.60394!
        Me.Desc10.HeaderText = "10%"
        Me.Desc10.Name = "Desc10"
        Me.Desc10.TrueValue = "True"
        '
        'IDDataGridViewTextBoxColumn2
        '
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        '
        'CodigoDataGridViewTextBoxColumn2
        '
        Me.CodigoDataGridViewTextBoxColumn2.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn2.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn2.Name = "CodigoDataGridViewTextBoxColumn2"
        '
        'DescriptionDataGridViewTextBoxColumn2
        '
        Me.DescriptionDataGridViewTextBoxColumn2.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn2.Name = "DescriptionDataGridViewTextBoxColumn2"
        '
        'QuantityDataGridViewTextBoxColumn3
        '
        Me.QuantityDataGridViewTextBoxColumn3.DataPropertyName = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn3.HeaderText = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn3.Name = "QuantityDataGridViewTextBoxColumn3"
        '
        'PrecioDataGridViewTextBoxColumn2
        '
        Me.PrecioDataGridViewTextBoxColumn2.DataPropertyName = "Precio"
        Me.PrecioDataGridViewTextBoxColumn2.HeaderText = "Precio"
        Me.PrecioDataGridViewTextBoxColumn2.Name = "PrecioDataGridViewTextBoxColumn2"
        '
        'SubtotalDataGridViewTextBoxColumn2
        '
        Me.SubtotalDataGridViewTextBoxColumn2.DataPropertyName = "Subtotal"
        Me.SubtotalDataGridViewTextBoxColumn2.HeaderText = "Subtotal"
        Me.SubtotalDataGridViewTextBoxColumn2.Name = "SubtotalDataGridViewTextBoxColumn2"
        '
        'DescuentoDataGridViewTextBoxColumn2
        '
        Me.DescuentoDataGridViewTextBoxColumn2.DataPropertyName = "Descuento"
        Me.DescuentoDataGridViewTextBoxColumn2.HeaderText = "Descuento"
        Me.DescuentoDataGridViewTextBoxColumn2.Name = "DescuentoDataGridViewTextBoxColumn2"
        '
        'Clinet_Information1
        '
        Me.Clinet_Information1.Location = New System.Drawing.Point(5, 21)
        Me.Clinet_Information1.Name = "Clinet_Information1"
        Me.Clinet_Information1.Size = New System.Drawing.Size(570, 97)
        Me.Clinet_Information1.TabIndex = 0
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Purple
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(1126, 41)
        Me.Title_Name1.TabIndex = 1
        '
        'Create_Quotation__New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RadSplitContainer1)
        Me.Name = "Create_Quotation__New"
        Me.Size = New System.Drawing.Size(1126, 670)
        CType(Me.RadSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadSplitContainer1.ResumeLayout(False)
        CType(Me.SplitPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel1.ResumeLayout(False)
        Me.SplitPanel1.PerformLayout()
        CType(Me.RadSplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadSplitContainer2.ResumeLayout(False)
        CType(Me.SplitPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel4.ResumeLayout(False)
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox1.ResumeLayout(False)
        Me.RadGroupBox1.PerformLayout()
        CType(Me.txtrtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel5.ResumeLayout(False)
        CType(Me.RadGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox2.ResumeLayout(False)
        Me.RadGroupBox2.PerformLayout()
        CType(Me.RadDateTimePicker1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCotizacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.SplitPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel2.ResumeLayout(False)
        CType(Me.RadSplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadSplitContainer3.ResumeLayout(False)
        CType(Me.SplitPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel6.ResumeLayout(False)
        Me.SplitPanel6.PerformLayout()
        CType(Me.RadTextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel7.ResumeLayout(False)
        Me.SplitPanel7.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel3.ResumeLayout(False)
        CType(Me.RadGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox3.ResumeLayout(False)
        Me.RadGroupBox3.PerformLayout()
        CType(Me.txtDescuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.impuesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.subtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RadSplitContainer1 As Telerik.WinControls.UI.RadSplitContainer
    Friend WithEvents SplitPanel1 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents RadSplitContainer2 As Telerik.WinControls.UI.RadSplitContainer
    Friend WithEvents SplitPanel4 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents SplitPanel5 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem2 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SplitPanel2 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents SplitPanel3 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents RadGroupBox1 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents Clinet_Information1 As MIBENIA.Clinet_Information
    Friend WithEvents RadGroupBox2 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NCotizacion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Vendedor As System.Windows.Forms.ComboBox
    Friend WithEvents RadDateTimePicker1 As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents Pago As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Title_Name1 As MIBENIA.Title_Name
    Friend WithEvents RadSplitContainer3 As Telerik.WinControls.UI.RadSplitContainer
    Friend WithEvents SplitPanel6 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents SplitPanel7 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents RadTextBox2 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents txtrtn As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblRtn As System.Windows.Forms.Label
    Friend WithEvents txtCliente As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblCliente As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RadGroupBox3 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents total As Telerik.WinControls.UI.RadMaskedEditBox
    Friend WithEvents impuesto As Telerik.WinControls.UI.RadMaskedEditBox
    Friend WithEvents subtotal As Telerik.WinControls.UI.RadMaskedEditBox
    Friend WithEvents RadLabel10 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel9 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents DataSet2 As System.Data.DataSet
    Friend WithEvents DataTable4 As System.Data.DataTable
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents RadMenuItem3 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents txtDescuento As Telerik.WinControls.UI.RadMaskedEditBox
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescripcionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescuentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubtotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Desc5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Desc10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Sele As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecioDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubtotalDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescuentoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Desc6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Desc7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents IDDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecioDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubtotalDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescuentoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
