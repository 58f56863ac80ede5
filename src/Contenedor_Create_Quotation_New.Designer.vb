<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Contenedor_Create_Quotation_New
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Title_Name1 = New MIBENIA.Title_Name()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadTextBox2 = New Telerik.WinControls.UI.RadTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NCotizacion = New Telerik.WinControls.UI.RadTextBox()
        Me.chk3Edad = New System.Windows.Forms.CheckBox()
        Me.txtIdentidad = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Transparent
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(1126, 47)
        Me.Title_Name1.TabIndex = 0
        Me.Title_Name1.Visible = False
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Text = "Buscar Producto"
        '
        'RadMenu1
        '
        Me.RadMenu1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 47)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(1126, 30)
        Me.RadMenu1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.RadTextBox2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.NCotizacion)
        Me.Panel1.Controls.Add(Me.chk3Edad)
        Me.Panel1.Controls.Add(Me.txtIdentidad)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 77)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1126, 34)
        Me.Panel1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Codigo Producto"
        '
        'RadTextBox2
        '
        Me.RadTextBox2.Location = New System.Drawing.Point(110, 6)
        Me.RadTextBox2.Name = "RadTextBox2"
        Me.RadTextBox2.Size = New System.Drawing.Size(120, 20)
        Me.RadTextBox2.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(250, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Cotizacion"
        '
        'NCotizacion
        '
        Me.NCotizacion.Enabled = False
        Me.NCotizacion.Location = New System.Drawing.Point(320, 6)
        Me.NCotizacion.Name = "NCotizacion"
        Me.NCotizacion.Size = New System.Drawing.Size(100, 20)
        Me.NCotizacion.TabIndex = 2
        '
        'chk3Edad
        '
        Me.chk3Edad.AutoSize = True
        Me.chk3Edad.Location = New System.Drawing.Point(450, 8)
        Me.chk3Edad.Name = "chk3Edad"
        Me.chk3Edad.TabIndex = 3
        Me.chk3Edad.Text = "Tercera Edad"
        '
        'txtIdentidad
        '
        Me.txtIdentidad.Location = New System.Drawing.Point(560, 6)
        Me.txtIdentidad.Name = "txtIdentidad"
        Me.txtIdentidad.Size = New System.Drawing.Size(150, 20)
        Me.txtIdentidad.TabIndex = 4
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 111)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1126, 670)
        Me.Panel2.TabIndex = 3
        '
        'Contenedor_Create_Quotation_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1126, 781)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.RadMenu1)
        Me.Controls.Add(Me.Title_Name1)
        Me.Name = "Contenedor_Create_Quotation_New"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cotizacion"
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Title_Name1 As Title_Name
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents RadTextBox2 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents NCotizacion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents chk3Edad As CheckBox
    Friend WithEvents txtIdentidad As TextBox
    Friend WithEvents Panel2 As Panel
End Class
