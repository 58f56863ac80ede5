<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Autorization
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Usuario = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Clave = New Telerik.WinControls.UI.RadTextBox()
        Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
        Me.RadButton2 = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Transparent
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(420, 47)
        Me.Title_Name1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Usuario"
        '
        'Usuario
        '
        Me.Usuario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Usuario.Location = New System.Drawing.Point(120, 66)
        Me.Usuario.Name = "Usuario"
        Me.Usuario.Size = New System.Drawing.Size(260, 21)
        Me.Usuario.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Clave"
        '
        'Clave
        '
        Me.Clave.Location = New System.Drawing.Point(120, 102)
        Me.Clave.Name = "Clave"
        Me.Clave.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Clave.Size = New System.Drawing.Size(260, 20)
        Me.Clave.TabIndex = 2
        '
        'RadButton1
        '
        Me.RadButton1.Location = New System.Drawing.Point(160, 144)
        Me.RadButton1.Name = "RadButton1"
        Me.RadButton1.Size = New System.Drawing.Size(105, 28)
        Me.RadButton1.TabIndex = 3
        Me.RadButton1.Text = "Autorizar"
        '
        'RadButton2
        '
        Me.RadButton2.Location = New System.Drawing.Point(275, 144)
        Me.RadButton2.Name = "RadButton2"
        Me.RadButton2.Size = New System.Drawing.Size(105, 28)
        Me.RadButton2.TabIndex = 4
        Me.RadButton2.Text = "Cancelar"
        '
        'Autorization
        '
        Me.AcceptButton = Me.RadButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.RadButton2
        Me.ClientSize = New System.Drawing.Size(420, 190)
        Me.Controls.Add(Me.RadButton2)
        Me.Controls.Add(Me.RadButton1)
        Me.Controls.Add(Me.Clave)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Usuario)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Title_Name1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Autorization"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Autorizacion"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Title_Name1 As Title_Name
    Friend WithEvents Label1 As Label
    Friend WithEvents Usuario As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Clave As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton2 As Telerik.WinControls.UI.RadButton
End Class
