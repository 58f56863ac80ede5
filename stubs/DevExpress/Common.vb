' Stand-in for DevExpress used by MIBENIA: shared value types, enums and appearance objects.

Namespace DevExpress.Utils
    Public Structure PointFloat
        Public Property X As Single
        Public Property Y As Single
        Public Sub New(x As Single, y As Single)
            Me.X = x : Me.Y = y
        End Sub
    End Structure

    Public Enum HorzAlignment
        [Default]
        Near
        Center
    End Enum

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum FormatType
        None
        DateTime
    End Enum

    Public Enum ToolTipAnchor
        [Default]
    End Enum

    Public Class KeyShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class

    Public Class AppearanceObject
        Public Property Font As Font
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class FormatInfo
        Public Property FormatString As String = ""
        Public Property FormatType As FormatType

        Friend Function Format(v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Dim f = TryCast(v, IFormattable)
            ' FormatString is used directly as the IFormattable format, so only plain specifiers
            ' such as n2 take effect; DevExpress also accepts composite strings such as {0:n2}.
            If f IsNot Nothing AndAlso FormatString <> "" Then Return f.ToString(FormatString, Nothing)
            Return Convert.ToString(v)
        End Function
    End Class
End Namespace

Namespace DevExpress.Data
    Public Enum SummaryItemType
        Sum
    End Enum
End Namespace

Namespace DevExpress.Drawing
    <Flags>
    Public Enum DXFontStyle
        Regular = 0
        Bold = 1
        Underline = 4
    End Enum

    Public Enum DXStringTrimming
        None
    End Enum

    Public Class DXFont
        Public ReadOnly Property Name As String
        Public ReadOnly Property Size As Single
        Public ReadOnly Property Style As DXFontStyle
        Public Sub New(name As String, size As Single, Optional style As DXFontStyle = DXFontStyle.Regular)
            Me.Name = name : Me.Size = size : Me.Style = style
        End Sub
    End Class

    Public Class DXMargins
        Public Property Left As Single
        Public Property Right As Single
        Public Property Top As Single
        Public Property Bottom As Single
        Public Sub New(left As Single, right As Single, top As Single, bottom As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
    End Class
End Namespace

Namespace DevExpress.Drawing.Printing
    Public Enum DXPaperKind
        Custom = 0
    End Enum
End Namespace

Namespace DevExpress.XtraPrinting
    Public Structure PaddingInfo
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
        Public Property Dpi As Single
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer, dpi As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom : Me.Dpi = dpi
        End Sub
    End Structure

    Public Enum TextAlignment
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
    End Enum

    <Flags>
    Public Enum BorderSide
        None = 0
        All = 15
    End Enum

    Public Enum ImageSizeMode
        Normal
        StretchImage
    End Enum

    Public Enum PageInfo
        None
        DateTime
    End Enum
End Namespace
