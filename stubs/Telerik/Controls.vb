' Stand-in for Telerik UI for WinForms used by MIBENIA: editors, labels, buttons, group boxes and menus,
' each built on the Windows Forms control that does the same job.

Namespace Telerik.WinControls.UI

    Public Class RadControl
        Inherits Telerik.WinControls.RadControl
    End Class

    Public Enum MaskType
        None
        Numeric
    End Enum

    Public Enum RadGroupBoxStyle
        Office
    End Enum

    Public Enum HeaderAlignment
        Near
        Center
    End Enum

    Public Enum RadSortOrder
        None
        Descending
    End Enum

    Public Class RadLabel
        Inherits Label
        Implements ISupportInitialize

        Public Sub New()
            AutoSize = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadTextBox
        Inherits TextBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadButton
        Inherits Button
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A group box whose caption is its HeaderText.</summary>
    Public Class RadGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        ''' <summary>
        ''' In this stub GroupBoxStyle and HeaderAlignment are only stored, and the box draws as a
        ''' plain GroupBox with its caption at the left; Telerik's RadGroupBox changes its look and
        ''' header position by them.
        ''' </summary>
        Public Property GroupBoxStyle As RadGroupBoxStyle
        Public Property HeaderAlignment As HeaderAlignment

        Public Property HeaderText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadDateTimePicker
        Inherits DateTimePicker
        Implements ISupportInitialize

        ''' <summary>The designer stores the date as text in the culture it was made in; text that
        ''' can't be read leaves the date alone (the designer sets Value next).</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Dim d As Date
                If Date.TryParse(value, d) Then MyBase.Value = d
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A masked box; with MaskType Numeric it takes only the keys of a number.</summary>
    Public Class RadMaskedEditBox
        Inherits MaskedTextBox
        Implements ISupportInitialize

        Public Property MaskType As MaskType

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            ' With MaskType Numeric this stub only drops keys other than digits, '.', ',', '-' and
            ' control keys; it does not format the value by the mask as Telerik's numeric mask
            ' does.
            If MaskType = MaskType.Numeric AndAlso Not Char.IsControl(e.KeyChar) AndAlso
               Not Char.IsDigit(e.KeyChar) AndAlso ".,-".IndexOf(e.KeyChar) < 0 Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A menu bar: a panel hosting a MenuStrip, so that labels and boxes can also be placed on it.</summary>
    Public Class RadMenu
        Inherits RadControl

        Private ReadOnly _strip As New MenuStrip With {.Dock = DockStyle.Fill, .ImageScalingSize = New Size(24, 24)}

        Public Sub New()
            Dock = DockStyle.Top
            Controls.Add(_strip)
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(300, 32)
            End Get
        End Property

        Public ReadOnly Property Items As ToolStripItemCollection
            Get
                Return _strip.Items
            End Get
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control IsNot _strip Then _strip.SendToBack()
        End Sub
    End Class

    Public Class RadButtonItem
        Inherits Telerik.WinControls.RadItem

        Public Property UseCompatibleTextRendering As Boolean
        Public Shadows Property Bounds As Rectangle

        Public Property TextAlignment As ContentAlignment
            Get
                Return TextAlign
            End Get
            Set(value As ContentAlignment)
                TextAlign = value
            End Set
        End Property

        Public Property ImageAlignment As ContentAlignment
            Get
                Return ImageAlign
            End Get
            Set(value As ContentAlignment)
                ImageAlign = value
            End Set
        End Property
    End Class

    Public Class RadMenuItem
        Inherits RadButtonItem
    End Class

    Public Class RadButtonElement
        Public Property AccessibleName As String
        Public Property AccessibleDescription As String
    End Class

    Public Class RadMenuButtonItem
        Inherits RadButtonItem

        Public ReadOnly Property ButtonElement As New RadButtonElement
    End Class

End Namespace
