<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Add_InformationCai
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
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.txtCai = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.dtLimite = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.txtDesde = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.txtHasta = New Telerik.WinControls.UI.RadTextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Title_Name1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 54)
        Me.Panel1.TabIndex = 0
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Purple
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(640, 54)
        Me.Title_Name1.TabIndex = 0
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.Image = My.Resources.Resources.save_as
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Text = "Guardar"
        Me.RadMenuItem1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'RadMenu1
        '
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 54)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(640, 36)
        Me.RadMenu1.TabIndex = 1
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(30, 21)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.TabIndex = 2
        Me.RadLabel1.Text = "Empresa"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(150, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox1.TabIndex = 3
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(30, 55)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.TabIndex = 4
        Me.RadLabel2.Text = "CAI"
        '
        'txtCai
        '
        Me.txtCai.Location = New System.Drawing.Point(150, 52)
        Me.txtCai.Name = "txtCai"
        Me.txtCai.Size = New System.Drawing.Size(420, 24)
        Me.txtCai.TabIndex = 5
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(30, 89)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.TabIndex = 6
        Me.RadLabel3.Text = "Fecha Limite"
        '
        'dtLimite
        '
        Me.dtLimite.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtLimite.Location = New System.Drawing.Point(150, 86)
        Me.dtLimite.Name = "dtLimite"
        Me.dtLimite.Size = New System.Drawing.Size(200, 24)
        Me.dtLimite.TabIndex = 7
        '
        'RadLabel4
        '
        Me.RadLabel4.Location = New System.Drawing.Point(30, 123)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.TabIndex = 8
        Me.RadLabel4.Text = "Factura Desde"
        '
        'txtDesde
        '
        Me.txtDesde.Location = New System.Drawing.Point(150, 120)
        Me.txtDesde.Name = "txtDesde"
        Me.txtDesde.Size = New System.Drawing.Size(200, 24)
        Me.txtDesde.TabIndex = 9
        '
        'RadLabel5
        '
        Me.RadLabel5.Location = New System.Drawing.Point(30, 157)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.TabIndex = 10
        Me.RadLabel5.Text = "Factura Hasta"
        '
        'txtHasta
        '
        Me.txtHasta.Location = New System.Drawing.Point(150, 154)
        Me.txtHasta.Name = "txtHasta"
        Me.txtHasta.Size = New System.Drawing.Size(200, 24)
        Me.txtHasta.TabIndex = 11
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RadLabel1)
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Controls.Add(Me.RadLabel2)
        Me.Panel2.Controls.Add(Me.txtCai)
        Me.Panel2.Controls.Add(Me.RadLabel3)
        Me.Panel2.Controls.Add(Me.dtLimite)
        Me.Panel2.Controls.Add(Me.RadLabel4)
        Me.Panel2.Controls.Add(Me.txtDesde)
        Me.Panel2.Controls.Add(Me.RadLabel5)
        Me.Panel2.Controls.Add(Me.txtHasta)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 90)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(640, 190)
        Me.Panel2.TabIndex = 9
        '
        'RadGridView1
        '
        Me.RadGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView1.Location = New System.Drawing.Point(0, 290)
        Me.RadGridView1.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView1.MasterTemplate.AutoSizeColumnsMode = Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.ReadOnly = True
        Me.RadGridView1.ShowGroupPanel = False
        Me.RadGridView1.Size = New System.Drawing.Size(640, 130)
        Me.RadGridView1.TabIndex = 20
        '
        'Add_InformationCai
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RadGridView1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.RadMenu1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Add_InformationCai"
        Me.Size = New System.Drawing.Size(640, 420)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Title_Name1 As Title_Name
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCai As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents dtLimite As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtDesde As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtHasta As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
End Class
