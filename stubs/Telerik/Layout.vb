' Stand-in for Telerik UI for WinForms used by MIBENIA: split panes and tabbed pages.

Namespace Telerik.WinControls.UI

    ''' <summary>How a split panel's share differs from an even split, as a fraction of the
    ''' container's free length (the other members keep what the designer sets).</summary>
    Public Class SplitPanelSizeInfo
        Friend Owner As SplitPanel
        Private _scale As SizeF

        Public Property SplitterCorrection As Size

        Public Property AutoSizeScale As SizeF
            Get
                Return _scale
            End Get
            Set(value As SizeF)
                _scale = value
                Owner.Parent?.PerformLayout()
            End Set
        End Property
    End Class

    Public Class SplitPanel
        Inherits RadControl

        Public ReadOnly Property SizeInfo As New SplitPanelSizeInfo With {.Owner = Me}
    End Class

    ''' <summary>Lays its split panels side by side (Orientation Vertical) or one above the other
    ''' (Horizontal), with a splitter between each pair that the user can drag.</summary>
    Public Class RadSplitContainer
        Inherits RadControl

        ''' <summary>
        ''' The splitter thickness is fixed at 4 pixels in this stub, whereas Telerik's
        ''' RadSplitContainer lets it be set through SplitterWidth.
        ''' </summary>
        Private Const Gap As Integer = 4
        Private _orientation As Orientation = Orientation.Vertical
        Private _drag As Integer = -1
        Private _dragFrom As Integer

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Orientation As Orientation
            Get
                Return _orientation
            End Get
            Set(value As Orientation)
                _orientation = value
                PerformLayout()
            End Set
        End Property

        Private ReadOnly Property Stacked As Boolean
            Get
                Return _orientation = Orientation.Horizontal
            End Get
        End Property

        Private Function Panels() As List(Of SplitPanel)
            Return Controls.OfType(Of SplitPanel)().ToList()
        End Function

        Private Function FreeLength(count As Integer) As Integer
            Return Math.Max(0, If(Stacked, ClientSize.Height, ClientSize.Width) - Gap * (count - 1))
        End Function

        Private Function Share(p As SplitPanel) As Single
            Return If(Stacked, p.SizeInfo.AutoSizeScale.Height, p.SizeInfo.AutoSizeScale.Width)
        End Function

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Arrange()
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            Arrange()
        End Sub

        Private Sub Arrange()
            Dim ps = Panels()
            If ps.Count = 0 Then Return
            Dim free = FreeLength(ps.Count), pos = 0
            For i = 0 To ps.Count - 1
                Dim len = If(i = ps.Count - 1, free + Gap * (ps.Count - 1) - pos,
                             CInt(Math.Max(0, free / ps.Count + Share(ps(i)) * free)))
                len = Math.Max(0, len)
                ps(i).Bounds = If(Stacked, New Rectangle(0, pos, ClientSize.Width, len), New Rectangle(pos, 0, len, ClientSize.Height))
                pos += len + Gap
            Next
        End Sub

        ''' <summary>Index of the panel whose trailing splitter lies under the point, or -1.</summary>
        Private Function SplitterAt(pt As Point) As Integer
            Dim ps = Panels()
            Dim at = If(Stacked, pt.Y, pt.X)
            For i = 0 To ps.Count - 2
                Dim edge = If(Stacked, ps(i).Bottom, ps(i).Right)
                If at >= edge AndAlso at < edge + Gap Then Return i
            Next
            Return -1
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            _drag = SplitterAt(e.Location)
            _dragFrom = If(Stacked, e.Y, e.X)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _drag < 0 Then
                Cursor = If(SplitterAt(e.Location) < 0, Cursors.Default, If(Stacked, Cursors.HSplit, Cursors.VSplit))
                Return
            End If
            Dim ps = Panels()
            If _drag >= ps.Count - 1 Then Return
            Dim a = ps(_drag), b = ps(_drag + 1)
            Dim delta = If(Stacked, e.Y, e.X) - _dragFrom
            delta = Math.Max(delta, -If(Stacked, a.Height, a.Width))
            delta = Math.Min(delta, If(Stacked, b.Height, b.Width))
            Dim free = FreeLength(ps.Count)
            If delta = 0 OrElse free = 0 Then Return
            Shift(a, delta / free)
            Shift(b, -delta / free)
            _dragFrom += delta
            Arrange()
        End Sub

        Private Sub Shift(p As SplitPanel, by As Single)
            Dim s = p.SizeInfo.AutoSizeScale
            p.SizeInfo.AutoSizeScale = If(Stacked, New SizeF(s.Width, s.Height + by), New SizeF(s.Width + by, s.Height))
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _drag = -1
        End Sub
    End Class

    ''' <summary>The tab of a page; a collapsed or hidden tab is not shown in the strip.</summary>
    Public Class RadPageViewItem
        Friend Owner As RadPageViewPage
        Private _visibility As ElementVisibility

        Public Property Visibility As ElementVisibility
            Get
                Return _visibility
            End Get
            Set(value As ElementVisibility)
                _visibility = value
                Owner.Parent?.Invalidate()
            End Set
        End Property
    End Class

    Public Class RadPageViewPage
        Inherits Panel

        Public ReadOnly Property Item As New RadPageViewItem With {.Owner = Me}
        Public Property ItemSize As SizeF

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Parent?.Invalidate()
        End Sub
    End Class

    ''' <summary>Pages under a strip of tabs; clicking a tab shows its page.</summary>
    Public Class RadPageView
        Inherits RadControl

        Private Const StripHeight As Integer = 30
        Private _selected As RadPageViewPage

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        Public Property DefaultPage As RadPageViewPage

        ''' <summary>
        ''' Changing the page here, whether by code or by a tab click, raises no
        ''' SelectedPageChanging or SelectedPageChanged event, unlike Telerik's RadPageView, which
        ''' raises both.
        ''' </summary>
        Public Property SelectedPage As RadPageViewPage
            Get
                Return _selected
            End Get
            Set(value As RadPageViewPage)
                If value Is _selected Then Return
                _selected = value
                Arrange()
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If _selected Is Nothing AndAlso TypeOf e.Control Is RadPageViewPage Then SelectedPage = DirectCast(e.Control, RadPageViewPage)
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Arrange()
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            Arrange()
        End Sub

        Private Sub Arrange()
            For Each p In Controls.OfType(Of RadPageViewPage)()
                p.Bounds = New Rectangle(0, StripHeight, ClientSize.Width, Math.Max(0, ClientSize.Height - StripHeight))
                p.Visible = p Is _selected
            Next
        End Sub

        Private Function Tabs() As List(Of KeyValuePair(Of RadPageViewPage, Rectangle))
            Dim list As New List(Of KeyValuePair(Of RadPageViewPage, Rectangle))
            Dim x = 2
            For Each p In Controls.OfType(Of RadPageViewPage)()
                ' Hidden and Collapsed tabs are both left out of the strip in this stub and take
                ' no width, whereas in Telerik a Hidden element still keeps its layout space and
                ' only Collapsed gives it up.
                If p.Item.Visibility <> ElementVisibility.Visible Then Continue For
                Dim w = Math.Max(CInt(p.ItemSize.Width), TextRenderer.MeasureText(p.Text, Font).Width + 16)
                list.Add(New KeyValuePair(Of RadPageViewPage, Rectangle)(p, New Rectangle(x, 2, w, StripHeight - 2)))
                x += w + 2
            Next
            Return list
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, StripHeight - 1, Width, StripHeight - 1)
            For Each t In Tabs()
                Dim r = t.Value
                e.Graphics.FillRectangle(If(t.Key Is _selected, SystemBrushes.Window, SystemBrushes.Control), r)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width, r.Height)
                TextRenderer.DrawText(e.Graphics, t.Key.Text, Font, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each t In Tabs()
                If t.Value.Contains(e.Location) Then SelectedPage = t.Key
            Next
        End Sub
    End Class

End Namespace
