' Stand-in for Telerik UI for WinForms used by MIBENIA: exporting a grid to a CSV file.

Imports System.IO
Imports System.Text

Namespace Telerik.WinControls.UI.Export

    Public Enum HiddenOption
        DoNotExport
    End Enum

    Public Enum SummariesOption
        DoNotExport
    End Enum

    ''' <summary>Writes a grid's rows as a CSV file, with a first line of column headers.</summary>
    Public Class ExportToCSV
        Private ReadOnly _grid As RadGridView

        Public Sub New(grid As RadGridView)
            _grid = grid
        End Sub

        Public Property FileExtension As String = "csv"
        ''' <summary>Hidden columns and rows are never exported, the one option the program asks for.</summary>
        Public Property HiddenColumnOption As HiddenOption
        Public Property HiddenRowOption As HiddenOption
        ''' <summary>The grid has no summary rows, so there is nothing this leaves out.</summary>
        Public Property SummariesExportOption As SummariesOption

        ''' <summary>Writes the file; without an extension in the name, FileExtension is added.</summary>
        Public Sub RunExport(fileName As String)
            If Path.DirectorySeparatorChar <> "\"c Then fileName = fileName.Replace("\"c, Path.DirectorySeparatorChar)
            If Path.GetExtension(fileName) = "" AndAlso Not String.IsNullOrEmpty(FileExtension) Then fileName &= "." & FileExtension.TrimStart("."c)
            Dim cols = Enumerable.Range(0, _grid.Columns.Count).
                Where(Function(i) _grid.Columns(i).IsVisible).ToList()
            Dim sb As New StringBuilder
            sb.AppendLine(String.Join(",", cols.Select(Function(i) Field(_grid.Columns(i).HeaderText))))
            For Each row In _grid.Rows
                If Not row.Row.Visible Then Continue For
                sb.AppendLine(String.Join(",", cols.Select(Function(i) Field(row.Cells(i).Value))))
            Next
            File.WriteAllText(fileName, sb.ToString(), New UTF8Encoding(True))
        End Sub

        Private Shared Function Field(value As Object) As String
            Dim s = If(value Is Nothing OrElse TypeOf value Is DBNull, "", Convert.ToString(value))
            If s.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return s
            Return """" & s.Replace("""", """""") & """"
        End Function
    End Class

End Namespace
