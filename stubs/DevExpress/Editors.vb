' Stand-in for DevExpress XtraEditors, XtraBars and XtraSplashScreen used by MIBENIA, built on
' Windows Forms buttons, tool strips and forms.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors
    Public Class SimpleButtonImageOptions
        Public Property Image As Image
    End Class

    Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions

        Protected Overrides Sub OnCreateControl()
            ' Appearance and image are copied once, when the control is created; later changes to
            ' them are not shown, unlike DevExpress, which repaints on change.
            If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then Font = Appearance.Font
            If ImageOptions.Image IsNot Nothing Then
                Image = ImageOptions.Image
                TextImageRelation = TextImageRelation.ImageBeforeText
            End If
            MyBase.OnCreateControl()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Combo
        Glyph
    End Enum

    Public Enum TextEditStyles
        DisableTextEditor
    End Enum

    Public Class EditorButtonImageOptions
    End Class

    Public Class EditorButton
        Public ReadOnly Property Caption As String

        ''' <summary>
        ''' The button kind is ignored in this stub.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines)
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       isLeft As Boolean, imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut,
                       appearance As SerializableAppearanceObject, appearanceHovered As SerializableAppearanceObject,
                       appearancePressed As SerializableAppearanceObject, appearanceDisabled As SerializableAppearanceObject,
                       toolTip As String, tag As Object, superTip As Object, toolTipAnchor As ToolTipAnchor)
            ' Only the caption is kept; width, enabled, visible, shortcut, appearances and tooltip
            ' are ignored, whereas DevExpress applies them to the button.
            Me.Caption = caption
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property Buttons As New List(Of EditorButton)
        Public Property TextEditStyle As TextEditStyles
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        CaptionGlyph
    End Enum

    Public Class BarShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
    End Class

    Public Class BarItemAppearances
        Public ReadOnly Property Normal As New AppearanceObject
    End Class

    Public Class BarItem
        Inherits Component
        Public Event ItemClick(sender As Object, e As ItemClickEventArgs)
        Public Property Name As String
        Public Property Caption As String
        Public Property Id As Integer
        Public Property ItemShortcut As BarShortcut
        Public Property PaintStyle As BarItemPaintStyle
        Public ReadOnly Property ImageOptions As New BarItemImageOptions
        Public ReadOnly Property ItemAppearance As New BarItemAppearances
        Public ReadOnly Property ItemInMenuAppearance As New BarItemAppearances

        ''' <summary>Raises ItemClick, as a click on the item's button does.</summary>
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Class Bar
        Public Property BarName As String
        Public Property Text As String
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
    End Class

    Public Class BarDockControl
        Inherits Panel
        Public Property Manager As BarManager
    End Class

    ''' <summary>On EndInit each bar becomes a ToolStrip in the dock control of its side (or on the
    ''' form), with a button per item; the items' shortcuts work on the form.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property Form As Control
        Public Property MaxItemId As Integer

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' Bars are turned into tool strips only here, so items linked to a bar after EndInit
            ' never appear, unlike DevExpress, which shows them at once.
            For Each b In Bars
                Dim ts As New ToolStrip With {.Name = b.BarName, .Text = b.Text, .GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top}
                For Each l In b.LinksPersistInfo
                    Dim it = l.Item
                    Dim btn As New ToolStripButton With {.Name = it.Name, .Text = it.Caption, .Image = it.ImageOptions.Image,
                        .DisplayStyle = If(it.PaintStyle = BarItemPaintStyle.CaptionGlyph, ToolStripItemDisplayStyle.ImageAndText, ToolStripItemDisplayStyle.Image)}
                    If btn.Image Is Nothing Then btn.DisplayStyle = ToolStripItemDisplayStyle.Text
                    If it.ItemAppearance.Normal.Options.UseFont AndAlso it.ItemAppearance.Normal.Font IsNot Nothing Then btn.Font = it.ItemAppearance.Normal.Font
                    AddHandler btn.Click, Sub(s, e) it.PerformClick()
                    ts.Items.Add(btn)
                Next
                Dim host As Control = DockControls.Find(Function(d) d.Dock.ToString() = b.DockStyle.ToString())
                If host Is Nothing Then host = Form
                host?.Controls.Add(ts)
            Next
            Dim f = TryCast(Form, System.Windows.Forms.Form)
            If f IsNot Nothing Then
                f.KeyPreview = True
                AddHandler f.KeyDown, AddressOf FormKeyDown
            End If
        End Sub

        Private Sub FormKeyDown(sender As Object, e As KeyEventArgs)
            For Each it In Items
                If it.ItemShortcut IsNot Nothing AndAlso it.ItemShortcut.Key = e.KeyData Then
                    e.Handled = True
                    it.PerformClick()
                    Return
                End If
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraWaitForm
    ''' <summary>Base of the program's wait forms: a small borderless window on top.</summary>
    Public Class WaitForm
        Inherits Form
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.Manual
            ShowInTaskbar = False
            TopMost = True
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    ''' <summary>Shows the wait form of the given type centred on the parent's form, and closes it.</summary>
    Public Class SplashScreenManager
        Inherits Component
        Private ReadOnly _parent As Control
        Private ReadOnly _formType As Type
        Private _form As Form

        Public Property ClosingDelay As Integer

        ''' <summary>
        ''' Fade-in, fade-out and the parent type are ignored, and ClosingDelay is stored but never
        ''' used.
        ''' </summary>
        Public Sub New(parent As Control, formType As Type, useFadeIn As Boolean, useFadeOut As Boolean, parentType As Type)
            _parent = parent : _formType = formType
        End Sub

        Public Sub ShowWaitForm()
            If _form IsNot Nothing Then Return
            _form = CType(Activator.CreateInstance(_formType), Form)
            Dim owner = _parent?.FindForm()
            Dim area = If(owner IsNot Nothing AndAlso owner.Visible, owner.Bounds, Screen.PrimaryScreen.WorkingArea)
            _form.StartPosition = FormStartPosition.Manual
            _form.Location = New Point(area.Left + (area.Width - _form.Width) \ 2, area.Top + (area.Height - _form.Height) \ 2)
            ' The wait form runs on the calling thread, so it does not repaint while that thread
            ' is busy; DevExpress shows wait forms on a separate thread.
            _form.Show()
            _form.Refresh()
        End Sub

        Public Sub CloseWaitForm()
            If _form Is Nothing Then Return
            _form.Close()
            _form.Dispose()
            _form = Nothing
        End Sub
    End Class
End Namespace
