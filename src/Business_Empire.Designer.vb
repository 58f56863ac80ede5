<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Business_Empire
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
        Me.txtShortName = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.txtBusiness_Name = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.txtRTN = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.txtAddress = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.txtCity = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPhone = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        Me.txtEmail = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.txtLayout = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPath_Imagen = New Telerik.WinControls.UI.RadTextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Title_Name1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 54)
        Me.Panel1.TabIndex = 0
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Purple
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(600, 54)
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
        Me.RadMenu1.Size = New System.Drawing.Size(600, 36)
        Me.RadMenu1.TabIndex = 1
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(30, 111)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.TabIndex = 2
        Me.RadLabel1.Text = "Nombre Corto"
        '
        'txtShortName
        '
        Me.txtShortName.Location = New System.Drawing.Point(180, 108)
        Me.txtShortName.Name = "txtShortName"
        Me.txtShortName.Size = New System.Drawing.Size(380, 24)
        Me.txtShortName.TabIndex = 3
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(30, 145)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.TabIndex = 4
        Me.RadLabel2.Text = "Razon Social"
        '
        'txtBusiness_Name
        '
        Me.txtBusiness_Name.Location = New System.Drawing.Point(180, 142)
        Me.txtBusiness_Name.Name = "txtBusiness_Name"
        Me.txtBusiness_Name.Size = New System.Drawing.Size(380, 24)
        Me.txtBusiness_Name.TabIndex = 5
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(30, 179)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.TabIndex = 6
        Me.RadLabel3.Text = "RTN"
        '
        'txtRTN
        '
        Me.txtRTN.Location = New System.Drawing.Point(180, 176)
        Me.txtRTN.Name = "txtRTN"
        Me.txtRTN.Size = New System.Drawing.Size(380, 24)
        Me.txtRTN.TabIndex = 7
        '
        'RadLabel4
        '
        Me.RadLabel4.Location = New System.Drawing.Point(30, 213)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.TabIndex = 8
        Me.RadLabel4.Text = "Direccion"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(180, 210)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(380, 24)
        Me.txtAddress.TabIndex = 9
        '
        'RadLabel5
        '
        Me.RadLabel5.Location = New System.Drawing.Point(30, 247)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.TabIndex = 10
        Me.RadLabel5.Text = "Ciudad"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(180, 244)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(380, 24)
        Me.txtCity.TabIndex = 11
        '
        'RadLabel6
        '
        Me.RadLabel6.Location = New System.Drawing.Point(30, 281)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.TabIndex = 12
        Me.RadLabel6.Text = "Telefono"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(180, 278)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(380, 24)
        Me.txtPhone.TabIndex = 13
        '
        'RadLabel7
        '
        Me.RadLabel7.Location = New System.Drawing.Point(30, 315)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.TabIndex = 14
        Me.RadLabel7.Text = "Correo"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(180, 312)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(380, 24)
        Me.txtEmail.TabIndex = 15
        '
        'RadLabel8
        '
        Me.RadLabel8.Location = New System.Drawing.Point(30, 349)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.TabIndex = 16
        Me.RadLabel8.Text = "Leyenda Documentos"
        '
        'txtLayout
        '
        Me.txtLayout.Location = New System.Drawing.Point(180, 346)
        Me.txtLayout.Name = "txtLayout"
        Me.txtLayout.Size = New System.Drawing.Size(380, 24)
        Me.txtLayout.TabIndex = 17
        '
        'RadLabel9
        '
        Me.RadLabel9.Location = New System.Drawing.Point(30, 383)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.TabIndex = 18
        Me.RadLabel9.Text = "Logo (archivo)"
        '
        'txtPath_Imagen
        '
        Me.txtPath_Imagen.Location = New System.Drawing.Point(180, 380)
        Me.txtPath_Imagen.Name = "txtPath_Imagen"
        Me.txtPath_Imagen.Size = New System.Drawing.Size(380, 24)
        Me.txtPath_Imagen.TabIndex = 19
        '
        'Business_Empire
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtShortName)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.txtBusiness_Name)
        Me.Controls.Add(Me.RadLabel2)
        Me.Controls.Add(Me.txtRTN)
        Me.Controls.Add(Me.RadLabel3)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.RadLabel4)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Me.RadLabel5)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.RadLabel6)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.RadLabel7)
        Me.Controls.Add(Me.txtLayout)
        Me.Controls.Add(Me.RadLabel8)
        Me.Controls.Add(Me.txtPath_Imagen)
        Me.Controls.Add(Me.RadLabel9)
        Me.Controls.Add(Me.RadMenu1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Business_Empire"
        Me.Size = New System.Drawing.Size(600, 434)
        Me.Panel1.ResumeLayout(False)
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Title_Name1 As Title_Name
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtShortName As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtBusiness_Name As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtRTN As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtAddress As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCity As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPhone As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel7 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtEmail As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtLayout As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel9 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPath_Imagen As Telerik.WinControls.UI.RadTextBox
End Class
