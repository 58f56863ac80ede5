' Stand-in for DevExpress XtraReports used by MIBENIA: the report object model keeps what the
' designers set; showing a report raises BeforePrint and shows its data plainly (see Preview.vb).
Imports DevExpress.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.Parameters
    Public Class Parameter
        Public Property Name As String
        Public Property Description As String
        Public Property Type As Type
        Public Property ValueInfo As String
        Public Property Visible As Boolean = True
    End Class
End Namespace

Namespace DevExpress.XtraReports.UI
    Public Enum SummaryRunning
        None
        Report
    End Enum

    Public Enum ReportUnit
        TenthsOfAMillimeter
    End Enum

    Public Class ExpressionBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property Expression As String
        ''' <summary>
        ''' The eventName argument is dropped, unlike DevExpress, which keeps it as EventName; the
        ''' viewer here evaluates every Text binding when it lists the texts, whatever the event.
        ''' </summary>
        Public Sub New(eventName As String, propertyName As String, expression As String)
            Me.PropertyName = propertyName : Me.Expression = expression
        End Sub
    End Class

    Public Class CalculatedField
        Public Property Name As String
        Public Property DataMember As String
        Public Property Expression As String
    End Class

    Public Class XRSummary
        Public Property Running As SummaryRunning
    End Class

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorders As Boolean = True
    End Class

    Public Class XRControl
        Public Property Name As String
        Public Property Text As String = ""
        Public Property LocationFloat As PointFloat
        Public Property SizeF As SizeF
        Public Property Padding As PaddingInfo
        Public Property Dpi As Single = 100
        Public Property Visible As Boolean = True
        Public Property Font As DXFont
        Public Property TextAlignment As TextAlignment
        Public Property Multiline As Boolean
        Public Property TextFormatString As String
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property ExpressionBindings As New List(Of ExpressionBinding)
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRLine
        Inherits XRControl
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class XRPageInfo
        Inherits XRControl
        Public Property PageInfo As PageInfo
    End Class

    Public Class XRTableCell
        Inherits XRControl
        Public Property Weight As Double
        Public Property Summary As XRSummary
        Public Property TextTrimming As DXStringTrimming
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public Property Weight As Double
        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize
        Public Property Borders As BorderSide
        Public ReadOnly Property Rows As New List(Of XRTableRow)
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public MustInherit Class Band
        Public Property Name As String
        Public Property HeightF As Single
        Public Property Dpi As Single = 100
        Public Property Visible As Boolean = True
        Public ReadOnly Property Controls As New List(Of XRControl)
    End Class

    Public Class TopMarginBand
        Inherits Band
        Public Property SnapLinePadding As PaddingInfo
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class HierarchyPrintOptions
        Public Property Indent As Single
    End Class

    Public Class DetailBand
        Inherits Band
        Public Property FillEmptySpace As Boolean
        Public Property KeepTogether As Boolean
        Public ReadOnly Property HierarchyPrintOptions As New HierarchyPrintOptions
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
        Public Property Expanded As Boolean = True
    End Class

    Public Class ReportFooterBand
        Inherits Band
        Public Property PrintAtBottom As Boolean
    End Class

    ''' <summary>Base of the program's reports. Shown in a DocumentViewer; CreateDocument raises
    ''' BeforePrint, where the reports load their data.</summary>
    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public Event BeforePrint As CancelEventHandler

        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property ComponentStorage As New List(Of IComponent)
        Public ReadOnly Property Parameters As New List(Of DevExpress.XtraReports.Parameters.Parameter)
        Public ReadOnly Property CalculatedFields As New List(Of CalculatedField)
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property Font As DXFont
        Public Property Margins As DXMargins
        Public Property Version As String
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property Landscape As Boolean
        Public Property Dpi As Single = 100
        Public Property PaperKind As DevExpress.Drawing.Printing.DXPaperKind
        Public Property ReportUnit As ReportUnit
        Public Property RollPaper As Boolean
        Public Property ShowPrintMarginsWarning As Boolean = True
        Public Property SnapGridSize As Single

        Friend CurrentRowIndex As Integer
        Friend Cancelled As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Raises BeforePrint; the data is then read from DataSource/DataMember.</summary>
        Public Sub CreateDocument()
            ' Only the report's BeforePrint is raised and no pages are built, whereas DevExpress
            ' also raises the band and control events while laying out pages. A Cancel set by a
            ' handler stays in Cancelled, and the viewer then shows no data.
            Dim e As New CancelEventArgs
            CurrentRowIndex = 0
            RaiseEvent BeforePrint(Me, e)
            Cancelled = e.Cancel
        End Sub

        ''' <summary>The rows of DataSource/DataMember (a DataView for a DataSet), or Nothing.</summary>
        Friend Function DataList() As System.Collections.IList
            If DataSource Is Nothing Then Return Nothing
            Try
                Return TryCast(ListBindingHelper.GetList(DataSource, DataMember), System.Collections.IList)
            Catch ex As ArgumentException
                Return Nothing
            End Try
        End Function

        Public Function GetCurrentRow() As Object
            Dim l = DataList()
            ' Outside the viewer, CurrentRowIndex is 0 after CreateDocument, so this gives the
            ' first row, whereas DevExpress gives the row being printed. No data, or an index past
            ' the rows, gives Nothing.
            If l Is Nothing OrElse CurrentRowIndex < 0 OrElse CurrentRowIndex >= l.Count Then Return Nothing
            Return l(CurrentRowIndex)
        End Function
    End Class
End Namespace
