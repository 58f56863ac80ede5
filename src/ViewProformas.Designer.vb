<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ViewProformas
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim TableViewDefinition1 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Title_Name1 = New MIBENIA.Title_Name()
        Me.RadGridView2 = New Telerik.WinControls.UI.RadGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtBuscarCoti = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RadDateTimePicker3 = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.RadDateTimePicker4 = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.MenuPrintCoti = New Telerik.WinControls.UI.RadMenuItem()
        Me.MenuCrearFact = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.Panel1.SuspendLayout()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView2.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.RadDateTimePicker3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDateTimePicker4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Title_Name1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1600, 47)
        Me.Panel1.TabIndex = 0
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Transparent
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Margin = New System.Windows.Forms.Padding(5)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(1600, 47)
        Me.Title_Name1.TabIndex = 0
        '
        'RadGridView2
        '
        Me.RadGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadGridView2.AutoSizeRows = True
        Me.RadGridView2.Location = New System.Drawing.Point(4, 177)
        Me.RadGridView2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadGridView2.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView2.MasterTemplate.AllowDeleteRow = False
        Me.RadGridView2.MasterTemplate.AllowEditRow = False
        Me.RadGridView2.MasterTemplate.AutoSizeColumnsMode = Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill
        Me.RadGridView2.MasterTemplate.ViewDefinition = TableViewDefinition1
        Me.RadGridView2.Name = "RadGridView2"
        Me.RadGridView2.Size = New System.Drawing.Size(1579, 445)
        Me.RadGridView2.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txtBuscarCoti)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.RadDateTimePicker3)
        Me.Panel2.Controls.Add(Me.RadDateTimePicker4)
        Me.Panel2.Location = New System.Drawing.Point(4, 99)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1579, 70)
        Me.Panel2.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(21, 27)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(121, 17)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Buscar Cotizacion"
        '
        'txtBuscarCoti
        '
        Me.txtBuscarCoti.Location = New System.Drawing.Point(199, 23)
        Me.txtBuscarCoti.Margin = New System.Windows.Forms.Padding(4)
        Me.txtBuscarCoti.Name = "txtBuscarCoti"
        Me.txtBuscarCoti.Size = New System.Drawing.Size(383, 22)
        Me.txtBuscarCoti.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(935, 44)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 17)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Fecha Final"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(935, 11)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 17)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Fecha Inicial"
        '
        'RadDateTimePicker3
        '
        Me.RadDateTimePicker3.Location = New System.Drawing.Point(1052, 42)
        Me.RadDateTimePicker3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadDateTimePicker3.Name = "RadDateTimePicker3"
        Me.RadDateTimePicker3.Size = New System.Drawing.Size(197, 24)
        Me.RadDateTimePicker3.TabIndex = 7
        Me.RadDateTimePicker3.TabStop = False
        Me.RadDateTimePicker3.Text = "Saturday, January 27, 2018"
        Me.RadDateTimePicker3.Value = New Date(2018, 1, 27, 18, 39, 5, 372)
        '
        'RadDateTimePicker4
        '
        Me.RadDateTimePicker4.Location = New System.Drawing.Point(1052, 2)
        Me.RadDateTimePicker4.Margin = New System.Windows.Forms.Padding(4)
        Me.RadDateTimePicker4.Name = "RadDateTimePicker4"
        Me.RadDateTimePicker4.Size = New System.Drawing.Size(197, 24)
        Me.RadDateTimePicker4.TabIndex = 6
        Me.RadDateTimePicker4.TabStop = False
        Me.RadDateTimePicker4.Text = "Saturday, January 27, 2018"
        Me.RadDateTimePicker4.Value = New Date(2018, 1, 27, 18, 39, 5, 372)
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
        Me.MenuPrintCoti.Text = "Imprimir Proforma"
        '
        'MenuCrearFact
        '
        Me.MenuCrearFact.Image = My.Resources.Resources.sheduled_task
        Me.MenuCrearFact.Name = "MenuCrearFact"
        Me.MenuCrearFact.Text = "Crear Factura"
        '
        'RadMenu1
        '
        Me.RadMenu1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadMenu1.Dock = System.Windows.Forms.DockStyle.None
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1, Me.MenuPrintCoti, Me.MenuCrearFact})
        Me.RadMenu1.Location = New System.Drawing.Point(4, 55)
        Me.RadMenu1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(1579, 36)
        Me.RadMenu1.TabIndex = 0
        '
        'ViewProformas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RadGridView2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.RadMenu1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ViewProformas"
        Me.Size = New System.Drawing.Size(1600, 646)
        Me.Panel1.ResumeLayout(False)
        CType(Me.RadGridView2.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.RadDateTimePicker3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDateTimePicker4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Title_Name1 As Title_Name
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadGridView2 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents RadDateTimePicker3 As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents RadDateTimePicker4 As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents MenuPrintCoti As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents MenuCrearFact As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents Label8 As Label
    Friend WithEvents txtBuscarCoti As TextBox
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
End Class
