<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListViewQuotation1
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
        Dim TableViewDefinition1 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Dim TableViewDefinition2 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Title_Name1 = New MIBENIA.Title_Name()
        Me.RadPageView1 = New Telerik.WinControls.UI.RadPageView()
        Me.RadPageViewPage1 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadGridView2 = New Telerik.WinControls.UI.RadGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadDateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.RadDateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtBuscarCoti = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.MenuPrintCoti = New Telerik.WinControls.UI.RadMenuItem()
        Me.MenuCrearFact = New Telerik.WinControls.UI.RadMenuItem()
        Me.MenuAnularCoti = New Telerik.WinControls.UI.RadMenuItem()
        Me.MenuContPDF = New Telerik.WinControls.UI.RadMenuItem()
        Me.MenuCotiMail = New Telerik.WinControls.UI.RadMenuItem()
        Me.MenuAbrirCoti = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadPageViewPage2 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RadDateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.RadDateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.txtVendedorFact = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBuscarFactura = New System.Windows.Forms.TextBox()
        Me.RadMenu2 = New Telerik.WinControls.UI.RadMenu()
        Me.MenuFactActu = New Telerik.WinControls.UI.RadMenuItem()
        Me.MenuPrintFacOriginal = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem4 = New Telerik.WinControls.UI.RadMenuItem()
        Me.MenuAnularFact = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem3 = New Telerik.WinControls.UI.RadMenuItem()
        Me.MenuEmialFact = New Telerik.WinControls.UI.RadMenuItem()
        Me.MenuPDFFact = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem2 = New Telerik.WinControls.UI.RadMenuItem()
        Me.MenuPrintFactCopia = New Telerik.WinControls.UI.RadMenuItem()
        Me.repositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.repositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.repositoryItemCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.repositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Panel1.SuspendLayout()
        CType(Me.RadPageView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPageView1.SuspendLayout()
        Me.RadPageViewPage1.SuspendLayout()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView2.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPageViewPage2.SuspendLayout()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView1.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.RadMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Title_Name1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(2052, 47)
        Me.Panel1.TabIndex = 0
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Transparent
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Margin = New System.Windows.Forms.Padding(5)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(2052, 47)
        Me.Title_Name1.TabIndex = 0
        '
        'RadPageView1
        '
        Me.RadPageView1.Controls.Add(Me.RadPageViewPage1)
        Me.RadPageView1.Controls.Add(Me.RadPageViewPage2)
        Me.RadPageView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadPageView1.Location = New System.Drawing.Point(0, 47)
        Me.RadPageView1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadPageView1.Name = "RadPageView1"
        Me.RadPageView1.SelectedPage = Me.RadPageViewPage2
        Me.RadPageView1.Size = New System.Drawing.Size(2052, 599)
        Me.RadPageView1.TabIndex = 1
        '
        'RadPageViewPage1
        '
        Me.RadPageViewPage1.Controls.Add(Me.RadGridView2)
        Me.RadPageViewPage1.Controls.Add(Me.Panel2)
        Me.RadPageViewPage1.Controls.Add(Me.RadMenu1)
        Me.RadPageViewPage1.ItemSize = New System.Drawing.SizeF(79.0!, 28.0!)
        Me.RadPageViewPage1.Location = New System.Drawing.Point(10, 37)
        Me.RadPageViewPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadPageViewPage1.Name = "RadPageViewPage1"
        Me.RadPageViewPage1.Size = New System.Drawing.Size(2031, 551)
        Me.RadPageViewPage1.Text = "Cotizaciones"
        '
        'RadGridView2
        '
        Me.RadGridView2.AutoSizeRows = True
        Me.RadGridView2.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.RadGridView2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView2.Font = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadGridView2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadGridView2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView2.Location = New System.Drawing.Point(0, 106)
        Me.RadGridView2.Margin = New System.Windows.Forms.Padding(5)
        '
        '
        '
        Me.RadGridView2.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView2.MasterTemplate.AllowDeleteRow = False
        Me.RadGridView2.MasterTemplate.AllowEditRow = False
        Me.RadGridView2.MasterTemplate.AutoSizeColumnsMode = Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill
        Me.RadGridView2.MasterTemplate.EnableFiltering = True
        Me.RadGridView2.MasterTemplate.ViewDefinition = TableViewDefinition1
        Me.RadGridView2.Name = "RadGridView2"
        Me.RadGridView2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView2.Size = New System.Drawing.Size(2031, 445)
        Me.RadGridView2.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RadDateTimePicker3)
        Me.Panel2.Controls.Add(Me.RadDateTimePicker4)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txtBuscarCoti)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 36)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(2031, 70)
        Me.Panel2.TabIndex = 1
        '
        'RadDateTimePicker3
        '
        Me.RadDateTimePicker3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadDateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RadDateTimePicker3.Location = New System.Drawing.Point(1320, 12)
        Me.RadDateTimePicker3.Name = "RadDateTimePicker3"
        Me.RadDateTimePicker3.Size = New System.Drawing.Size(250, 34)
        Me.RadDateTimePicker3.TabIndex = 13
        '
        'RadDateTimePicker4
        '
        Me.RadDateTimePicker4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadDateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RadDateTimePicker4.Location = New System.Drawing.Point(934, 14)
        Me.RadDateTimePicker4.Name = "RadDateTimePicker4"
        Me.RadDateTimePicker4.Size = New System.Drawing.Size(247, 34)
        Me.RadDateTimePicker4.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(21, 27)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 19)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Buscar Cotizacion"
        Me.Label8.Visible = False
        '
        'txtBuscarCoti
        '
        Me.txtBuscarCoti.Location = New System.Drawing.Point(199, 23)
        Me.txtBuscarCoti.Margin = New System.Windows.Forms.Padding(4)
        Me.txtBuscarCoti.Name = "txtBuscarCoti"
        Me.txtBuscarCoti.Size = New System.Drawing.Size(383, 22)
        Me.txtBuscarCoti.TabIndex = 10
        Me.txtBuscarCoti.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1205, 10)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 28)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Fecha Final"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(810, 10)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 28)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Fecha Inicial"
        '
        'RadMenu1
        '
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1, Me.MenuPrintCoti, Me.MenuCrearFact, Me.MenuAnularCoti, Me.MenuContPDF, Me.MenuCotiMail, Me.MenuAbrirCoti})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 0)
        Me.RadMenu1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(2031, 36)
        Me.RadMenu1.TabIndex = 0
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.AccessibleDescription = "MenuActuCoti"
        Me.RadMenuItem1.AccessibleName = "MenuActualizarCoti"
        Me.RadMenuItem1.Image = My.Resources.Resources.update
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Text = "Actualizar"
        '
        'MenuPrintCoti
        '
        Me.MenuPrintCoti.Image = My.Resources.Resources.printer
        Me.MenuPrintCoti.Name = "MenuPrintCoti"
        Me.MenuPrintCoti.Text = "Imprimir Cotizacion"
        '
        'MenuCrearFact
        '
        Me.MenuCrearFact.Image = My.Resources.Resources.sheduled_task
        Me.MenuCrearFact.Name = "MenuCrearFact"
        Me.MenuCrearFact.Text = "Crear Factura"
        '
        'MenuAnularCoti
        '
        Me.MenuAnularCoti.Image = My.Resources.Resources.delete
        Me.MenuAnularCoti.Name = "MenuAnularCoti"
        Me.MenuAnularCoti.Text = "Anular Cotizacion"
        '
        'MenuContPDF
        '
        Me.MenuContPDF.Image = My.Resources.Resources.export_excel
        Me.MenuContPDF.Name = "MenuContPDF"
        Me.MenuContPDF.Text = "Exportar"
        '
        'MenuCotiMail
        '
        Me.MenuCotiMail.Image = My.Resources.Resources.email
        Me.MenuCotiMail.Name = "MenuCotiMail"
        Me.MenuCotiMail.Text = "Enviar Correo"
        Me.MenuCotiMail.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        '
        'MenuAbrirCoti
        '
        Me.MenuAbrirCoti.Image = My.Resources.Resources.Re_Open
        Me.MenuAbrirCoti.Name = "MenuAbrirCoti"
        Me.MenuAbrirCoti.Text = "Abrir Cotizacion"
        Me.MenuAbrirCoti.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        '
        'RadPageViewPage2
        '
        Me.RadPageViewPage2.Controls.Add(Me.RadGridView1)
        Me.RadPageViewPage2.Controls.Add(Me.Panel3)
        Me.RadPageViewPage2.Controls.Add(Me.RadMenu2)
        Me.RadPageViewPage2.ItemSize = New System.Drawing.SizeF(57.0!, 28.0!)
        Me.RadPageViewPage2.Location = New System.Drawing.Point(10, 37)
        Me.RadPageViewPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadPageViewPage2.Name = "RadPageViewPage2"
        Me.RadPageViewPage2.Size = New System.Drawing.Size(2031, 551)
        Me.RadPageViewPage2.Text = "Facturas"
        '
        'RadGridView1
        '
        Me.RadGridView1.AutoSizeRows = True
        Me.RadGridView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.RadGridView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView1.Font = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadGridView1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadGridView1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView1.Location = New System.Drawing.Point(0, 114)
        Me.RadGridView1.Margin = New System.Windows.Forms.Padding(5)
        '
        '
        '
        Me.RadGridView1.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView1.MasterTemplate.AllowDeleteRow = False
        Me.RadGridView1.MasterTemplate.AllowEditRow = False
        Me.RadGridView1.MasterTemplate.AutoSizeColumnsMode = Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill
        Me.RadGridView1.MasterTemplate.EnableFiltering = True
        Me.RadGridView1.MasterTemplate.ViewDefinition = TableViewDefinition2
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView1.Size = New System.Drawing.Size(2031, 437)
        Me.RadGridView1.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadDateTimePicker2)
        Me.Panel3.Controls.Add(Me.RadDateTimePicker1)
        Me.Panel3.Controls.Add(Me.txtVendedorFact)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.txtBuscarFactura)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 36)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(2031, 78)
        Me.Panel3.TabIndex = 1
        '
        'RadDateTimePicker2
        '
        Me.RadDateTimePicker2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadDateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RadDateTimePicker2.Location = New System.Drawing.Point(1448, 18)
        Me.RadDateTimePicker2.Name = "RadDateTimePicker2"
        Me.RadDateTimePicker2.Size = New System.Drawing.Size(232, 34)
        Me.RadDateTimePicker2.TabIndex = 11
        '
        'RadDateTimePicker1
        '
        Me.RadDateTimePicker1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadDateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RadDateTimePicker1.Location = New System.Drawing.Point(1064, 20)
        Me.RadDateTimePicker1.Name = "RadDateTimePicker1"
        Me.RadDateTimePicker1.Size = New System.Drawing.Size(232, 34)
        Me.RadDateTimePicker1.TabIndex = 10
        '
        'txtVendedorFact
        '
        Me.txtVendedorFact.Location = New System.Drawing.Point(685, 37)
        Me.txtVendedorFact.Margin = New System.Windows.Forms.Padding(4)
        Me.txtVendedorFact.Name = "txtVendedorFact"
        Me.txtVendedorFact.Size = New System.Drawing.Size(243, 22)
        Me.txtVendedorFact.TabIndex = 7
        Me.txtVendedorFact.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(586, 40)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 19)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Vendedor"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1315, 27)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 25)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Fecha Final"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(936, 27)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 25)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Fecha Inicial"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 30)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 19)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Buscar Nombre de Cliente"
        Me.Label1.Visible = False
        '
        'txtBuscarFactura
        '
        Me.txtBuscarFactura.Location = New System.Drawing.Point(216, 26)
        Me.txtBuscarFactura.Margin = New System.Windows.Forms.Padding(4)
        Me.txtBuscarFactura.Name = "txtBuscarFactura"
        Me.txtBuscarFactura.Size = New System.Drawing.Size(347, 22)
        Me.txtBuscarFactura.TabIndex = 2
        Me.txtBuscarFactura.Visible = False
        '
        'RadMenu2
        '
        Me.RadMenu2.Items.AddRange(New Telerik.WinControls.RadItem() {Me.MenuFactActu, Me.MenuPrintFacOriginal, Me.RadMenuItem4, Me.MenuAnularFact, Me.RadMenuItem3, Me.MenuEmialFact, Me.MenuPDFFact, Me.RadMenuItem2, Me.MenuPrintFactCopia})
        Me.RadMenu2.Location = New System.Drawing.Point(0, 0)
        Me.RadMenu2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadMenu2.Name = "RadMenu2"
        Me.RadMenu2.Size = New System.Drawing.Size(2031, 36)
        Me.RadMenu2.TabIndex = 0
        '
        'MenuFactActu
        '
        Me.MenuFactActu.Image = My.Resources.Resources.update
        Me.MenuFactActu.Name = "MenuFactActu"
        Me.MenuFactActu.Text = "Actualizar"
        '
        'MenuPrintFacOriginal
        '
        Me.MenuPrintFacOriginal.Image = My.Resources.Resources.printer
        Me.MenuPrintFacOriginal.Name = "MenuPrintFacOriginal"
        Me.MenuPrintFacOriginal.Text = "Imprimir Fact"
        '
        'RadMenuItem4
        '
        Me.RadMenuItem4.Image = My.Resources.Resources.account_balances
        Me.RadMenuItem4.Name = "RadMenuItem4"
        Me.RadMenuItem4.Text = "Abonar Credito"
        '
        'MenuAnularFact
        '
        Me.MenuAnularFact.Image = My.Resources.Resources.delete
        Me.MenuAnularFact.Name = "MenuAnularFact"
        Me.MenuAnularFact.Text = "Anular Factura"
        '
        'RadMenuItem3
        '
        Me.RadMenuItem3.Image = My.Resources.Resources.document_move
        Me.RadMenuItem3.Name = "RadMenuItem3"
        Me.RadMenuItem3.Text = "Devolucion"
        '
        'MenuEmialFact
        '
        Me.MenuEmialFact.Image = My.Resources.Resources.export_excel
        Me.MenuEmialFact.Name = "MenuEmialFact"
        Me.MenuEmialFact.Text = "Exportar"
        '
        'MenuPDFFact
        '
        Me.MenuPDFFact.Image = My.Resources.Resources.money_dollar
        Me.MenuPDFFact.Name = "MenuPDFFact"
        Me.MenuPDFFact.Text = "Pagar Fact Cont"
        Me.MenuPDFFact.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        '
        'RadMenuItem2
        '
        Me.RadMenuItem2.Image = My.Resources.Resources.sheduled_task
        Me.RadMenuItem2.Name = "RadMenuItem2"
        Me.RadMenuItem2.Text = "Ver Factura"
        Me.RadMenuItem2.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        '
        'MenuPrintFactCopia
        '
        Me.MenuPrintFactCopia.Image = My.Resources.Resources.printer
        Me.MenuPrintFactCopia.Name = "MenuPrintFactCopia"
        Me.MenuPrintFactCopia.Text = "Imprimir Copia"
        Me.MenuPrintFactCopia.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        '
        'repositoryItemButtonEdit2
        '
        Me.repositoryItemButtonEdit2.AutoHeight = False
        Me.repositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "Save & Send Request", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.repositoryItemButtonEdit2.Name = "repositoryItemButtonEdit2"
        Me.repositoryItemButtonEdit2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'repositoryItemTextEdit4
        '
        Me.repositoryItemTextEdit4.AutoHeight = False
        Me.repositoryItemTextEdit4.Name = "repositoryItemTextEdit4"
        '
        'repositoryItemCalcEdit2
        '
        Me.repositoryItemCalcEdit2.AutoHeight = False
        Me.repositoryItemCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repositoryItemCalcEdit2.Name = "repositoryItemCalcEdit2"
        '
        'repositoryItemCheckEdit2
        '
        Me.repositoryItemCheckEdit2.AutoHeight = False
        Me.repositoryItemCheckEdit2.Name = "repositoryItemCheckEdit2"
        '
        'ListViewQuotation1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RadPageView1)
        Me.Controls.Add(Me.Panel1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ListViewQuotation1"
        Me.Size = New System.Drawing.Size(2052, 646)
        Me.Panel1.ResumeLayout(False)
        CType(Me.RadPageView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPageView1.ResumeLayout(False)
        Me.RadPageViewPage1.ResumeLayout(False)
        Me.RadPageViewPage1.PerformLayout()
        CType(Me.RadGridView2.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPageViewPage2.ResumeLayout(False)
        Me.RadPageViewPage2.PerformLayout()
        CType(Me.RadGridView1.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.RadMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Title_Name1 As Title_Name
    Friend WithEvents Panel1 As Panel
    Friend WithEvents RadPageView1 As Telerik.WinControls.UI.RadPageView
    Friend WithEvents RadPageViewPage1 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents RadPageViewPage2 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents Panel2 As Panel
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents Panel3 As Panel
    Friend WithEvents RadMenu2 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents RadGridView2 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtBuscarFactura As TextBox
    Friend WithEvents txtVendedorFact As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents MenuPrintCoti As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents MenuCrearFact As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents MenuAnularCoti As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents MenuContPDF As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents MenuCotiMail As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents Label8 As Label
    Friend WithEvents txtBuscarCoti As TextBox
    Friend WithEvents MenuFactActu As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents MenuPrintFacOriginal As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents MenuPrintFactCopia As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents MenuAnularFact As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents MenuEmialFact As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents MenuPDFFact As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents MenuAbrirCoti As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem2 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents RadMenuItem3 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem4 As Telerik.WinControls.UI.RadMenuItem
    Private WithEvents repositoryItemButtonEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Private WithEvents repositoryItemTextEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Private WithEvents repositoryItemCalcEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Private WithEvents repositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RadDateTimePicker2 As DateTimePicker
    Friend WithEvents RadDateTimePicker1 As DateTimePicker
    Friend WithEvents RadDateTimePicker3 As DateTimePicker
    Friend WithEvents RadDateTimePicker4 As DateTimePicker
End Class
