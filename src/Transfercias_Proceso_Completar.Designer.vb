<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Transfercias_Proceso_Completar
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cboUbicacionOrigen = New System.Windows.Forms.ComboBox()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.cboEmpresaOrigen = New System.Windows.Forms.ComboBox()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cboUbicacionDestino = New System.Windows.Forms.ComboBox()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.cboEmpresaDestino = New System.Windows.Forms.ComboBox()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Title_Name1 = New MIBENIA.Title_Name()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.RadMenuItem3 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem2 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.GroupBox2.SuspendLayout()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cboUbicacionOrigen)
        Me.GroupBox2.Controls.Add(Me.RadLabel2)
        Me.GroupBox2.Controls.Add(Me.cboEmpresaOrigen)
        Me.GroupBox2.Controls.Add(Me.RadLabel4)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(134, 233)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(487, 124)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Origen Transferencia"
        '
        'cboUbicacionOrigen
        '
        Me.cboUbicacionOrigen.FormattingEnabled = True
        Me.cboUbicacionOrigen.Location = New System.Drawing.Point(182, 83)
        Me.cboUbicacionOrigen.Margin = New System.Windows.Forms.Padding(4)
        Me.cboUbicacionOrigen.Name = "cboUbicacionOrigen"
        Me.cboUbicacionOrigen.Size = New System.Drawing.Size(251, 28)
        Me.cboUbicacionOrigen.TabIndex = 1
        '
        'RadLabel2
        '
        Me.RadLabel2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel2.Location = New System.Drawing.Point(20, 82)
        Me.RadLabel2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(79, 25)
        Me.RadLabel2.TabIndex = 14
        Me.RadLabel2.Text = "Ubicación"
        '
        'cboEmpresaOrigen
        '
        Me.cboEmpresaOrigen.FormattingEnabled = True
        Me.cboEmpresaOrigen.Location = New System.Drawing.Point(182, 40)
        Me.cboEmpresaOrigen.Margin = New System.Windows.Forms.Padding(4)
        Me.cboEmpresaOrigen.Name = "cboEmpresaOrigen"
        Me.cboEmpresaOrigen.Size = New System.Drawing.Size(251, 28)
        Me.cboEmpresaOrigen.TabIndex = 0
        '
        'RadLabel4
        '
        Me.RadLabel4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel4.Location = New System.Drawing.Point(20, 37)
        Me.RadLabel4.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.Size = New System.Drawing.Size(151, 25)
        Me.RadLabel4.TabIndex = 12
        Me.RadLabel4.Text = "Seleccione Empresa"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cboUbicacionDestino)
        Me.GroupBox3.Controls.Add(Me.RadLabel3)
        Me.GroupBox3.Controls.Add(Me.cboEmpresaDestino)
        Me.GroupBox3.Controls.Add(Me.RadLabel5)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(706, 233)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(446, 124)
        Me.GroupBox3.TabIndex = 28
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Destino Transferencia"
        '
        'cboUbicacionDestino
        '
        Me.cboUbicacionDestino.FormattingEnabled = True
        Me.cboUbicacionDestino.Location = New System.Drawing.Point(172, 80)
        Me.cboUbicacionDestino.Margin = New System.Windows.Forms.Padding(4)
        Me.cboUbicacionDestino.Name = "cboUbicacionDestino"
        Me.cboUbicacionDestino.Size = New System.Drawing.Size(251, 28)
        Me.cboUbicacionDestino.TabIndex = 3
        '
        'RadLabel3
        '
        Me.RadLabel3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel3.Location = New System.Drawing.Point(10, 82)
        Me.RadLabel3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Size = New System.Drawing.Size(79, 25)
        Me.RadLabel3.TabIndex = 18
        Me.RadLabel3.Text = "Ubicación"
        '
        'cboEmpresaDestino
        '
        Me.cboEmpresaDestino.FormattingEnabled = True
        Me.cboEmpresaDestino.Location = New System.Drawing.Point(172, 37)
        Me.cboEmpresaDestino.Margin = New System.Windows.Forms.Padding(4)
        Me.cboEmpresaDestino.Name = "cboEmpresaDestino"
        Me.cboEmpresaDestino.Size = New System.Drawing.Size(251, 28)
        Me.cboEmpresaDestino.TabIndex = 2
        '
        'RadLabel5
        '
        Me.RadLabel5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel5.Location = New System.Drawing.Point(7, 37)
        Me.RadLabel5.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.Size = New System.Drawing.Size(151, 25)
        Me.RadLabel5.TabIndex = 16
        Me.RadLabel5.Text = "Seleccione Empresa"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Title_Name1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1394, 50)
        Me.Panel1.TabIndex = 29
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Purple
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Margin = New System.Windows.Forms.Padding(5)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(1394, 50)
        Me.Title_Name1.TabIndex = 0
        '
        'RadMenu1
        '
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem3, Me.RadMenuItem1, Me.RadMenuItem2})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 50)
        Me.RadMenu1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(1394, 36)
        Me.RadMenu1.TabIndex = 30
        '
        'RadMenuItem3
        '
        Me.RadMenuItem3.Image = My.Resources.Resources.add
        Me.RadMenuItem3.Name = "RadMenuItem3"
        Me.RadMenuItem3.Text = "Agregar"
        Me.RadMenuItem3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadMenuItem3.UseCompatibleTextRendering = False
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.Image = My.Resources.Resources.delete
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Text = "Remover"
        Me.RadMenuItem1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadMenuItem1.UseCompatibleTextRendering = False
        '
        'RadMenuItem2
        '
        Me.RadMenuItem2.Image = My.Resources.Resources.save_as
        Me.RadMenuItem2.Name = "RadMenuItem2"
        Me.RadMenuItem2.Text = "Crear Orden de Trans."
        Me.RadMenuItem2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadMenuItem2.UseCompatibleTextRendering = False
        '
        'RadGridView1
        '
        Me.RadGridView1.Location = New System.Drawing.Point(134, 375)
        Me.RadGridView1.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView1.MasterTemplate.AutoSizeColumnsMode = Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.ReadOnly = True
        Me.RadGridView1.Size = New System.Drawing.Size(1018, 340)
        Me.RadGridView1.TabIndex = 31
        '
        'Transfercias_Proceso_Completar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RadGridView1)
        Me.Controls.Add(Me.RadMenu1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "Transfercias_Proceso_Completar"
        Me.Size = New System.Drawing.Size(1394, 738)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents cboUbicacionOrigen As ComboBox
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cboEmpresaOrigen As ComboBox
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents cboUbicacionDestino As ComboBox
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cboEmpresaDestino As ComboBox
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Title_Name1 As Title_Name
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents RadMenuItem3 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem2 As Telerik.WinControls.UI.RadMenuItem
End Class
