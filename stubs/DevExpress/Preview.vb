' Stand-in for DevExpress report preview used by MIBENIA: shows a report's parameters, the texts of
' its labels (bound expressions evaluated on the current row) and its data in a grid.
Imports System.Text
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraPrinting.Preview
    ''' <summary>
    ''' Unlike the DevExpress viewer, which renders the report's pages, this control only lists the
    ''' report's parameters and the texts of its labels and table cells, with the data rows in a
    ''' grid; picking a row re-evaluates the bound texts for that row.
    ''' </summary>
    Public Class DocumentViewer
        Inherits UserControl

        Private ReadOnly _texts As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Top,
            .Height = 180, .ScrollBars = ScrollBars.Vertical, .Name = "Texts"}
        Private ReadOnly _grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .Name = "Data",
            .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
        Private _source As Object

        Public Sub New()
            Controls.Add(_grid)
            Controls.Add(_texts)
            AddHandler _grid.DataError, Sub(s, e) e.ThrowException = False
            AddHandler _grid.SelectionChanged, Sub(s, e) ShowTexts()
        End Sub

        ''' <summary>Setting an XtraReport runs its CreateDocument (BeforePrint) and shows it.</summary>
        Public Property DocumentSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value
                Dim r = TryCast(value, XtraReport)
                _grid.DataSource = Nothing
                If r IsNot Nothing Then
                    r.CreateDocument()
                    If Not r.Cancelled Then _grid.DataSource = r.DataList()
                End If
                ShowTexts()
            End Set
        End Property

        Private Sub ShowTexts()
            Dim r = TryCast(_source, XtraReport)
            If r Is Nothing Then _texts.Text = "" : Return
            Dim l = r.DataList()
            r.CurrentRowIndex = If(_grid.CurrentRow Is Nothing, 0, _grid.CurrentRow.Index)
            Dim row = TryCast(r.GetCurrentRow(), System.Data.DataRowView)
            Dim sb As New StringBuilder
            sb.AppendLine($"{r.GetType().Name}: {If(l Is Nothing, 0, l.Count)} fila(s){If(r.Cancelled, " (cancelado)", "")}")
            For Each p In r.Parameters
                sb.AppendLine($"Parámetro {p.Name}{If(String.IsNullOrEmpty(p.Description), "", " (" & p.Description & ")")} = {p.ValueInfo}")
            Next
            For Each b In r.Bands
                For Each c In b.Controls
                    Dim t = TryCast(c, XRTable)
                    If t Is Nothing Then
                        AddText(sb, c, row, r.CurrentRowIndex)
                    Else
                        For Each tr In t.Rows
                            For Each cell In tr.Cells
                                AddText(sb, cell, row, r.CurrentRowIndex)
                            Next
                        Next
                    End If
                Next
            Next
            _texts.Text = sb.ToString()
        End Sub

        Private Shared Sub AddText(sb As StringBuilder, c As XRControl, row As System.Data.DataRowView, index As Integer)
            Dim text As String = c.Text
            For Each eb In c.ExpressionBindings
                If eb.PropertyName = "Text" Then text = Evaluate(eb.Expression, row, index, c.TextFormatString)
            Next
            If Not String.IsNullOrEmpty(text) Then sb.AppendLine($"{c.Name}: {text}")
        End Sub

        ''' <summary>Evaluates the expression forms the reports use: 'text', [Field],
        ''' [DataSource.CurrentRowIndex] and numbers joined with +. Anything else is shown as written.</summary>
        Private Shared Function Evaluate(expr As String, row As System.Data.DataRowView, index As Integer, fmt As String) As String
            Dim values As New List(Of Object)
            Dim i = 0
            Do
                While i < expr.Length AndAlso Char.IsWhiteSpace(expr(i)) : i += 1 : End While
                If i >= expr.Length Then Exit Do
                If expr(i) = "'"c Then
                    Dim s As New StringBuilder
                    i += 1
                    While i < expr.Length AndAlso Not (expr(i) = "'"c AndAlso Not (i + 1 < expr.Length AndAlso expr(i + 1) = "'"c))
                        If expr(i) = "'"c Then i += 1
                        s.Append(expr(i)) : i += 1
                    End While
                    values.Add(s.ToString()) : i += 1
                ElseIf expr(i) = "["c Then
                    Dim j = expr.IndexOf("]"c, i)
                    If j < 0 Then Return expr
                    Dim field = expr.Substring(i + 1, j - i - 1)
                    If field = "DataSource.CurrentRowIndex" Then
                        values.Add(index)
                    ElseIf row IsNot Nothing AndAlso row.DataView.Table.Columns.Contains(field) Then
                        values.Add(row(field))
                    Else
                        ' Expressions beyond these simple forms, such as function calls or
                        ' operators other than +, and fields the current row lacks, come back as
                        ' the expression in braces instead of being evaluated as DevExpress would.
                        Return "{" & expr.Trim() & "}"
                    End If
                    i = j + 1
                Else
                    Dim j = i
                    While j < expr.Length AndAlso (Char.IsDigit(expr(j)) OrElse expr(j) = "."c) : j += 1 : End While
                    Dim n As Decimal
                    If j = i OrElse Not Decimal.TryParse(expr.Substring(i, j - i), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, n) Then Return "{" & expr.Trim() & "}"
                    values.Add(n) : i = j
                End If
                While i < expr.Length AndAlso Char.IsWhiteSpace(expr(i)) : i += 1 : End While
                If i < expr.Length Then
                    If expr(i) <> "+"c Then Return "{" & expr.Trim() & "}"
                    i += 1
                End If
            Loop
            If values.Count = 0 Then Return ""
            Dim result As Object
            If values.TrueForAll(Function(v) TypeOf v Is Integer OrElse TypeOf v Is Decimal) Then
                Dim sum As Decimal = 0
                For Each v In values : sum += Convert.ToDecimal(v) : Next
                result = sum
            ElseIf values.Count = 1 Then
                result = values(0)
            Else
                Dim s As New StringBuilder
                For Each v In values : s.Append(Convert.ToString(v)) : Next
                result = s.ToString()
            End If
            If IsDBNull(result) Then Return ""
            If Not String.IsNullOrEmpty(fmt) Then Return String.Format(fmt, result)
            Return Convert.ToString(result)
        End Function
    End Class
End Namespace
