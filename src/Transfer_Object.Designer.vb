<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Transfer_Object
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
        Me.Title_Name1 = New MIBENIA.Title_Name()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Codigo = New Telerik.WinControls.UI.RadTextBox()
        Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
        Me.Descripcion = New Telerik.WinControls.UI.RadLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cantidad = New Telerik.WinControls.UI.RadTextBox()
        Me.RadButton2 = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Purple
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(363, 44)
        Me.Title_Name1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Producto"
        '
        'Codigo
        '
        Me.Codigo.Location = New System.Drawing.Point(70, 57)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 20)
        Me.Codigo.TabIndex = 1
        '
        'RadButton1
        '
        Me.RadButton1.Location = New System.Drawing.Point(175, 55)
        Me.RadButton1.Name = "RadButton1"
        Me.RadButton1.Size = New System.Drawing.Size(70, 24)
        Me.RadButton1.TabIndex = 2
        Me.RadButton1.Text = "Buscar"
        '
        'Descripcion
        '
        Me.Descripcion.Location = New System.Drawing.Point(70, 85)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(175, 18)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Cantidad"
        '
        'Cantidad
        '
        Me.Cantidad.Location = New System.Drawing.Point(70, 112)
        Me.Cantidad.Name = "Cantidad"
        Me.Cantidad.Size = New System.Drawing.Size(100, 20)
        Me.Cantidad.TabIndex = 3
        '
        'RadButton2
        '
        Me.RadButton2.Location = New System.Drawing.Point(175, 140)
        Me.RadButton2.Name = "RadButton2"
        Me.RadButton2.Size = New System.Drawing.Size(70, 28)
        Me.RadButton2.TabIndex = 4
        Me.RadButton2.Text = "Agregar"
        '
        'Transfer_Object
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RadButton2)
        Me.Controls.Add(Me.Cantidad)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Descripcion)
        Me.Controls.Add(Me.RadButton1)
        Me.Controls.Add(Me.Codigo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Title_Name1)
        Me.Name = "Transfer_Object"
        Me.Size = New System.Drawing.Size(363, 258)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Title_Name1 As MIBENIA.Title_Name
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Codigo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
    Friend WithEvents Descripcion As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Cantidad As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadButton2 As Telerik.WinControls.UI.RadButton
End Class
