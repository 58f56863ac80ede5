<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewDetail_CashBack
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Title_Name1 = New MIBENIA.Title_Name()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.colFMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMonto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUsuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Title_Name1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1185, 47)
        Me.Panel1.TabIndex = 3
        '
        'Title_Name1
        '
        Me.Title_Name1.BackColor = System.Drawing.Color.Transparent
        Me.Title_Name1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Title_Name1.Location = New System.Drawing.Point(0, 0)
        Me.Title_Name1.Margin = New System.Windows.Forms.Padding(5)
        Me.Title_Name1.Name = "Title_Name1"
        Me.Title_Name1.Size = New System.Drawing.Size(1185, 47)
        Me.Title_Name1.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 47)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1185, 498)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFMovimiento, Me.colDescripcion, Me.colMonto, Me.colUsuario})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "FMovimiento"
        Me.DataColumn1.DataType = GetType(Date)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "Descripcion"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Monto"
        Me.DataColumn3.DataType = GetType(Decimal)
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "Usuario"
        '
        'colFMovimiento
        '
        Me.colFMovimiento.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!)
        Me.colFMovimiento.AppearanceCell.Options.UseFont = True
        Me.colFMovimiento.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!)
        Me.colFMovimiento.AppearanceHeader.Options.UseFont = True
        Me.colFMovimiento.Caption = "Fecha del Retiro"
        Me.colFMovimiento.FieldName = "FMovimiento"
        Me.colFMovimiento.MinWidth = 25
        Me.colFMovimiento.Name = "colFMovimiento"
        Me.colFMovimiento.OptionsColumn.AllowEdit = False
        Me.colFMovimiento.Visible = True
        Me.colFMovimiento.VisibleIndex = 0
        Me.colFMovimiento.Width = 174
        '
        'colDescripcion
        '
        Me.colDescripcion.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!)
        Me.colDescripcion.AppearanceCell.Options.UseFont = True
        Me.colDescripcion.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!)
        Me.colDescripcion.AppearanceHeader.Options.UseFont = True
        Me.colDescripcion.Caption = "Motivo del Retiro"
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.MinWidth = 25
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.AllowEdit = False
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 1
        Me.colDescripcion.Width = 460
        '
        'colMonto
        '
        Me.colMonto.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!)
        Me.colMonto.AppearanceCell.Options.UseFont = True
        Me.colMonto.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!)
        Me.colMonto.AppearanceHeader.Options.UseFont = True
        Me.colMonto.Caption = "Lps. Monto"
        Me.colMonto.FieldName = "Monto"
        Me.colMonto.MinWidth = 25
        Me.colMonto.Name = "colMonto"
        Me.colMonto.OptionsColumn.AllowEdit = False
        Me.colMonto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Monto", "Total ={0:0.##}")})
        Me.colMonto.Visible = True
        Me.colMonto.VisibleIndex = 2
        Me.colMonto.Width = 189
        '
        'colUsuario
        '
        Me.colUsuario.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!)
        Me.colUsuario.AppearanceCell.Options.UseFont = True
        Me.colUsuario.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!)
        Me.colUsuario.AppearanceHeader.Options.UseFont = True
        Me.colUsuario.Caption = "Realizado por"
        Me.colUsuario.FieldName = "Usuario"
        Me.colUsuario.MinWidth = 25
        Me.colUsuario.Name = "colUsuario"
        Me.colUsuario.OptionsColumn.AllowEdit = False
        Me.colUsuario.Visible = True
        Me.colUsuario.VisibleIndex = 3
        Me.colUsuario.Width = 386
        '
        'ViewDetail_CashBack
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ViewDetail_CashBack"
        Me.Size = New System.Drawing.Size(1185, 545)
        Me.Panel1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Title_Name1 As Title_Name
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataSet1 As DataSet
    Friend WithEvents DataTable1 As DataTable
    Friend WithEvents DataColumn1 As DataColumn
    Friend WithEvents DataColumn2 As DataColumn
    Friend WithEvents DataColumn3 As DataColumn
    Friend WithEvents DataColumn4 As DataColumn
    Friend WithEvents colFMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMonto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUsuario As DevExpress.XtraGrid.Columns.GridColumn
End Class
