<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SendEmail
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
        Me.txtPara = New Telerik.WinControls.UI.RadTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAsunto = New Telerik.WinControls.UI.RadTextBox()
        Me.txtMensaje = New System.Windows.Forms.TextBox()
        Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Transparent
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(560, 47)
        Me.Title_Name1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Para"
        '
        'txtPara
        '
        Me.txtPara.Location = New System.Drawing.Point(80, 59)
        Me.txtPara.Name = "txtPara"
        Me.txtPara.Size = New System.Drawing.Size(460, 20)
        Me.txtPara.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Asunto"
        '
        'txtAsunto
        '
        Me.txtAsunto.Location = New System.Drawing.Point(80, 87)
        Me.txtAsunto.Name = "txtAsunto"
        Me.txtAsunto.Size = New System.Drawing.Size(460, 20)
        Me.txtAsunto.TabIndex = 2
        '
        'txtMensaje
        '
        Me.txtMensaje.Location = New System.Drawing.Point(12, 116)
        Me.txtMensaje.Multiline = True
        Me.txtMensaje.Name = "txtMensaje"
        Me.txtMensaje.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMensaje.Size = New System.Drawing.Size(528, 200)
        Me.txtMensaje.TabIndex = 3
        '
        'RadButton1
        '
        Me.RadButton1.Location = New System.Drawing.Point(435, 326)
        Me.RadButton1.Name = "RadButton1"
        Me.RadButton1.Size = New System.Drawing.Size(105, 28)
        Me.RadButton1.TabIndex = 4
        Me.RadButton1.Text = "Enviar"
        '
        'SendEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 366)
        Me.Controls.Add(Me.RadButton1)
        Me.Controls.Add(Me.txtMensaje)
        Me.Controls.Add(Me.txtAsunto)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtPara)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Title_Name1)
        Me.Name = "SendEmail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Enviar Cotizacion"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Title_Name1 As Title_Name
    Friend WithEvents Label1 As Label
    Friend WithEvents txtPara As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtAsunto As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtMensaje As TextBox
    Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
End Class
