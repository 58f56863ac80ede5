' Stand-in for Telerik UI for WinForms used by MIBENIA: grid cell elements, editors and event arguments.

Namespace Telerik.WinControls.UI

    ''' <summary>A drawn element with settable looks. A value set by a handler is local and can be
    ''' reset with ResetValue, which brings back the element's own value.</summary>
    Public Class LightVisualElement
        Public Shared ReadOnly TextImageRelationProperty As New RadProperty("TextImageRelation")

        Private ReadOnly _own As New Dictionary(Of String, Object)
        Private ReadOnly _local As New Dictionary(Of String, Object)

        Friend Sub SetOwn(name As String, value As Object)
            _own(name) = value
        End Sub

        Friend Function IsLocal(name As String) As Boolean
            Return _local.ContainsKey(name)
        End Function

        Private Function GetValue(name As String, fallback As Object) As Object
            Dim v As Object = Nothing
            If _local.TryGetValue(name, v) OrElse _own.TryGetValue(name, v) Then Return v
            Return fallback
        End Function

        ''' <summary>
        ''' The flags argument is ignored in this stub and only the local value is dropped, whereas
        ''' Telerik's ResetValue clears whichever value sources the given flags name.
        ''' </summary>
        Public Sub ResetValue(prop As RadProperty, flags As ValueResetFlags)
            _local.Remove(prop.Name)
        End Sub

        Public Property Text As String
            Get
                Return CStr(GetValue("Text", ""))
            End Get
            Set(value As String)
                _local("Text") = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return CType(GetValue("ForeColor", SystemColors.ControlText), Color)
            End Get
            Set(value As Color)
                _local("ForeColor") = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return CType(GetValue("BackColor", SystemColors.Window), Color)
            End Get
            Set(value As Color)
                _local("BackColor") = value
            End Set
        End Property

        Public Property Font As Font
            Get
                Return CType(GetValue("Font", Control.DefaultFont), Font)
            End Get
            Set(value As Font)
                _local("Font") = value
            End Set
        End Property

        Public Property TextImageRelation As TextImageRelation
            Get
                Return CType(GetValue(TextImageRelationProperty.Name, TextImageRelation.Overlay), TextImageRelation)
            End Get
            Set(value As TextImageRelation)
                _local(TextImageRelationProperty.Name) = value
            End Set
        End Property

        Public Property DrawFill As Boolean
        Public Property NumberOfColors As Integer
    End Class

    ''' <summary>A grid cell as drawn: its row, column and value.</summary>
    Public Class GridCellElement
        Inherits LightVisualElement

        Friend Sub New(row As GridViewRowInfo, column As GridViewColumn, rowIndex As Integer, value As Object, text As String)
            RowInfo = row
            ColumnInfo = column
            Me.RowIndex = rowIndex
            Me.Value = value
            SetOwn("Text", text)
        End Sub

        Public ReadOnly Property RowInfo As GridViewRowInfo
        Public ReadOnly Property ColumnInfo As GridViewColumn
        Public ReadOnly Property RowIndex As Integer
        Public ReadOnly Property Value As Object
    End Class

    ''' <summary>The header cell at the start of a row.</summary>
    Public Class GridRowHeaderCellElement
        Inherits GridCellElement

        Friend Sub New(row As GridViewRowInfo, column As GridViewColumn, rowIndex As Integer, value As Object, text As String)
            MyBase.New(row, column, rowIndex, value, text)
        End Sub
    End Class

    ''' <summary>The text editor open in a grid cell; Value is the text being entered.</summary>
    Public Class RadTextBoxEditor
        Public Property Value As Object
    End Class

    Public Class GridViewRowEventArgs
        Inherits EventArgs

        Public Sub New(row As GridViewRowInfo)
            Me.Row = row
        End Sub

        Public ReadOnly Property Row As GridViewRowInfo
    End Class

    Public Class GridViewCellEventArgs
        Inherits GridViewRowEventArgs

        Public Sub New(row As GridViewRowInfo, column As GridViewColumn, rowIndex As Integer, columnIndex As Integer)
            MyBase.New(row)
            Me.Column = column
            Me.RowIndex = rowIndex
            Me.ColumnIndex = columnIndex
        End Sub

        Public ReadOnly Property Column As GridViewColumn
        Public ReadOnly Property RowIndex As Integer
        Public ReadOnly Property ColumnIndex As Integer
    End Class

    Public Class CellFormattingEventArgs
        Inherits EventArgs

        Public Sub New(cellElement As GridCellElement)
            Me.CellElement = cellElement
        End Sub

        Public ReadOnly Property CellElement As GridCellElement

        Public ReadOnly Property Row As GridViewRowInfo
            Get
                Return CellElement.RowInfo
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This stub carries no members, unlike Telerik's RowFormattingEventArgs, which exposes the
    ''' RowElement being formatted.
    ''' </summary>
    Public Class RowFormattingEventArgs
        Inherits EventArgs
    End Class

    Public Class CellValidatingEventArgs
        Inherits CancelEventArgs

        Public Sub New(row As GridViewRowInfo, column As GridViewColumn, activeEditor As Object)
            Me.Row = row
            Me.Column = column
            Me.ActiveEditor = activeEditor
        End Sub

        Public ReadOnly Property Row As GridViewRowInfo
        Public ReadOnly Property Column As GridViewColumn
        Public ReadOnly Property ActiveEditor As Object
    End Class

    Public Class RowValidatingEventArgs
        Inherits CancelEventArgs

        Public Sub New(row As GridViewRowInfo)
            Me.Row = row
        End Sub

        Public ReadOnly Property Row As GridViewRowInfo
    End Class

    Public Class GridViewCollectionChangingEventArgs
        Inherits CancelEventArgs
    End Class

    Public Class GridViewCollectionChangedEventArgs
        Inherits EventArgs
    End Class

End Namespace
