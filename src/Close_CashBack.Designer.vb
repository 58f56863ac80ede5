<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Close_CashBack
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
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.Title_Name1 = New MIBENIA.Title_Name()
		Me.RadMenu2 = New Telerik.WinControls.UI.RadMenu()
		Me.MenuFactActu = New Telerik.WinControls.UI.RadMenuItem()
		Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(MIBENIA.WaitFormPOSTrax), True, True, GetType(System.Windows.Forms.UserControl))
		Me.Label1 = New System.Windows.Forms.Label()
		Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
		Me.Panel1.SuspendLayout()
		CType(Me.RadMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Panel1
		'
		Me.Panel1.Controls.Add(Me.Title_Name1)
		Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel1.Location = New System.Drawing.Point(0, 0)
		Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(523, 47)
		Me.Panel1.TabIndex = 2
		'
		'Title_Name1
		'
		Me.Title_Name1.BackColor = System.Drawing.Color.Transparent
		Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
		Me.Title_Name1.Margin = New System.Windows.Forms.Padding(5)
		Me.Title_Name1.Name = "Title_Name1"
		Me.Title_Name1.Size = New System.Drawing.Size(523, 47)
		Me.Title_Name1.TabIndex = 0
		'
		'RadMenu2
		'
		Me.RadMenu2.Items.AddRange(New Telerik.WinControls.RadItem() {Me.MenuFactActu})
		Me.RadMenu2.Location = New System.Drawing.Point(0, 47)
		Me.RadMenu2.Margin = New System.Windows.Forms.Padding(4)
		Me.RadMenu2.Name = "RadMenu2"
		Me.RadMenu2.Size = New System.Drawing.Size(523, 36)
		Me.RadMenu2.TabIndex = 4
		'
		'MenuFactActu
		'
		Me.MenuFactActu.Font = New System.Drawing.Font("Segoe UI", 10.2!, System.Drawing.FontStyle.Bold)
		Me.MenuFactActu.Image = My.Resources.Resources.money_bag
		Me.MenuFactActu.Name = "MenuFactActu"
		Me.MenuFactActu.Text = "&Cierre Caja"
		Me.MenuFactActu.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.MenuFactActu.UseCompatibleTextRendering = False
		'
		'SplashScreenManager1
		'
		Me.SplashScreenManager1.ClosingDelay = 500
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(68, 130)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(287, 29)
		Me.Label1.TabIndex = 5
		Me.Label1.Text = "Seleccionar Fecha Cierre"
		'
		'DateTimePicker1
		'
		Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.DateTimePicker1.Location = New System.Drawing.Point(119, 162)
		Me.DateTimePicker1.Name = "DateTimePicker1"
		Me.DateTimePicker1.Size = New System.Drawing.Size(236, 30)
		Me.DateTimePicker1.TabIndex = 6
		'
		'Close_CashBack
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.DateTimePicker1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.RadMenu2)
		Me.Controls.Add(Me.Panel1)
		Me.Name = "Close_CashBack"
		Me.Size = New System.Drawing.Size(523, 263)
		Me.Panel1.ResumeLayout(False)
		CType(Me.RadMenu2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents Title_Name1 As MIBENIA.Title_Name
	Friend WithEvents RadMenu2 As Telerik.WinControls.UI.RadMenu
	Friend WithEvents MenuFactActu As Telerik.WinControls.UI.RadMenuItem
	Friend WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker

End Class
