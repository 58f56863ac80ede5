' Stand-in for Telerik UI for WinForms used by MIBENIA: base types, enums and data descriptors.

Namespace Telerik.WinControls

    Public Enum ElementVisibility
        Visible
        Hidden
        Collapsed
    End Enum

    Public Enum ValueResetFlags
        None = 0
        Local = 1
    End Enum

    ''' <summary>Names a settable element property, so that a local value can be reset.</summary>
    Public Class RadProperty
        Public ReadOnly Property Name As String
        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class RootRadElement
        Public Property MinSize As Size
        Public Property AutoSize As Boolean = True
    End Class

    ''' <summary>Base of the container controls; a plain control that supports designer initialization.</summary>
    Public Class RadControl
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property RootElement As New RootRadElement

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A menu entry; items live in a ToolStrip so they draw and click as menu items do.</summary>
    Public Class RadItem
        Inherits ToolStripMenuItem

        Private _visibility As ElementVisibility

        Public Property Visibility As ElementVisibility
            Get
                Return _visibility
            End Get
            Set(value As ElementVisibility)
                _visibility = value
                Available = (value = ElementVisibility.Visible)
            End Set
        End Property
    End Class

End Namespace

Namespace Telerik.WinControls.Themes

    ' LogTransfers imports this namespace without using a type from it; the stand-in draws every
    ' control in the system style, so the namespace only needs to exist.
    Public NotInheritable Class ThemeNames
    End Class

End Namespace

Namespace Telerik.WinControls.Data

    Public Class SortDescriptor
        Public Property PropertyName As String
        Public Property Direction As ListSortDirection
    End Class

    Public Class GroupDescriptor
        Public ReadOnly Property GroupNames As New List(Of SortDescriptor)
    End Class

End Namespace
