<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddSeller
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
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewCheckBoxColumn1 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim TableViewDefinition1 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Dim TableViewDefinition2 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Me.Title_Name1 = New MIBENIA.Title_Name()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadSplitContainer1 = New Telerik.WinControls.UI.RadSplitContainer()
        Me.SplitPanel1 = New Telerik.WinControls.UI.SplitPanel()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem2 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem3 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadGroupBox3 = New Telerik.WinControls.UI.RadGroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RadButton3 = New Telerik.WinControls.UI.RadButton()
        Me.UsersBussines = New System.Windows.Forms.ComboBox()
        Me.RadLabel16 = New Telerik.WinControls.UI.RadLabel()
        Me.NivelAcceso = New System.Windows.Forms.ComboBox()
        Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel()
        Me.RadGroupBox1 = New Telerik.WinControls.UI.RadGroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Telefo = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.Identidad = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.Cod_Employe = New Telerik.WinControls.UI.RadTextBox()
        Me.Direccion = New Telerik.WinControls.UI.RadTextBox()
        Me.Apellido = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.Clave = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.Nombre = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.Sexo = New System.Windows.Forms.ComboBox()
        Me.Sangre = New System.Windows.Forms.ComboBox()
        Me.SplitPanel2 = New Telerik.WinControls.UI.SplitPanel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.RadGridView2 = New Telerik.WinControls.UI.RadGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtEmail = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        Me.Panel1.SuspendLayout()
        CType(Me.RadSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadSplitContainer1.SuspendLayout()
        CType(Me.SplitPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel1.SuspendLayout()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox3.SuspendLayout()
        CType(Me.RadButton3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox1.SuspendLayout()
        CType(Me.Telefo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Identidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cod_Employe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Apellido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView1.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView2.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Purple
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Margin = New System.Windows.Forms.Padding(5)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(1410, 60)
        Me.Title_Name1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Title_Name1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1410, 60)
        Me.Panel1.TabIndex = 1
        '
        'RadSplitContainer1
        '
        Me.RadSplitContainer1.Controls.Add(Me.SplitPanel1)
        Me.RadSplitContainer1.Controls.Add(Me.SplitPanel2)
        Me.RadSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadSplitContainer1.Location = New System.Drawing.Point(0, 60)
        Me.RadSplitContainer1.Name = "RadSplitContainer1"
        Me.RadSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        '
        '
        Me.RadSplitContainer1.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.RadSplitContainer1.Size = New System.Drawing.Size(1410, 594)
        Me.RadSplitContainer1.TabIndex = 2
        Me.RadSplitContainer1.TabStop = False
        '
        'SplitPanel1
        '
        Me.SplitPanel1.Controls.Add(Me.RadMenu1)
        Me.SplitPanel1.Controls.Add(Me.RadGroupBox3)
        Me.SplitPanel1.Controls.Add(Me.RadGroupBox1)
        Me.SplitPanel1.Controls.Add(Me.RadLabel5)
        Me.SplitPanel1.Controls.Add(Me.RadLabel6)
        Me.SplitPanel1.Controls.Add(Me.Sexo)
        Me.SplitPanel1.Controls.Add(Me.Sangre)
        Me.SplitPanel1.Location = New System.Drawing.Point(0, 0)
        Me.SplitPanel1.Name = "SplitPanel1"
        '
        '
        '
        Me.SplitPanel1.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel1.Size = New System.Drawing.Size(1410, 259)
        Me.SplitPanel1.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, -0.06066946!)
        Me.SplitPanel1.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, -29)
        Me.SplitPanel1.TabIndex = 0
        Me.SplitPanel1.TabStop = False
        Me.SplitPanel1.Text = "SplitPanel1"
        '
        'RadMenu1
        '
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1, Me.RadMenuItem2, Me.RadMenuItem3})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 0)
        Me.RadMenu1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(1410, 36)
        Me.RadMenu1.TabIndex = 7
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.AccessibleDescription = "Salvar"
        Me.RadMenuItem1.AccessibleName = "Salvar"
        Me.RadMenuItem1.Image = My.Resources.Resources.save_as
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Text = "Guardar"
        Me.RadMenuItem1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'RadMenuItem2
        '
        Me.RadMenuItem2.AccessibleDescription = "Borrar "
        Me.RadMenuItem2.AccessibleName = "Borrar "
        Me.RadMenuItem2.Image = My.Resources.Resources.delete
        Me.RadMenuItem2.Name = "RadMenuItem2"
        Me.RadMenuItem2.Text = "Dar de Baja"
        Me.RadMenuItem2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'RadMenuItem3
        '
        Me.RadMenuItem3.AccessibleDescription = "Imprimir Orden"
        Me.RadMenuItem3.AccessibleName = "Imprimir Orden"
        Me.RadMenuItem3.Image = My.Resources.Resources.arrow_turn_left
        Me.RadMenuItem3.Name = "RadMenuItem3"
        Me.RadMenuItem3.Text = "Re-Activar"
        Me.RadMenuItem3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadMenuItem3.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        '
        'RadGroupBox3
        '
        Me.RadGroupBox3.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox3.Controls.Add(Me.Label4)
        Me.RadGroupBox3.Controls.Add(Me.Label3)
        Me.RadGroupBox3.Controls.Add(Me.Label2)
        Me.RadGroupBox3.Controls.Add(Me.RadButton3)
        Me.RadGroupBox3.Controls.Add(Me.UsersBussines)
        Me.RadGroupBox3.Controls.Add(Me.RadLabel16)
        Me.RadGroupBox3.Controls.Add(Me.NivelAcceso)
        Me.RadGroupBox3.Controls.Add(Me.RadLabel12)
        Me.RadGroupBox3.HeaderText = "Acceso Sistema"
        Me.RadGroupBox3.Location = New System.Drawing.Point(965, 70)
        Me.RadGroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadGroupBox3.Name = "RadGroupBox3"
        Me.RadGroupBox3.Padding = New System.Windows.Forms.Padding(3, 22, 3, 2)
        Me.RadGroupBox3.Size = New System.Drawing.Size(387, 172)
        Me.RadGroupBox3.TabIndex = 6
        Me.RadGroupBox3.Text = "Acceso Sistema"
        Me.RadGroupBox3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(343, 102)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 24)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "*"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(343, 71)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 24)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "*"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(343, 42)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 24)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "*"
        '
        'RadButton3
        '
        Me.RadButton3.Image = My.Resources.Resources.save_as1
        Me.RadButton3.Location = New System.Drawing.Point(28, 135)
        Me.RadButton3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadButton3.Name = "RadButton3"
        Me.RadButton3.Size = New System.Drawing.Size(131, 30)
        Me.RadButton3.TabIndex = 20
        Me.RadButton3.Text = "Guardar Clave"
        Me.RadButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'UsersBussines
        '
        Me.UsersBussines.FormattingEnabled = True
        Me.UsersBussines.Location = New System.Drawing.Point(108, 40)
        Me.UsersBussines.Margin = New System.Windows.Forms.Padding(4)
        Me.UsersBussines.Name = "UsersBussines"
        Me.UsersBussines.Size = New System.Drawing.Size(227, 24)
        Me.UsersBussines.TabIndex = 19
        Me.UsersBussines.Visible = False
        '
        'RadLabel16
        '
        Me.RadLabel16.Location = New System.Drawing.Point(7, 44)
        Me.RadLabel16.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel16.Name = "RadLabel16"
        Me.RadLabel16.Size = New System.Drawing.Size(80, 18)
        Me.RadLabel16.TabIndex = 18
        Me.RadLabel16.Text = "Selec. Empresa"
        Me.RadLabel16.Visible = False
        '
        'NivelAcceso
        '
        Me.NivelAcceso.FormattingEnabled = True
        Me.NivelAcceso.Location = New System.Drawing.Point(108, 104)
        Me.NivelAcceso.Margin = New System.Windows.Forms.Padding(4)
        Me.NivelAcceso.Name = "NivelAcceso"
        Me.NivelAcceso.Size = New System.Drawing.Size(227, 24)
        Me.NivelAcceso.TabIndex = 17
        Me.NivelAcceso.Visible = False
        '
        'RadLabel12
        '
        Me.RadLabel12.Location = New System.Drawing.Point(7, 108)
        Me.RadLabel12.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel12.Name = "RadLabel12"
        Me.RadLabel12.Size = New System.Drawing.Size(70, 18)
        Me.RadLabel12.TabIndex = 16
        Me.RadLabel12.Text = "Nivel Acceso"
        '
        'RadGroupBox1
        '
        Me.RadGroupBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox1.Controls.Add(Me.Label5)
        Me.RadGroupBox1.Controls.Add(Me.txtEmail)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel7)
        Me.RadGroupBox1.Controls.Add(Me.Label1)
        Me.RadGroupBox1.Controls.Add(Me.Label11)
        Me.RadGroupBox1.Controls.Add(Me.Telefo)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel8)
        Me.RadGroupBox1.Controls.Add(Me.Identidad)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel9)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel1)
        Me.RadGroupBox1.Controls.Add(Me.Cod_Employe)
        Me.RadGroupBox1.Controls.Add(Me.Direccion)
        Me.RadGroupBox1.Controls.Add(Me.Apellido)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel11)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel4)
        Me.RadGroupBox1.Controls.Add(Me.Clave)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel3)
        Me.RadGroupBox1.Controls.Add(Me.Nombre)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel2)
        Me.RadGroupBox1.HeaderText = "Datos Generales"
        Me.RadGroupBox1.Location = New System.Drawing.Point(8, 54)
        Me.RadGroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadGroupBox1.Name = "RadGroupBox1"
        Me.RadGroupBox1.Padding = New System.Windows.Forms.Padding(3, 22, 3, 2)
        Me.RadGroupBox1.Size = New System.Drawing.Size(949, 188)
        Me.RadGroupBox1.TabIndex = 2
        Me.RadGroupBox1.Text = "Datos Generales"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(602, 22)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 24)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "*"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(291, 26)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 24)
        Me.Label11.TabIndex = 80
        Me.Label11.Text = "*"
        '
        'Telefo
        '
        Me.Telefo.Location = New System.Drawing.Point(389, 61)
        Me.Telefo.Margin = New System.Windows.Forms.Padding(4)
        Me.Telefo.Name = "Telefo"
        Me.Telefo.Size = New System.Drawing.Size(205, 24)
        Me.Telefo.TabIndex = 15
        '
        'RadLabel8
        '
        Me.RadLabel8.Location = New System.Drawing.Point(319, 61)
        Me.RadLabel8.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.Size = New System.Drawing.Size(50, 18)
        Me.RadLabel8.TabIndex = 14
        Me.RadLabel8.Text = "Telefono"
        '
        'Identidad
        '
        Me.Identidad.Location = New System.Drawing.Point(78, 61)
        Me.Identidad.Margin = New System.Windows.Forms.Padding(4)
        Me.Identidad.Name = "Identidad"
        Me.Identidad.Size = New System.Drawing.Size(205, 24)
        Me.Identidad.TabIndex = 13
        '
        'RadLabel9
        '
        Me.RadLabel9.Location = New System.Drawing.Point(7, 61)
        Me.RadLabel9.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.Size = New System.Drawing.Size(54, 18)
        Me.RadLabel9.TabIndex = 12
        Me.RadLabel9.Text = "Identidad"
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(639, 34)
        Me.RadLabel1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(88, 18)
        Me.RadLabel1.TabIndex = 0
        Me.RadLabel1.Text = "Codigo Empresa"
        '
        'Cod_Employe
        '
        Me.Cod_Employe.Enabled = False
        Me.Cod_Employe.Location = New System.Drawing.Point(734, 29)
        Me.Cod_Employe.Margin = New System.Windows.Forms.Padding(4)
        Me.Cod_Employe.Name = "Cod_Employe"
        Me.Cod_Employe.Size = New System.Drawing.Size(167, 24)
        Me.Cod_Employe.TabIndex = 1
        '
        'Direccion
        '
        Me.Direccion.AutoSize = False
        Me.Direccion.Location = New System.Drawing.Point(78, 105)
        Me.Direccion.Margin = New System.Windows.Forms.Padding(4)
        Me.Direccion.Multiline = True
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(375, 76)
        Me.Direccion.TabIndex = 7
        '
        'Apellido
        '
        Me.Apellido.Location = New System.Drawing.Point(389, 25)
        Me.Apellido.Margin = New System.Windows.Forms.Padding(4)
        Me.Apellido.Name = "Apellido"
        Me.Apellido.Size = New System.Drawing.Size(205, 24)
        Me.Apellido.TabIndex = 5
        '
        'RadLabel11
        '
        Me.RadLabel11.Location = New System.Drawing.Point(640, 67)
        Me.RadLabel11.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel11.Name = "RadLabel11"
        Me.RadLabel11.Size = New System.Drawing.Size(75, 18)
        Me.RadLabel11.TabIndex = 4
        Me.RadLabel11.Text = "Clave Sistema"
        '
        'RadLabel4
        '
        Me.RadLabel4.Location = New System.Drawing.Point(7, 105)
        Me.RadLabel4.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.Size = New System.Drawing.Size(53, 18)
        Me.RadLabel4.TabIndex = 6
        Me.RadLabel4.Text = "Direccion"
        '
        'Clave
        '
        Me.Clave.Location = New System.Drawing.Point(734, 67)
        Me.Clave.Margin = New System.Windows.Forms.Padding(4)
        Me.Clave.Name = "Clave"
        Me.Clave.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Clave.Size = New System.Drawing.Size(167, 24)
        Me.Clave.TabIndex = 5
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(319, 26)
        Me.RadLabel3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Size = New System.Drawing.Size(48, 18)
        Me.RadLabel3.TabIndex = 4
        Me.RadLabel3.Text = "Apellido"
        '
        'Nombre
        '
        Me.Nombre.Location = New System.Drawing.Point(78, 26)
        Me.Nombre.Margin = New System.Windows.Forms.Padding(4)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(205, 24)
        Me.Nombre.TabIndex = 3
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(7, 26)
        Me.RadLabel2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(48, 18)
        Me.RadLabel2.TabIndex = 2
        Me.RadLabel2.Text = "Nombre"
        '
        'RadLabel5
        '
        Me.RadLabel5.Location = New System.Drawing.Point(1004, 109)
        Me.RadLabel5.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.Size = New System.Drawing.Size(30, 18)
        Me.RadLabel5.TabIndex = 8
        Me.RadLabel5.Text = "Sexo"
        Me.RadLabel5.Visible = False
        '
        'RadLabel6
        '
        Me.RadLabel6.Location = New System.Drawing.Point(1004, 139)
        Me.RadLabel6.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.Size = New System.Drawing.Size(66, 18)
        Me.RadLabel6.TabIndex = 9
        Me.RadLabel6.Text = "Tipo Sangre"
        Me.RadLabel6.Visible = False
        '
        'Sexo
        '
        Me.Sexo.FormattingEnabled = True
        Me.Sexo.Location = New System.Drawing.Point(1108, 104)
        Me.Sexo.Margin = New System.Windows.Forms.Padding(4)
        Me.Sexo.Name = "Sexo"
        Me.Sexo.Size = New System.Drawing.Size(132, 24)
        Me.Sexo.TabIndex = 10
        Me.Sexo.Visible = False
        '
        'Sangre
        '
        Me.Sangre.FormattingEnabled = True
        Me.Sangre.Location = New System.Drawing.Point(1108, 138)
        Me.Sangre.Margin = New System.Windows.Forms.Padding(4)
        Me.Sangre.Name = "Sangre"
        Me.Sangre.Size = New System.Drawing.Size(132, 24)
        Me.Sangre.TabIndex = 11
        Me.Sangre.Visible = False
        '
        'SplitPanel2
        '
        Me.SplitPanel2.Controls.Add(Me.SplitContainer1)
        Me.SplitPanel2.Location = New System.Drawing.Point(0, 263)
        Me.SplitPanel2.Name = "SplitPanel2"
        '
        '
        '
        Me.SplitPanel2.RootElement.MinSize = New System.Drawing.Size(0, 0)
        Me.SplitPanel2.Size = New System.Drawing.Size(1410, 331)
        Me.SplitPanel2.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, 0.06066946!)
        Me.SplitPanel2.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, 29)
        Me.SplitPanel2.TabIndex = 1
        Me.SplitPanel2.TabStop = False
        Me.SplitPanel2.Text = "SplitPanel2"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.RadGridView1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.RadGridView2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1410, 331)
        Me.SplitContainer1.SplitterDistance = 681
        Me.SplitContainer1.TabIndex = 0
        '
        'RadGridView1
        '
        Me.RadGridView1.AutoSizeRows = True
        Me.RadGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView1.Location = New System.Drawing.Point(0, 0)
        Me.RadGridView1.Margin = New System.Windows.Forms.Padding(4)
        '
        'RadGridView1.MasterTemplate
        '
        Me.RadGridView1.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView1.MasterTemplate.AllowDeleteRow = False
        Me.RadGridView1.MasterTemplate.AutoSizeColumnsMode = Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill
        GridViewDecimalColumn1.DataType = GetType(System.Int32)
        GridViewDecimalColumn1.FieldName = "ID"
        GridViewDecimalColumn1.HeaderText = "ID"
        GridViewDecimalColumn1.IsAutoGenerated = True
        GridViewDecimalColumn1.Name = "ID"
        GridViewDecimalColumn1.Width = 221
        GridViewTextBoxColumn1.FieldName = "ShortName"
        GridViewTextBoxColumn1.HeaderText = "Empresa"
        GridViewTextBoxColumn1.IsAutoGenerated = True
        GridViewTextBoxColumn1.Name = "ShortName"
        GridViewTextBoxColumn1.Width = 221
        GridViewCheckBoxColumn1.FieldName = "Activo"
        GridViewCheckBoxColumn1.HeaderText = "Activo"
        GridViewCheckBoxColumn1.IsAutoGenerated = True
        GridViewCheckBoxColumn1.Name = "Activo"
        GridViewCheckBoxColumn1.Width = 220
        GridViewDecimalColumn2.DataType = GetType(Integer)
        GridViewDecimalColumn2.FieldName = "idnumber"
        GridViewDecimalColumn2.HeaderText = "idnumber"
        GridViewDecimalColumn2.IsAutoGenerated = True
        GridViewDecimalColumn2.IsVisible = False
        GridViewDecimalColumn2.Name = "idnumber"
        GridViewDecimalColumn2.Width = 165
        Me.RadGridView1.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDecimalColumn1, GridViewTextBoxColumn1, GridViewCheckBoxColumn1, GridViewDecimalColumn2})
        Me.RadGridView1.MasterTemplate.DataMember = "Table1"
        Me.RadGridView1.MasterTemplate.DataSource = Me.DataSet1
        Me.RadGridView1.MasterTemplate.ViewDefinition = TableViewDefinition1
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.ShowGroupPanel = False
        Me.RadGridView1.Size = New System.Drawing.Size(681, 331)
        Me.RadGridView1.TabIndex = 6
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ID"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ShortName"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Activo"
        Me.DataColumn3.DataType = GetType(Boolean)
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "idnumber"
        Me.DataColumn4.DataType = GetType(Integer)
        '
        'RadGridView2
        '
        Me.RadGridView2.AutoSizeRows = True
        Me.RadGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView2.Location = New System.Drawing.Point(0, 0)
        Me.RadGridView2.Margin = New System.Windows.Forms.Padding(4)
        '
        'RadGridView2.MasterTemplate
        '
        Me.RadGridView2.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView2.MasterTemplate.AllowDeleteRow = False
        Me.RadGridView2.MasterTemplate.AllowEditRow = False
        Me.RadGridView2.MasterTemplate.AutoSizeColumnsMode = Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill
        Me.RadGridView2.MasterTemplate.ViewDefinition = TableViewDefinition2
        Me.RadGridView2.Name = "RadGridView2"
        Me.RadGridView2.Size = New System.Drawing.Size(725, 331)
        Me.RadGridView2.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(910, 108)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 24)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "*"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(578, 110)
        Me.txtEmail.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(324, 24)
        Me.txtEmail.TabIndex = 82
        '
        'RadLabel7
        '
        Me.RadLabel7.Location = New System.Drawing.Point(472, 110)
        Me.RadLabel7.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.Size = New System.Drawing.Size(98, 18)
        Me.RadLabel7.TabIndex = 81
        Me.RadLabel7.Text = "Correo Electronico"
        '
        'AddSeller
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RadSplitContainer1)
        Me.Controls.Add(Me.Panel1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "AddSeller"
        Me.Size = New System.Drawing.Size(1410, 654)
        Me.Panel1.ResumeLayout(False)
        CType(Me.RadSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadSplitContainer1.ResumeLayout(False)
        CType(Me.SplitPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel1.ResumeLayout(False)
        Me.SplitPanel1.PerformLayout()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox3.ResumeLayout(False)
        Me.RadGroupBox3.PerformLayout()
        CType(Me.RadButton3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox1.ResumeLayout(False)
        Me.RadGroupBox1.PerformLayout()
        CType(Me.Telefo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Identidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cod_Employe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Apellido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.RadGridView1.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView2.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Title_Name1 As Title_Name
    Friend WithEvents Panel1 As Panel
    Friend WithEvents RadSplitContainer1 As Telerik.WinControls.UI.RadSplitContainer
    Friend WithEvents SplitPanel1 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents SplitPanel2 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents Cod_Employe As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadGroupBox1 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents Sangre As ComboBox
    Friend WithEvents Sexo As ComboBox
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Direccion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Apellido As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Nombre As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Telefo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Identidad As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel9 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadGroupBox3 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents UsersBussines As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel16 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents NivelAcceso As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel12 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Clave As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel11 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadButton3 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem2 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem3 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents Label11 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents RadGridView2 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents DataSet1 As DataSet
    Friend WithEvents DataTable1 As DataTable
    Friend WithEvents DataColumn1 As DataColumn
    Friend WithEvents DataColumn2 As DataColumn
    Friend WithEvents DataColumn3 As DataColumn
    Friend WithEvents DataColumn4 As DataColumn
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents Label5 As Label
    Friend WithEvents txtEmail As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel7 As Telerik.WinControls.UI.RadLabel
End Class
