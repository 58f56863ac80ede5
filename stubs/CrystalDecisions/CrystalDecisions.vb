' Stand-in for Crystal Reports used by MIBENIA: a report document records the .rpt path, the
' parameter values and the logon it is given, and the viewer lists them. Nothing is printed.
Imports System.Text
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.Shared
    ''' <summary>
    ''' Has no members here, while the Crystal Reports class carries the export destination and
    ''' format settings.
    ''' </summary>
    Public Class ExportOptions
    End Class

    Public Class PdfRtfWordFormatOptions
    End Class

    Public Interface IConnectionInfo
        Sub SetConnection(server As String, database As String, user As String, password As String)
    End Interface
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class PrintOptions
        Public Property PrinterName As String = ""
    End Class

    Public Class Subreports
        Private ReadOnly _items As New Dictionary(Of String, ReportDocument)(StringComparer.OrdinalIgnoreCase)
        Default Public ReadOnly Property Item(name As String) As ReportDocument
            Get
                If Not _items.ContainsKey(name) Then _items(name) = New ReportDocument With {.SubreportName = name}
                Return _items(name)
            End Get
        End Property
        Friend ReadOnly Property All As IEnumerable(Of ReportDocument)
            Get
                Return _items.Values
            End Get
        End Property
    End Class

    Friend Class ConnectionInfo
        Implements IConnectionInfo
        Friend Server, Database, User As String
        ''' <summary>
        ''' The password is dropped here, unlike Crystal Reports, whose connection info keeps it for
        ''' logging on to the server.
        ''' </summary>
        Public Sub SetConnection(server As String, database As String, user As String, password As String) Implements IConnectionInfo.SetConnection
            Me.Server = server : Me.Database = database : Me.User = user
        End Sub
    End Class

    Public Class DataSourceConnections
        Friend ReadOnly Items As New List(Of ConnectionInfo)
        Default Public ReadOnly Property Item(index As Integer) As IConnectionInfo
            Get
                Return Items(index)
            End Get
        End Property
    End Class

    Public Class ReportDocument
        Inherits Component
        Private ReadOnly _values As New List(Of KeyValuePair(Of String, Object))
        Private _user As String
        Private _printedTo As String
        Friend SubreportName As String

        Public ReadOnly Property FileName As String = ""
        Public ReadOnly Property PrintOptions As New PrintOptions
        Public ReadOnly Property Subreports As New Subreports
        Public ReadOnly Property DataSourceConnections As New DataSourceConnections

        ''' <summary>Records the path; a missing file is not an error for the stand-in.</summary>
        Public Sub Load(filename As String)
            _FileName = filename
            _values.Clear()
            _user = Nothing : _printedTo = Nothing
            _Subreports = New Subreports
            DataSourceConnections.Items.Clear()
            ' Every loaded report gets exactly one connection, whatever the .rpt holds; in Crystal
            ' Reports the collection lists the report's own data sources.
            DataSourceConnections.Items.Add(New ConnectionInfo)
        End Sub

        ''' <summary>Unloads the report: file, logon and values are forgotten.</summary>
        Public Sub Close()
            Load("")
        End Sub

        Public Sub SetParameterValue(name As String, val As Object)
            _values.RemoveAll(Function(p) p.Key = name)
            _values.Add(New KeyValuePair(Of String, Object)(name, val))
        End Sub

        Public Sub SetParameterValue(name As String, val As Object, subreport As String)
            Subreports(subreport).SetParameterValue(name, val)
        End Sub

        Public Sub SetDatabaseLogon(user As String, password As String)
            ' Only the user name is kept and the password is ignored; Crystal Reports applies both
            ' to the report's table logons.
            _user = user
        End Sub

        ''' <summary>Prints nothing; the viewer notes the printer the report was sent to.</summary>
        Public Sub PrintToPrinter(nCopies As Integer, collated As Boolean, startPageN As Integer, endPageN As Integer)
            _printedTo = PrintOptions.PrinterName
        End Sub

        ''' <summary>The lines the viewer shows: file, logon, connection and parameter values.</summary>
        Friend Function Describe() As String
            Dim sb As New StringBuilder
            If SubreportName Is Nothing Then
                sb.AppendLine("Reporte: " & FileName & If(FileName <> "" AndAlso Not IO.File.Exists(FileName), " (archivo no encontrado)", ""))
            Else
                sb.AppendLine("Subreporte: " & SubreportName)
            End If
            If _user IsNot Nothing Then sb.AppendLine("Usuario de base de datos: " & _user)
            For Each c In DataSourceConnections.Items
                If c.Server IsNot Nothing Then sb.AppendLine($"Conexión: servidor '{c.Server}', base '{c.Database}', usuario '{c.User}'")
            Next
            For Each p In _values
                sb.AppendLine($"{p.Key} = {p.Value}")
            Next
            If _printedTo IsNot Nothing Then sb.AppendLine($"Enviado a la impresora '{_printedTo}' (no se imprime)")
            For Each s In Subreports.All
                sb.Append(s.Describe())
            Next
            Return sb.ToString()
        End Function
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms
    Public Enum ToolPanelViewType
        None
    End Enum

    ''' <summary>Shows the recorded contents of its ReportSource as text (also its Text property).</summary>
    Public Class CrystalReportViewer
        Inherits UserControl
        Private ReadOnly _box As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill,
            .ScrollBars = ScrollBars.Both, .Name = "Contents"}

        Private _source As Object

        Public Property ReportSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value
                ShowSource()
            End Set
        End Property
        Public Property ActiveViewIndex As Integer
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowGotoPageButton As Boolean = True
        Public Property ShowGroupTreeButton As Boolean = True
        Public Property ShowLogo As Boolean = True
        Public Property ShowParameterPanelButton As Boolean = True
        Public Property ShowRefreshButton As Boolean = True
        Public Property ShowTextSearchButton As Boolean = True
        Public Property ToolPanelView As ToolPanelViewType

        Public Sub New()
            Controls.Add(_box)
        End Sub

        Public Overrides Sub Refresh()
            ShowSource()
            MyBase.Refresh()
        End Sub

        Private Sub ShowSource()
            Dim r = TryCast(_source, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            Text = If(r Is Nothing, "", r.Describe())
            _box.Text = Text
        End Sub
    End Class
End Namespace
