Imports Telerik.WinControls.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Detalle_Cuenta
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
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.Client = New Telerik.WinControls.UI.RadTextBox()
        Me.Phone = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.Limite = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.Saldo = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.RadGroupBox1 = New Telerik.WinControls.UI.RadGroupBox()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Client, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Phone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Limite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Saldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(17, 27)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(41, 18)
        Me.RadLabel1.TabIndex = 0
        Me.RadLabel1.Text = "Cliente"
        '
        'Client
        '
        Me.Client.Enabled = False
        Me.Client.Location = New System.Drawing.Point(77, 25)
        Me.Client.Name = "Client"
        Me.Client.Size = New System.Drawing.Size(213, 20)
        Me.Client.TabIndex = 1
        '
        'Phone
        '
        Me.Phone.Enabled = False
        Me.Phone.Location = New System.Drawing.Point(77, 66)
        Me.Phone.Name = "Phone"
        Me.Phone.Size = New System.Drawing.Size(213, 20)
        Me.Phone.TabIndex = 3
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(17, 68)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(54, 18)
        Me.RadLabel2.TabIndex = 2
        Me.RadLabel2.Text = "Identidad"
        '
        'Limite
        '
        Me.Limite.Enabled = False
        Me.Limite.Location = New System.Drawing.Point(403, 25)
        Me.Limite.Name = "Limite"
        Me.Limite.Size = New System.Drawing.Size(143, 20)
        Me.Limite.TabIndex = 5
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(308, 25)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Size = New System.Drawing.Size(92, 18)
        Me.RadLabel3.TabIndex = 4
        Me.RadLabel3.Text = "Limite de Credito"
        '
        'Saldo
        '
        Me.Saldo.Enabled = False
        Me.Saldo.Location = New System.Drawing.Point(403, 64)
        Me.Saldo.Name = "Saldo"
        Me.Saldo.Size = New System.Drawing.Size(143, 20)
        Me.Saldo.TabIndex = 7
        '
        'RadLabel4
        '
        Me.RadLabel4.Location = New System.Drawing.Point(308, 64)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.Size = New System.Drawing.Size(34, 18)
        Me.RadLabel4.TabIndex = 6
        Me.RadLabel4.Text = "Saldo"
        '
        'RadGroupBox1
        '
        Me.RadGroupBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox1.Controls.Add(Me.Phone)
        Me.RadGroupBox1.Controls.Add(Me.Saldo)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel1)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel4)
        Me.RadGroupBox1.Controls.Add(Me.Client)
        Me.RadGroupBox1.Controls.Add(Me.Limite)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel2)
        Me.RadGroupBox1.Controls.Add(Me.RadLabel3)
        Me.RadGroupBox1.HeaderText = "Informacion del Cliente"
        Me.RadGroupBox1.Location = New System.Drawing.Point(13, 18)
        Me.RadGroupBox1.Name = "RadGroupBox1"
        Me.RadGroupBox1.Size = New System.Drawing.Size(559, 106)
        Me.RadGroupBox1.TabIndex = 8
        Me.RadGroupBox1.Text = "Informacion del Cliente"
        '
        'Detalle_Cuenta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RadGroupBox1)
        Me.Name = "Detalle_Cuenta"
        Me.Size = New System.Drawing.Size(582, 136)
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Client, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Phone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Limite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Saldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox1.ResumeLayout(False)
        Me.RadGroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadLabel1 As RadLabel
    Friend WithEvents Client As RadTextBox
    Friend WithEvents Phone As RadTextBox
    Friend WithEvents RadLabel2 As RadLabel
    Friend WithEvents Limite As RadTextBox
    Friend WithEvents RadLabel3 As RadLabel
    Friend WithEvents Saldo As RadTextBox
    Friend WithEvents RadLabel4 As RadLabel
    Friend WithEvents RadGroupBox1 As RadGroupBox
End Class
