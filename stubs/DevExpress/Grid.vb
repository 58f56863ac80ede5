' Stand-in for DevExpress XtraGrid used by MIBENIA: a DataGridView showing DataSource/DataMember with
' the columns, find box, footer summaries and row styles that the designers and the code ask for.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid
    Public Class GridSummaryItem
        Public Property FieldName As String
        Public Property DisplayFormat As String
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        ''' <summary>
        ''' The summary type is ignored and every footer item is a sum; DevExpress also computes
        ''' counts, minimums, maximums and averages.
        ''' </summary>
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.FieldName = fieldName : Me.DisplayFormat = displayFormat
        End Sub
    End Class

    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Friend ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .Name = "Grid", .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False,
            .BackgroundColor = SystemColors.Window}
        Friend ReadOnly Source As New BindingSource
        Private ReadOnly _find As New TextBox With {.Dock = DockStyle.Fill, .Name = "Find"}
        Private ReadOnly _findPrompt As New Label With {.Dock = DockStyle.Left, .AutoSize = True, .Text = "Buscar:", .Padding = New Padding(4, 4, 4, 0)}
        Private ReadOnly _findPanel As New Panel With {.Dock = DockStyle.Top, .Visible = False}
        Private ReadOnly _footer As New Label With {.Dock = DockStyle.Bottom, .Name = "Footer", .Visible = False, .Height = 28,
            .TextAlign = ContentAlignment.MiddleRight, .Padding = New Padding(0, 0, 12, 0)}
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _mainView As BaseView
        Private _initializing As Boolean

        Public ReadOnly Property ViewCollection As New List(Of BaseView)

        Public Sub New()
            _findPanel.Controls.Add(_find)
            _findPanel.Controls.Add(_findPrompt)
            _findPanel.Height = _find.PreferredHeight + 4
            Controls.Add(Grid)
            Controls.Add(_findPanel)
            Controls.Add(_footer)
            AddHandler Grid.DataError, Sub(s, e) e.ThrowException = False
            AddHandler Grid.DoubleClick, Sub(s, e) View?.OnDoubleClick(e)
            AddHandler Grid.CellFormatting, AddressOf FormatCell
            AddHandler _find.TextChanged, Sub(s, e) ApplyFind()
            AddHandler Source.ListChanged, Sub(s, e) UpdateFooter()
        End Sub

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If Not _initializing Then Rebuild()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                If Not _initializing Then Rebuild()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                If value IsNot Nothing Then value.GridControl = Me
                If Not _initializing Then Rebuild()
            End Set
        End Property

        Friend ReadOnly Property View As GridView
            Get
                Return TryCast(_mainView, GridView)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Rebuild()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If Source.DataSource Is Nothing Then Rebuild()
        End Sub

        ''' <summary>Binds DataSource/DataMember (retried later while a DataSet is still initializing)
        ''' and lays out the view's columns and options.</summary>
        Friend Sub Rebuild()
            Try
                Source.DataMember = ""
                Source.DataSource = _dataSource
                Source.DataMember = _dataMember
            Catch ex As ArgumentException
                Source.DataSource = Nothing
            End Try
            Dim v = View
            Grid.DataSource = Nothing
            Grid.Columns.Clear()
            Grid.AutoGenerateColumns = v Is Nothing OrElse v.Columns.Count = 0
            If v IsNot Nothing Then
                Grid.RowHeadersVisible = v.OptionsView.ShowIndicator
                If v.OptionsView.ColumnHeaderAutoHeight = DefaultBoolean.True Then Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                _findPanel.Visible = v.OptionsFind.AlwaysVisible
                If Not String.IsNullOrEmpty(v.OptionsFind.FindNullPrompt) Then _findPrompt.Text = v.OptionsFind.FindNullPrompt
                Dim rowHeight = Math.Max(Grid.RowTemplate.Height, Grid.Font.Height + 8)
                _footer.Visible = v.OptionsView.ShowFooter
                Dim cols = v.Columns.FindAll(Function(c) c.Visible)
                cols.Sort(Function(a, b) a.VisibleIndex.CompareTo(b.VisibleIndex))
                For Each c In cols
                    Dim gc As New DataGridViewTextBoxColumn With {.Name = c.Name, .DataPropertyName = c.FieldName,
                        .HeaderText = If(String.IsNullOrEmpty(c.Caption), c.FieldName, c.Caption),
                        .MinimumWidth = Math.Max(2, c.MinWidth), .Width = Math.Max(Math.Max(2, c.MinWidth), c.Width),
                        .ReadOnly = c.OptionsColumn.ReadOnly OrElse Not c.OptionsColumn.AllowEdit}
                    gc.DefaultCellStyle.Format = c.DisplayFormat.FormatString
                    Style(gc.DefaultCellStyle, c.AppearanceCell)
                    Style(gc.HeaderCell.Style, c.AppearanceHeader)
                    If gc.DefaultCellStyle.Font IsNot Nothing Then rowHeight = Math.Max(rowHeight, gc.DefaultCellStyle.Font.Height + 8)
                    Grid.Columns.Add(gc)
                Next
                Grid.RowTemplate.Height = rowHeight
            End If
            Grid.DataSource = Source
            UpdateFooter()
        End Sub

        Private Shared Sub Style(s As DataGridViewCellStyle, a As AppearanceObject)
            If a.Options.UseFont AndAlso a.Font IsNot Nothing Then s.Font = a.Font
            If a.Options.UseTextOptions Then
                Select Case a.TextOptions.HAlignment
                    Case HorzAlignment.Near : s.Alignment = DataGridViewContentAlignment.MiddleLeft
                    Case HorzAlignment.Center : s.Alignment = DataGridViewContentAlignment.MiddleCenter
                End Select
            End If
        End Sub

        Private Sub FormatCell(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim v = View
            If v Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim a As New AppearanceObject
            ' RowStyle is raised once per formatted cell, not once per row as in DevExpress, and
            ' its Appearance starts blank for each cell.
            v.OnRowStyle(New RowStyleEventArgs(e.RowIndex, a))
            If Not a.BackColor.IsEmpty Then e.CellStyle.BackColor = a.BackColor
            If Not a.ForeColor.IsEmpty Then e.CellStyle.ForeColor = a.ForeColor
            If a.Font IsNot Nothing Then e.CellStyle.Font = a.Font
        End Sub

        ''' <summary>The find box keeps the rows where any shown column contains the typed text.</summary>
        Private Sub ApplyFind()
            Dim t = _find.Text.Trim()
            Dim parts As New List(Of String)
            If t <> "" Then
                Dim esc = t.Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]")
                For Each c As DataGridViewColumn In Grid.Columns
                    If c.DataPropertyName <> "" Then parts.Add($"Convert([{c.DataPropertyName.Replace("]", "\]")}], 'System.String') LIKE '%{esc}%'")
                Next
            End If
            Try
                Source.Filter = String.Join(" OR ", parts)
            Catch ex As Exception When TypeOf ex Is System.Data.EvaluateException OrElse TypeOf ex Is NotSupportedException
                ' A source that cannot filter simply ignores the find text; the DevExpress find
                ' panel filters any bound source.
                Source.RemoveFilter()
            End Try
        End Sub

        Private Sub UpdateFooter()
            Dim v = View
            If v Is Nothing OrElse Not v.OptionsView.ShowFooter Then Return
            Dim texts As New List(Of String)
            For Each c In v.Columns
                For Each s In c.Summary
                    Dim sum As Decimal = 0
                    For i = 0 To Source.Count - 1
                        Dim x = v.ItemValue(Source(i), If(s.FieldName, c.FieldName))
                        If x IsNot Nothing AndAlso Not IsDBNull(x) Then sum += Convert.ToDecimal(x)
                    Next
                    texts.Add(String.Format(If(s.DisplayFormat, "{0}"), sum))
                Next
            Next
            ' All summaries share one right-aligned label instead of sitting under their columns
            ' as in the DevExpress footer.
            _footer.Text = String.Join("    ", texts)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class GridColumn
        Public Property Name As String
        Public Property FieldName As String = ""
        Public Property Caption As String
        Public Property MinWidth As Integer
        Public Property Width As Integer = 75
        ''' <summary>
        ''' Visible and VisibleIndex are independent here; in DevExpress setting VisibleIndex to 0
        ''' or more makes the column visible, and hiding it sets VisibleIndex to -1.
        ''' </summary>
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property Summary As New List(Of GridSummaryItem)
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property GridControl As GridControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            GridControl?.Rebuild()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class RowStyleEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As AppearanceObject
        Public Sub New(rowHandle As Integer, appearance As AppearanceObject)
            Me.RowHandle = rowHandle : Me.Appearance = appearance
        End Sub
    End Class

    Public Class GridOptionsFind
        Public Property AlwaysVisible As Boolean
        Public Property FindNullPrompt As String
    End Class

    Public Class GridOptionsView
        ''' <summary>
        ''' The grid here draws neither an auto filter row nor a group panel, whatever these are set
        ''' to.
        ''' </summary>
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ColumnHeaderAutoHeight As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property Preview As New AppearanceObject
    End Class

    Public Class GridView
        Inherits BaseView

        Public Event DoubleClick As EventHandler
        Public Event RowStyle(sender As Object, e As RowStyleEventArgs)

        Public ReadOnly Property Columns As New List(Of GridColumn)
        Public ReadOnly Property OptionsFind As New GridOptionsFind
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property Appearance As New GridViewAppearances

        Friend Sub OnDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        Friend Sub OnRowStyle(e As RowStyleEventArgs)
            RaiseEvent RowStyle(Me, e)
        End Sub

        Private ReadOnly Property Grid As DataGridView
            Get
                If GridControl Is Nothing Then Return Nothing
                If GridControl.Source.DataSource Is Nothing Then GridControl.Rebuild()
                Return GridControl.Grid
            End Get
        End Property

        ''' <summary>The index of the current row as shown, or GridControl.InvalidRowHandle.</summary>
        Public Property FocusedRowHandle As Integer
            Get
                Dim g = Grid
                If g Is Nothing OrElse g.CurrentRow Is Nothing Then Return GridControl.InvalidRowHandle
                Return g.CurrentRow.Index
            End Get
            Set(value As Integer)
                Dim g = Grid
                If g Is Nothing OrElse value < 0 OrElse value >= g.Rows.Count Then Return
                For Each c As DataGridViewCell In g.Rows(value).Cells
                    If c.Visible Then g.CurrentCell = c : Return
                Next
            End Set
        End Property

        Friend Function ItemValue(item As Object, fieldName As String) As Object
            If item Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Dim p = TypeDescriptor.GetProperties(item).Find(fieldName, True)
            Return If(p Is Nothing, Nothing, p.GetValue(item))
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim g = Grid
            If g Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= g.Rows.Count Then Return Nothing
            Return ItemValue(g.Rows(rowHandle).DataBoundItem, fieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column.FieldName)
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            Return column.DisplayFormat.Format(GetRowCellValue(rowHandle, column.FieldName))
        End Function
    End Class
End Namespace
