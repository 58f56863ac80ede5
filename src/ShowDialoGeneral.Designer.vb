<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShowDialoGeneral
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ShowDialoGeneral))
        Me.Transfer_Object1 = New MIBENIA.Transfer_Object()
        Me.SuspendLayout()
        '
        'Transfer_Object1
        '
        Me.Transfer_Object1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Transfer_Object1.Location = New System.Drawing.Point(0, 0)
        Me.Transfer_Object1.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.Transfer_Object1.Name = "Transfer_Object1"
        Me.Transfer_Object1.Size = New System.Drawing.Size(363, 258)
        Me.Transfer_Object1.TabIndex = 0
        '
        'ShowDialoGeneral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(363, 258)
        Me.Controls.Add(Me.Transfer_Object1)
        Me.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ShowDialoGeneral"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Transfer_Object1 As MIBENIA.Transfer_Object
End Class
