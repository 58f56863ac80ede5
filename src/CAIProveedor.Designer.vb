<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CAIProveedor
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CAIProveedor))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NumeroHasta = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumeroDesde = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CAI = New System.Windows.Forms.TextBox()
        Me.DHasta = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Desde = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        CType(Me.DHasta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Desde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(311, 169)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 17)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Hasta #"
        '
        'NumeroHasta
        '
        Me.NumeroHasta.Location = New System.Drawing.Point(315, 188)
        Me.NumeroHasta.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumeroHasta.Name = "NumeroHasta"
        Me.NumeroHasta.Size = New System.Drawing.Size(217, 22)
        Me.NumeroHasta.TabIndex = 28
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(32, 169)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 17)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Desde #"
        '
        'NumeroDesde
        '
        Me.NumeroDesde.Location = New System.Drawing.Point(29, 188)
        Me.NumeroDesde.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumeroDesde.Name = "NumeroDesde"
        Me.NumeroDesde.Size = New System.Drawing.Size(217, 22)
        Me.NumeroDesde.TabIndex = 26
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(33, 122)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 17)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "CAI"
        '
        'CAI
        '
        Me.CAI.Location = New System.Drawing.Point(29, 140)
        Me.CAI.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CAI.Name = "CAI"
        Me.CAI.Size = New System.Drawing.Size(503, 22)
        Me.CAI.TabIndex = 24
        '
        'DHasta
        '
        Me.DHasta.Location = New System.Drawing.Point(316, 90)
        Me.DHasta.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DHasta.Name = "DHasta"
        Me.DHasta.Size = New System.Drawing.Size(219, 24)
        Me.DHasta.TabIndex = 23
        Me.DHasta.TabStop = False
        Me.DHasta.Text = "Tuesday, June 20, 2017"
        Me.DHasta.Value = New Date(2017, 6, 20, 7, 57, 32, 590)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(312, 70)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 17)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Valido Hasta"
        '
        'Desde
        '
        Me.Desde.Location = New System.Drawing.Point(31, 90)
        Me.Desde.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Desde.Name = "Desde"
        Me.Desde.Size = New System.Drawing.Size(219, 24)
        Me.Desde.TabIndex = 21
        Me.Desde.TabStop = False
        Me.Desde.Text = "Tuesday, June 20, 2017"
        Me.Desde.Value = New Date(2017, 6, 20, 7, 57, 32, 590)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(35, 70)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 17)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Valido Desde"
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.Image = My.Resources.Resources.save_as
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Text = "Salvar"
        Me.RadMenuItem1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(480, 222)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 17)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "IDProveedor"
        Me.Label1.Visible = False
        '
        'RadMenu1
        '
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 0)
        Me.RadMenu1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(580, 43)
        Me.RadMenu1.TabIndex = 30
        '
        'CAIProveedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 249)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RadMenu1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NumeroHasta)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.NumeroDesde)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CAI)
        Me.Controls.Add(Me.DHasta)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Desde)
        Me.Controls.Add(Me.Label10)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CAIProveedor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Datos CAI por Proveedor"
        CType(Me.DHasta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Desde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As Label
    Friend WithEvents NumeroHasta As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents NumeroDesde As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents CAI As TextBox
    Friend WithEvents DHasta As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents Label9 As Label
    Friend WithEvents Desde As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents Label10 As Label
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents Label1 As Label
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
End Class
