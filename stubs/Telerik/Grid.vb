' Stand-in for Telerik UI for WinForms used by MIBENIA: the data grid, built on a DataGridView.

Imports System.Data

Namespace Telerik.WinControls.UI

    ''' <summary>Shows its DataSource in a grid. Columns defined by the designer are bound by
    ''' FieldName; without them a column is made for each field of the data.</summary>
    Public Class RadGridView
        Inherits RadControl

        Private WithEvents Surface As New DataGridView With {
            .Dock = DockStyle.Fill, .AutoGenerateColumns = False, .MultiSelect = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .BackgroundColor = SystemColors.Window,
            .BorderStyle = BorderStyle.None, .RowHeadersWidth = 44, .ShowRowErrors = True}
        ''' <summary>
        ''' Telerik's grid offers an editable new row inside the grid itself; this stub shows a
        ''' label strip above the grid instead, and a click appends an empty row at the end and
        ''' makes it current.
        ''' </summary>
        Private WithEvents NewRowBar As New Label With {
            .Dock = DockStyle.Top, .Height = 22, .Text = "Click here to add a new row", .Cursor = Cursors.Hand,
            .BackColor = SystemColors.Window, .ForeColor = SystemColors.GrayText, .TextAlign = ContentAlignment.MiddleLeft,
            .Padding = New Padding(48, 0, 0, 0), .BorderStyle = BorderStyle.FixedSingle}
        Private _readOnly As Boolean
        ' The row added by the new-row strip while the user types it: as in Telerik's new row, its
        ' edits raise no RowsChanging/RowsChanged until Enter, another row or the strip ends it.
        Private NewRow As DataGridViewRow

        Public Sub New()
            MasterTemplate = New MasterGridViewTemplate With {.Grid = Me}
            Rows = New GridViewRowCollection(Me)
            SelectedRows = New GridViewSelectedRowsCollection(Me)
            Controls.Add(Surface)
            Controls.Add(NewRowBar)
            ApplyOptions()
        End Sub

        Public ReadOnly Property MasterTemplate As MasterGridViewTemplate
        Public ReadOnly Property Rows As GridViewRowCollection
        Public ReadOnly Property SelectedRows As GridViewSelectedRowsCollection
        ''' <summary>
        ''' AutoSizeRows, ShowGroupPanel and ShowNoDataText are only stored in this stub: no group
        ''' panel or no-data text is ever shown and rows keep their height, whereas Telerik's grid
        ''' acts on each of them.
        ''' </summary>
        Public Property AutoSizeRows As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowNoDataText As Boolean = True
        Public Property ShowChildViewCaptions As Boolean

        Public Event CellDoubleClick(sender As Object, e As GridViewCellEventArgs)
        Public Event CellEndEdit(sender As Object, e As GridViewCellEventArgs)
        Public Event CellFormatting(sender As Object, e As CellFormattingEventArgs)
        Public Event ViewCellFormatting(sender As Object, e As CellFormattingEventArgs)
        Public Event CellValidating(sender As Object, e As CellValidatingEventArgs)
        Public Event RowValidating(sender As Object, e As RowValidatingEventArgs)
        Public Event RowsChanging(sender As Object, e As GridViewCollectionChangingEventArgs)
        Public Event RowsChanged(sender As Object, e As GridViewCollectionChangedEventArgs)
        Public Event UserDeletedRow(sender As Object, e As GridViewRowEventArgs)

        Public Property DataSource As Object
            Get
                Return MasterTemplate.DataSource
            End Get
            Set(value As Object)
                MasterTemplate.DataSource = value
            End Set
        End Property

        Public ReadOnly Property Columns As GridViewColumnCollection
            Get
                Return MasterTemplate.Columns
            End Get
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                ApplyOptions()
            End Set
        End Property

        Public Property ShowRowErrors As Boolean
            Get
                Return Surface.ShowRowErrors
            End Get
            Set(value As Boolean)
                Surface.ShowRowErrors = value
            End Set
        End Property

        ''' <summary>The row holding the current cell; setting it moves the current cell there.</summary>
        Public Property CurrentRow As GridViewRowInfo
            Get
                Return Wrap(Surface.CurrentRow)
            End Get
            Set(value As GridViewRowInfo)
                If value Is Nothing Then
                    Surface.CurrentCell = Nothing
                Else
                    Dim cell = value.Row.Cells.Cast(Of DataGridViewCell)().FirstOrDefault(Function(c) c.Visible)
                    Try
                        If cell IsNot Nothing Then Surface.CurrentCell = cell
                    Catch ex As ArgumentOutOfRangeException
                        ' Mono's grid fails to scroll when it has no room to show rows; the row is current.
                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Only the inner grid's layout is suspended here; Telerik's BeginUpdate also holds back
        ''' refreshes of the view until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
            Surface.SuspendLayout()
        End Sub

        Public Sub EndUpdate()
            Surface.ResumeLayout()
            Surface.Invalidate()
        End Sub

        Friend ReadOnly Property View As DataGridView
            Get
                Return Surface
            End Get
        End Property

        Friend Function Wrap(r As DataGridViewRow) As GridViewRowInfo
            If r Is Nothing OrElse r.Index < 0 Then Return Nothing
            ' Each call makes a new row object, so two lookups of the same row are not the same
            ' object (compare them by Index or by their data), unlike Telerik's grid, whose row
            ' objects last as long as their rows; Tag and ErrorText still live on the grid row and
            ' are shared.
            Return New GridViewDataRowInfo(Me, r)
        End Function

        Friend Sub ApplyOptions()
            Surface.ReadOnly = _readOnly OrElse Not MasterTemplate.AllowEditRow
            Surface.AllowUserToAddRows = False
            NewRowBar.Visible = Not _readOnly AndAlso MasterTemplate.AllowAddNewRow
            Surface.AllowUserToDeleteRows = Not _readOnly AndAlso MasterTemplate.AllowDeleteRow
            For Each c In Columns
                c.Sync()
            Next
            FitColumns()
        End Sub

        ''' <summary>In Fill mode the columns share the grid's width by their Width.</summary>
        Friend Sub FitColumns()
            If MasterTemplate.AutoSizeColumnsMode <> GridViewAutoSizeColumnsMode.Fill Then Return
            Dim shown = Columns.Where(Function(c) c.IsVisible AndAlso c.Shown IsNot Nothing).ToList()
            Dim total = shown.Sum(Function(c) Math.Max(1, c.NominalWidth))
            Dim free = Surface.ClientSize.Width - If(Surface.RowHeadersVisible, Surface.RowHeadersWidth, 0) - 2
            If Surface.Controls.OfType(Of VScrollBar)().Any(Function(b) b.Visible) Then free -= SystemInformation.VerticalScrollBarWidth
            If shown.Count = 0 OrElse free <= shown.Count * 10 Then Return
            For Each c In shown
                c.Shown.Width = Math.Max(10, CInt(free * Math.Max(1, c.NominalWidth) / total))
            Next
        End Sub

        Private Sub Surface_SizeChanged(sender As Object, e As EventArgs) Handles Surface.SizeChanged
            FitColumns()
        End Sub

        ''' <summary>Makes the columns for the data (unless the designer gave them), shows them and binds.</summary>
        Friend Sub Bind()
            Dim src = MasterTemplate.DataSource, member = MasterTemplate.DataMember
            Dim pending = TryCast(src, ISupportInitializeNotification)
            If pending IsNot Nothing AndAlso Not pending.IsInitialized Then
                RemoveHandler pending.Initialized, AddressOf SourceInitialized
                AddHandler pending.Initialized, AddressOf SourceInitialized
                Return
            End If
            Surface.DataSource = Nothing
            Surface.Columns.Clear()
            If src IsNot Nothing AndAlso member <> "" Then
                Try
                    ListBindingHelper.GetList(src, member)
                Catch ex As ArgumentException
                    member = "" ' a member the new source lacks (e.g. a table name left from the designer)
                End Try
            End If
            Dim cols = Columns
            If cols.All(Function(c) c.Generated) Then
                MasterTemplate.Initializing = True
                cols.Clear()
                If src IsNot Nothing Then
                    For Each pd As PropertyDescriptor In ItemProperties(src, member)
                        Dim t = If(Nullable.GetUnderlyingType(pd.PropertyType), pd.PropertyType)
                        Dim c As GridViewDataColumn
                        If t Is GetType(Boolean) Then
                            c = New GridViewCheckBoxColumn
                        ElseIf t Is GetType(Date) Then
                            c = New GridViewDateTimeColumn
                        ElseIf t.IsPrimitive AndAlso t IsNot GetType(Char) OrElse t Is GetType(Decimal) Then
                            c = New GridViewDecimalColumn
                        Else
                            c = New GridViewTextBoxColumn
                        End If
                        c.Generated = True
                        c.IsAutoGenerated = True
                        c.Name = pd.Name
                        c.FieldName = pd.Name
                        c.HeaderText = pd.DisplayName
                        c.DataType = t
                        cols.Add(c)
                    Next
                End If
                MasterTemplate.Initializing = False
            End If
            For Each c In cols
                c.Shown = c.CreateShown()
                Surface.Columns.Add(c.Shown)
                c.Sync()
            Next
            If src Is Nothing Then Return
            ' A DataSet (or its table) still in BeginInit is bound once the designer ends its init.
            Dim Pendiente = If(TypeOf src Is DataSet, If(DirectCast(src, DataSet).Tables.Contains(member), CType(DirectCast(src, DataSet).Tables(member), ISupportInitializeNotification), CType(src, ISupportInitializeNotification)), Nothing)
            If Pendiente IsNot Nothing AndAlso Not Pendiente.IsInitialized Then AddHandler Pendiente.Initialized, AddressOf Bind : Return
            Surface.DataMember = member
            Surface.DataSource = src
            ApplySort()
            FitColumns()
        End Sub

        Private Shared Function ItemProperties(src As Object, member As String) As PropertyDescriptorCollection
            Return ListBindingHelper.GetListItemProperties(ListBindingHelper.GetList(src, member))
        End Function

        ''' <summary>A data set still being set up by the designer is bound once it is ready.</summary>
        Private Sub SourceInitialized(sender As Object, e As EventArgs)
            RemoveHandler DirectCast(sender, ISupportInitializeNotification).Initialized, AddressOf SourceInitialized
            If sender Is MasterTemplate.DataSource Then Bind()
        End Sub

        Private Sub ApplySort()
            ' Only the first sort descriptor is applied, and only when the bound list itself
            ' supports sorting; Telerik's grid sorts by every descriptor in turn, whatever the
            ' list.
            Dim s = MasterTemplate.SortDescriptors.FirstOrDefault()
            If s Is Nothing Then Return
            Dim list = TryCast(ListBindingHelper.GetList(Surface.DataSource, Surface.DataMember), IBindingList)
            Dim pd = ItemProperties(Surface.DataSource, Surface.DataMember).Find(s.PropertyName, True)
            If list IsNot Nothing AndAlso list.SupportsSorting AndAlso pd IsNot Nothing Then list.ApplySort(pd, s.Direction)
        End Sub

        ''' <summary>The value a cell shows: the column's Expression over the row, else the cell's value.</summary>
        Friend Function CellValue(r As DataGridViewRow, col As Integer) As Object
            Dim c = Columns(col)
            If c.Expression = "" Then Return r.Cells(col).Value
            ' This stub evaluates Expression with DataTable expression syntax over the row's other
            ' named cells, and an expression it can't evaluate shows as an empty cell; Telerik's
            ' grid uses its own expression engine.
            Try
                Dim t As New DataTable
                Dim values As New List(Of Object)
                For i = 0 To Columns.Count - 1
                    Dim n = Columns(i).Name
                    If i = col OrElse n = "" OrElse t.Columns.Contains(n) Then Continue For
                    Dim v = r.Cells(i).Value
                    t.Columns.Add(n, If(v Is Nothing OrElse TypeOf v Is DBNull, GetType(String), v.GetType()))
                    values.Add(If(v, DBNull.Value))
                Next
                t.Columns.Add("=", GetType(Object), c.Expression)
                Return t.Rows.Add(values.ToArray())("=")
            Catch ex As Exception When TypeOf ex Is EvaluateException OrElse TypeOf ex Is SyntaxErrorException OrElse TypeOf ex Is InvalidCastException
                Return DBNull.Value
            End Try
        End Function

        ''' <summary>Writes a cell: to the bound item's field when the row is bound, else to the grid row.</summary>
        Friend Sub SetCellValue(r As DataGridViewRow, col As Integer, value As Object)
            Dim item = r.DataBoundItem, field = Columns(col).FieldName
            Dim pd = If(item Is Nothing OrElse field = "", Nothing, TypeDescriptor.GetProperties(item).Find(field, True))
            If pd Is Nothing Then
                r.Cells(col).Value = value
            Else
                If TypeOf item Is DataRowView AndAlso value Is Nothing Then value = DBNull.Value
                pd.SetValue(item, value)
                TryCast(item, IEditableObject)?.EndEdit()
            End If
            Surface.InvalidateRow(r.Index)
        End Sub

        ''' <summary>Adds an empty row (a new item of the bound list) and makes it current.</summary>
        Friend Function AddNewRow() As GridViewRowInfo
            If Surface.Columns.Count = 0 Then Return Nothing
            CommitNewRow()
            If Surface.DataSource Is Nothing Then
                Surface.Rows.Add()
            Else
                Dim cm = DirectCast(If(BindingContext, New BindingContext)(Surface.DataSource, Surface.DataMember), CurrencyManager)
                cm.AddNew()
                cm.EndCurrentEdit()
                If Surface.Rows.Count <> cm.Count Then cm.Refresh()
            End If
            If Surface.Rows.Count = 0 Then Return Nothing
            Dim r = Surface.Rows(Surface.Rows.Count - 1)
            CurrentRow = Wrap(r)
            NewRow = r
            Return Wrap(r)
        End Function

        ''' <summary>Ends the typing of the new row: RowsChanging with it as the current row (a
        ''' cancelled row is taken out again), then RowsChanged.</summary>
        Private Sub CommitNewRow()
            Dim r = NewRow
            NewRow = Nothing
            If r Is Nothing OrElse r.Index < 0 Then Return
            If ChangingAllowed() Then
                RaiseEvent RowsChanged(Me, New GridViewCollectionChangedEventArgs)
            Else
                RemoveRow(r)
            End If
        End Sub

        Private Sub NewRowBar_Click(sender As Object, e As EventArgs) Handles NewRowBar.Click
            If AddNewRow() IsNot Nothing Then Surface.Focus()
        End Sub

        Private Sub Surface_RowValidated(sender As Object, e As DataGridViewCellEventArgs) Handles Surface.RowValidated
            If e.RowIndex >= 0 AndAlso e.RowIndex < Surface.Rows.Count AndAlso Surface.Rows(e.RowIndex) Is NewRow Then CommitNewRow()
        End Sub

        Private Sub Surface_KeyDown(sender As Object, e As KeyEventArgs) Handles Surface.KeyDown
            If e.KeyCode = Keys.Enter AndAlso NewRow IsNot Nothing Then CommitNewRow()
        End Sub

        Private Function ChangingAllowed() As Boolean
            Dim c As New GridViewCollectionChangingEventArgs
            RaiseEvent RowsChanging(Me, c)
            Return Not c.Cancel
        End Function

        Friend Sub DeleteRow(r As DataGridViewRow)
            If Not ChangingAllowed() Then Return
            RemoveRow(r)
            RaiseEvent RowsChanged(Me, New GridViewCollectionChangedEventArgs)
        End Sub

        ''' <summary>Takes a row out of the grid: its bound item out of the list, else the row itself.</summary>
        Private Sub RemoveRow(r As DataGridViewRow)
            If TypeOf r.DataBoundItem Is DataRowView Then
                DirectCast(r.DataBoundItem, DataRowView).Delete()
            ElseIf r.DataGridView IsNot Nothing Then
                Surface.Rows.Remove(r)
            End If
        End Sub

        Private Function Args(row As Integer, col As Integer) As GridViewCellEventArgs
            Return New GridViewCellEventArgs(If(row < 0, Nothing, Wrap(Surface.Rows(row))), If(col < 0, Nothing, Columns(col)), row, col)
        End Function

        Private Sub Surface_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Surface.CellDoubleClick
            RaiseEvent CellDoubleClick(Me, Args(e.RowIndex, e.ColumnIndex))
        End Sub

        Private Sub Surface_DoubleClick(sender As Object, e As EventArgs) Handles Surface.DoubleClick
            OnDoubleClick(e)
        End Sub

        Private Sub Surface_Click(sender As Object, e As EventArgs) Handles Surface.Click
            OnClick(e)
        End Sub

        Private Sub Surface_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Surface.CellEndEdit
            RaiseEvent CellEndEdit(Me, Args(e.RowIndex, e.ColumnIndex))
        End Sub

        Private Sub Surface_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles Surface.CellValidating
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.ColumnIndex >= Columns.Count Then Return
            Dim editor = If(Surface.IsCurrentCellInEditMode AndAlso TypeOf Surface.EditingControl Is TextBox,
                            New RadTextBoxEditor With {.Value = e.FormattedValue}, Nothing)
            Dim a As New CellValidatingEventArgs(Wrap(Surface.Rows(e.RowIndex)), Columns(e.ColumnIndex), editor)
            RaiseEvent CellValidating(Me, a)
            e.Cancel = a.Cancel
            If Not a.Cancel AndAlso Surface.IsCurrentCellDirty AndAlso Surface.Rows(e.RowIndex) IsNot NewRow Then e.Cancel = Not ChangingAllowed()
        End Sub

        Private Sub Surface_RowValidating(sender As Object, e As DataGridViewCellCancelEventArgs) Handles Surface.RowValidating
            If e.RowIndex < 0 OrElse e.RowIndex >= Surface.Rows.Count Then Return
            Dim a As New RowValidatingEventArgs(Wrap(Surface.Rows(e.RowIndex)))
            RaiseEvent RowValidating(Me, a)
            e.Cancel = a.Cancel
        End Sub

        Private Sub Surface_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles Surface.CellValueChanged
            If e.RowIndex >= 0 AndAlso Surface.Rows(e.RowIndex) IsNot NewRow Then RaiseEvent RowsChanged(Me, New GridViewCollectionChangedEventArgs)
        End Sub

        Private Sub Surface_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles Surface.UserDeletingRow
            e.Cancel = Not ChangingAllowed()
        End Sub

        Private Sub Surface_UserDeletedRow(sender As Object, e As DataGridViewRowEventArgs) Handles Surface.UserDeletedRow
            ' The arguments carry no row here, unlike Telerik's grid, which passes the deleted
            ' rows.
            RaiseEvent UserDeletedRow(Me, New GridViewRowEventArgs(Nothing))
            RaiseEvent RowsChanged(Me, New GridViewCollectionChangedEventArgs)
        End Sub

        ''' <summary>Raises CellFormatting and ViewCellFormatting for a shown cell and shows what the
        ''' handlers set on the cell element (text, colours, font).</summary>
        Private Sub Surface_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles Surface.CellFormatting
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.ColumnIndex >= Columns.Count Then Return
            Dim r = Surface.Rows(e.RowIndex), col = Columns(e.ColumnIndex)
            Dim value = CellValue(r, e.ColumnIndex)
            Dim text As Object = If(col.Expression = "", e.Value, value)
            If col.FormatString <> "" AndAlso value IsNot Nothing AndAlso Not TypeOf value Is DBNull Then text = String.Format(col.FormatString, value)
            ' A new element is made for each formatting call, so colours, font or text set by a
            ' handler never carry over to another cell; in Telerik's grid the cell elements are
            ' reused, and a value set on one stays until a handler resets it.
            Dim el As New GridCellElement(Wrap(r), col, e.RowIndex, value, If(text Is Nothing OrElse TypeOf text Is DBNull, "", text.ToString()))
            RaiseEvent CellFormatting(Me, New CellFormattingEventArgs(el))
            RaiseEvent ViewCellFormatting(Me, New CellFormattingEventArgs(el))
            If el.IsLocal("ForeColor") Then e.CellStyle.ForeColor = el.ForeColor
            If el.IsLocal("BackColor") Then e.CellStyle.BackColor = el.BackColor
            If el.IsLocal("Font") Then e.CellStyle.Font = el.Font
            If el.IsLocal("Text") OrElse text IsNot e.Value Then
                If TypeOf Surface.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then Return
                e.Value = If(el.IsLocal("Text"), el.Text, text)
                e.FormattingApplied = True
            End If
        End Sub

        ''' <summary>Raises ViewCellFormatting for a row's header cell before the row is drawn; text set
        ''' there is shown in the header.</summary>
        Private Sub Surface_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs) Handles Surface.RowPrePaint
            If e.RowIndex < 0 OrElse e.RowIndex >= Surface.Rows.Count Then Return
            Dim r = Surface.Rows(e.RowIndex)
            Dim el As New GridRowHeaderCellElement(Wrap(r), Nothing, e.RowIndex, Nothing, If(r.HeaderCell.Value, "").ToString())
            RaiseEvent ViewCellFormatting(Me, New CellFormattingEventArgs(el))
            If el.IsLocal("Text") AndAlso Not Equals(r.HeaderCell.Value, el.Text) Then r.HeaderCell.Value = el.Text
        End Sub

        Private Sub Surface_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Surface.DataError
            ' A value the grid can't take is shown as the row's error text; this stub raises no
            ' DataError event of its own, unlike Telerik's grid.
            If e.RowIndex >= 0 Then Surface.Rows(e.RowIndex).ErrorText = e.Exception.Message
        End Sub
    End Class

    Public Class GridViewRowCollection
        Implements IEnumerable(Of GridViewRowInfo)

        Private ReadOnly _grid As RadGridView

        Friend Sub New(grid As RadGridView)
            _grid = grid
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _grid.View.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As GridViewRowInfo
            Get
                If index < 0 OrElse index >= Count Then Throw New ArgumentOutOfRangeException(NameOf(index))
                Return _grid.Wrap(_grid.View.Rows(index))
            End Get
        End Property

        ''' <summary>What clicking the grid's new-row strip does: adds an empty row and makes it current.</summary>
        Public Function AddNew() As GridViewRowInfo
            Return _grid.AddNewRow()
        End Function

        Public Iterator Function GetEnumerator() As IEnumerator(Of GridViewRowInfo) Implements IEnumerable(Of GridViewRowInfo).GetEnumerator
            For i = 0 To Count - 1
                Yield Item(i)
            Next
        End Function

        Private Function GetEnumerator1() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class GridViewSelectedRowsCollection
        Implements IEnumerable(Of GridViewRowInfo)

        Private ReadOnly _grid As RadGridView

        Friend Sub New(grid As RadGridView)
            _grid = grid
        End Sub

        Private Function Selected() As List(Of GridViewRowInfo)
            Return _grid.View.SelectedRows.Cast(Of DataGridViewRow)().OrderBy(Function(r) r.Index).Select(Function(r) _grid.Wrap(r)).ToList()
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Selected().Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As GridViewRowInfo
            Get
                Return Selected()(index)
            End Get
        End Property

        Public Sub CopyTo(array As GridViewRowInfo(), index As Integer)
            Selected().CopyTo(array, index)
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of GridViewRowInfo) Implements IEnumerable(Of GridViewRowInfo).GetEnumerator
            Return Selected().GetEnumerator()
        End Function

        Private Function GetEnumerator1() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    ''' <summary>A grid row; the rows of a grid are GridViewDataRowInfo.</summary>
    Public Class GridViewRowInfo
        Friend ReadOnly Grid As RadGridView
        Friend ReadOnly Row As DataGridViewRow

        Friend Sub New(grid As RadGridView, row As DataGridViewRow)
            Me.Grid = grid
            Me.Row = row
            Cells = New GridViewCellInfoCollection(Me)
        End Sub

        Public ReadOnly Property Cells As GridViewCellInfoCollection

        Public ReadOnly Property Index As Integer
            Get
                Return Row.Index
            End Get
        End Property

        Public Property ErrorText As String
            Get
                Return Row.ErrorText
            End Get
            Set(value As String)
                Row.ErrorText = value
            End Set
        End Property

        Public Property Tag As Object
            Get
                Return Row.Tag
            End Get
            Set(value As Object)
                Row.Tag = value
            End Set
        End Property

        Public Sub Delete()
            Grid.DeleteRow(Row)
        End Sub
    End Class

    Public Class GridViewDataRowInfo
        Inherits GridViewRowInfo

        Friend Sub New(grid As RadGridView, row As DataGridViewRow)
            MyBase.New(grid, row)
        End Sub
    End Class

    Public Class GridViewCellInfoCollection
        Private ReadOnly _row As GridViewRowInfo

        Friend Sub New(row As GridViewRowInfo)
            _row = row
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _row.Grid.Columns.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As GridViewCellInfo
            Get
                If index < 0 OrElse index >= Count Then Throw New ArgumentOutOfRangeException(NameOf(index))
                Return New GridViewCellInfo(_row, index)
            End Get
        End Property

        ''' <summary>The cell of the column with this Name (or FieldName).</summary>
        Default Public ReadOnly Property Item(name As String) As GridViewCellInfo
            Get
                Dim i = _row.Grid.Columns.IndexOfName(name)
                If i < 0 Then Throw New ArgumentException("No column named " & name, NameOf(name))
                Return New GridViewCellInfo(_row, i)
            End Get
        End Property
    End Class

    Public Class GridViewCellInfo
        Private ReadOnly _row As GridViewRowInfo, _col As Integer

        Friend Sub New(row As GridViewRowInfo, col As Integer)
            _row = row
            _col = col
        End Sub

        Public ReadOnly Property ColumnInfo As GridViewDataColumn
            Get
                Return _row.Grid.Columns(_col)
            End Get
        End Property

        Public Property Value As Object
            Get
                Return _row.Grid.CellValue(_row.Row, _col)
            End Get
            Set(value As Object)
                _row.Grid.SetCellValue(_row.Row, _col, value)
            End Set
        End Property
    End Class

End Namespace
