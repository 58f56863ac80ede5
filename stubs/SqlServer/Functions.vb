' Stand-in for Microsoft SQL Server for MIBENIA's tests and runs.
' T-SQL data types and the SQL Server functions, registered into SQLite with SQL Server's semantics.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

''' <summary>A T-SQL data type: base name (lower case), length (-1 = max), precision, scale.</summary>
Public Class TType
    Public Name As String
    Public Len As Integer
    Public Prec As Integer
    Public Scale As Integer

    Sub New(name As String, Optional len As Integer = 0, Optional prec As Integer = 0, Optional scale As Integer = 0)
        Me.Name = name.ToLowerInvariant() : Me.Len = len : Me.Prec = prec : Me.Scale = scale
        If Me.Name = "decimal" AndAlso Me.Prec = 0 Then Me.Prec = 18
        If Me.Name = "integer" Then Me.Name = "int"
    End Sub

    Shared Function Parse(text As String) As TType
        If String.IsNullOrWhiteSpace(text) Then Return Nothing
        Dim m = Regex.Match(text.Trim(), "^(\w+)\s*(?:\(\s*(\w+)\s*(?:,\s*(\d+)\s*)?\))?", RegexOptions.IgnoreCase)
        If Not m.Success Then Return Nothing
        Dim t = New TType(m.Groups(1).Value)
        If m.Groups(2).Success Then
            Dim a = m.Groups(2).Value
            ' A length over 8000 becomes max here. SQL Server instead rejects a length over 8000
            ' for types such as varchar or varbinary, and raises an error rather than widening the
            ' type.
            Dim n = If(a.Equals("max", StringComparison.OrdinalIgnoreCase) OrElse Val(a) > 8000, -1, CInt(Val(a)))
            If t.Name = "decimal" Then t.Prec = n : t.Scale = CInt(Val(m.Groups(3).Value)) Else t.Len = n
        End If
        Return t
    End Function

    ReadOnly Property IsStr As Boolean
        Get
            Return Name.EndsWith("char") OrElse Name = "text" OrElse Name = "ntext" OrElse Name = "uniqueidentifier"
        End Get
    End Property
    ReadOnly Property IsDate As Boolean
        Get
            Return Name.StartsWith("date") OrElse Name = "smalldatetime" OrElse Name = "time"
        End Get
    End Property
    ReadOnly Property IsInt As Boolean
        Get
            Return Name = "int" OrElse Name = "bigint" OrElse Name = "smallint" OrElse Name = "tinyint" OrElse Name = "bit"
        End Get
    End Property
    ReadOnly Property IsNum As Boolean
        Get
            Return IsInt OrElse IsExact OrElse Name = "float" OrElse Name = "real"
        End Get
    End Property
    ReadOnly Property IsExact As Boolean
        Get
            Return Name = "decimal" OrElse Name = "money" OrElse Name = "smallmoney"
        End Get
    End Property
    ReadOnly Property IsBin As Boolean
        Get
            Return Name.EndsWith("binary") OrElse Name = "image"
        End Get
    End Property
    ''' <summary>Scale used when a value of this type is shown or sent.</summary>
    ReadOnly Property DecScale As Integer
        Get
            Return If(Name = "decimal", Scale, If(IsExact, 4, 0))
        End Get
    End Property

    Overrides Function ToString() As String
        If Name = "decimal" Then Return $"decimal({Prec},{Scale})"
        If Len <> 0 Then Return $"{Name}({If(Len < 0, "max", Len.ToString())})"
        Return Name
    End Function

    ''' <summary>Type precedence, higher wins (SQL Server's order, abridged).</summary>
    ReadOnly Property Rank As Integer
        Get
            Select Case Name
                ' All date and time types share one rank here. In SQL Server they rank
                ' differently: datetime2 outranks datetime, which outranks smalldatetime, then
                ' date, then time.
                Case "datetime", "datetime2", "smalldatetime", "date", "time" : Return 20
                Case "float" : Return 19
                Case "real" : Return 18
                Case "decimal" : Return 17
                Case "money" : Return 16
                Case "smallmoney" : Return 15
                Case "bigint" : Return 14
                Case "int" : Return 13
                Case "smallint" : Return 12
                Case "tinyint" : Return 11
                Case "bit" : Return 10
                Case "ntext" : Return 9
                Case "text" : Return 8
                Case "uniqueidentifier" : Return 7
                Case "nvarchar", "nchar" : Return 6
                Case "varchar", "char" : Return 5
                Case Else : Return 1
            End Select
        End Get
    End Property

    Shared Function Merge(a As TType, b As TType) As TType
        If a Is Nothing Then Return b
        If b Is Nothing Then Return a
        If a.IsExact AndAlso b.IsExact AndAlso (a.Name = "decimal" OrElse b.Name = "decimal") Then
            Dim s = Math.Max(a.DecScale, b.DecScale)
            Return New TType("decimal", 0, 38, s)
        End If
        If a.IsStr AndAlso b.IsStr Then
            Dim r = If(b.Rank > a.Rank, b, a)
            Return New TType(r.Name, If(a.Len < 0 OrElse b.Len < 0, -1, Math.Max(a.Len, b.Len)))
        End If
        Return If(b.Rank > a.Rank, b, a)
    End Function
End Class

''' <summary>The SQL Server functions and conversions (values are SQLite values: Long, Double, String, Byte(), Nothing).</summary>
Public Module Fn
    Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public Const IsoFmt As String = "yyyy-MM-dd HH:mm:ss.fff"
    Public Function IsNull(o As Object) As Boolean
        Return o Is Nothing OrElse TypeOf o Is DBNull
    End Function

    Public Function FmtDate(d As DateTime) As String
        Return d.ToString(IsoFmt, Inv)
    End Function

    ''' <summary>Reads a date the way SQL Server reads a string (ISO, yyyyMMdd, m/d/y or d/m/y when the day is over 12, with a time).</summary>
    Public Function ParseDate(o As Object) As DateTime?
        If IsNull(o) Then Return Nothing
        If TypeOf o Is DateTime Then Return CDate(o)
        If TypeOf o Is Long OrElse TypeOf o Is Double Then Return New DateTime(1900, 1, 1).AddDays(CDbl(o))
        Dim s = CStr(o).Trim()
        If s = "" Then Return New DateTime(1900, 1, 1)
        Dim m = Regex.Match(s, "^(\d{4})-?(\d{1,2})-?(\d{1,2})(?:[ T]+(.+))?$")
        Dim y, mo, d As Integer, rest As String = Nothing
        If m.Success Then
            y = CInt(m.Groups(1).Value) : mo = CInt(m.Groups(2).Value) : d = CInt(m.Groups(3).Value) : rest = m.Groups(4).Value
        Else
            m = Regex.Match(s, "^(\d{4})[/.](\d{1,2})[/.](\d{1,2})(?:[ T]+(.+))?$")
            If m.Success Then
                y = CInt(m.Groups(1).Value) : mo = CInt(m.Groups(2).Value) : d = CInt(m.Groups(3).Value) : rest = m.Groups(4).Value
            Else
                m = Regex.Match(s, "^(\d{1,2})[/.-](\d{1,2})[/.-](\d{2,4})(?:[ T,]+(.+))?$")
                If m.Success Then
                    Dim a = CInt(m.Groups(1).Value), b = CInt(m.Groups(2).Value)
                    y = CInt(m.Groups(3).Value) : If y < 100 Then y += If(y < 50, 2000, 1900)
                    ' Here the date is read day first when the first number is over 12, so
                    ' 13/05/2020 gives 13 May. Under SQL Server's default mdy order, that string
                    ' fails with an out-of-range error.
                    If a > 12 Then d = a : mo = b Else mo = a : d = b
                    rest = m.Groups(4).Value
                Else
                    Dim dt As DateTime
                    If DateTime.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, dt) Then Return dt
                    Return Nothing
                End If
            End If
        End If
        If mo < 1 OrElse mo > 12 OrElse d < 1 OrElse d > DateTime.DaysInMonth(y, mo) Then Return Nothing
        Dim r = New DateTime(y, mo, d)
        If Not String.IsNullOrWhiteSpace(rest) Then
            Dim t As DateTime
            Dim rs = rest.Trim().Replace("a. m.", "AM").Replace("p. m.", "PM").Replace("a.m.", "AM").Replace("p.m.", "PM")
            rs = Regex.Replace(rs, "^(\d+:\d+:\d+):(\d+)", "$1.$2")
            If DateTime.TryParse("2000-01-01 " & rs, Inv, DateTimeStyles.AllowWhiteSpaces, t) Then r = r.Add(t.TimeOfDay) Else Return Nothing
        End If
        Return r
    End Function

    Public Function ToDbl(o As Object) As Double
        If IsNull(o) Then Return 0
        If TypeOf o Is Long Then Return CLng(o)
        If TypeOf o Is Double Then Return CDbl(o)
        If TypeOf o Is Boolean Then Return If(CBool(o), 1, 0)
        If TypeOf o Is Decimal OrElse TypeOf o Is Integer Then Return CDbl(o)
        Dim s = CStr(o).Trim()
        Dim d As Double
        If Double.TryParse(s, NumberStyles.Float Or NumberStyles.AllowThousands, Inv, d) Then Return d
        If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1
        If s.Equals("false", StringComparison.OrdinalIgnoreCase) OrElse s = "" Then Return 0
        ' A string that parses as a date gives its day count from 1900-01-01 here, and "true" and
        ' "false" give 1 and 0. SQL Server fails when converting such varchar values to int,
        ' decimal or float.
        Dim dt = ParseDate(s)
        If dt.HasValue Then Return (dt.Value - New DateTime(1900, 1, 1)).TotalDays
        Throw New SqlErr($"Conversion failed when converting the varchar value '{s}' to a numeric data type.", 245)
    End Function

    Public Function IsNumber(o As Object) As Boolean
        If IsNull(o) Then Return False
        If TypeOf o Is Long OrElse TypeOf o Is Double Then Return True
        Dim d As Double
        Return TypeOf o Is String AndAlso Double.TryParse(CStr(o).Trim(), NumberStyles.Float, Inv, d)
    End Function

    ''' <summary>A number as SQLite holds it: Long when integral, else Double.</summary>
    Public Function Num(o As Object) As Object
        If IsNull(o) Then Return Nothing
        If TypeOf o Is Long OrElse TypeOf o Is Double Then Return o
        Dim d = ToDbl(o)
        If d = Math.Floor(d) AndAlso Math.Abs(d) < 9.0E+18 AndAlso Not CStr(o).Contains(".") Then Return CLng(d)
        Return d
    End Function

    ''' <summary>A value as text, the way SQL Server turns a value of type t into varchar.</summary>
    Public Function ToText(o As Object, Optional t As TType = Nothing, Optional style As Integer = 0) As String
        If IsNull(o) Then Return Nothing
        If TypeOf o Is Byte() Then Return BitConverter.ToString(CType(o, Byte())).Replace("-", "")
        If t IsNot Nothing AndAlso t.IsDate Then
            Dim d = ParseDate(o)
            If d.HasValue Then Return DateText(d.Value, style, t)
        End If
        If t IsNot Nothing AndAlso t.IsExact AndAlso IsNumber(o) Then
            Dim v = CDec(ToDbl(o))
            If t.Name <> "decimal" Then
                Select Case style
                    Case 1 : Return Math.Round(v, 2, MidpointRounding.AwayFromZero).ToString("#,##0.00", Inv)
                    Case Else : Return Math.Round(v, 2, MidpointRounding.AwayFromZero).ToString("0.00", Inv)
                End Select
            End If
            Return Math.Round(v, t.Scale, MidpointRounding.AwayFromZero).ToString("F" & t.Scale, Inv)
        End If
        If TypeOf o Is Double Then
            Dim d = CDbl(o)
            ' A float or real is written with at most five decimals and never in exponent form
            ' here. SQL Server's default style keeps six significant digits and uses exponent
            ' notation for large values, giving 1.23457e+006 for 1234567.
            If t IsNot Nothing AndAlso (t.Name = "float" OrElse t.Name = "real") Then Return d.ToString("0.#####", Inv)
            Return d.ToString("0.##########", Inv)
        End If
        If TypeOf o Is DateTime Then Return FmtDate(CDate(o))
        If TypeOf o Is Boolean Then Return If(CBool(o), "1", "0")
        If TypeOf o Is IFormattable Then Return CType(o, IFormattable).ToString(Nothing, Inv)
        Return o.ToString()
    End Function

    Private ReadOnly Mon As String() = {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}

    Public Function DateText(d As DateTime, style As Integer, Optional t As TType = Nothing) As String
        Dim y4 = style >= 100 OrElse style = 0
        Dim yy = If(y4, d.ToString("yyyy", Inv), d.ToString("yy", Inv))
        Dim h12 = (If(d.Hour Mod 12 = 0, 12, d.Hour Mod 12)).ToString().PadLeft(2)
        Dim ampm = If(d.Hour < 12, "AM", "PM")
        Select Case style Mod 100
            Case 0
                If style = 0 AndAlso t IsNot Nothing AndAlso t.Name = "date" Then Return d.ToString("yyyy-MM-dd", Inv)
                Return $"{Mon(d.Month - 1)} {d.Day.ToString().PadLeft(2)} {d.Year} {h12}:{d:mm}{ampm}"
            Case 1 : Return d.ToString("MM/dd/", Inv) & yy
            Case 2 : Return yy & d.ToString(".MM.dd", Inv)
            Case 3 : Return d.ToString("dd/MM/", Inv) & yy
            Case 8 : Return d.ToString("HH:mm:ss", Inv)
            ' Every style other than 0 to 3 and 8 (and their 100-based forms) gives ISO text with
            ' milliseconds here. In SQL Server each style has its own layout; style 4, for
            ' example, gives dd.mm.yy.
            Case Else : Return d.ToString(IsoFmt, Inv)
        End Select
    End Function

    ''' <summary>CAST/CONVERT: value o of type src to type t (style for dates and money).</summary>
    Public Function Convert(o As Object, t As TType, Optional src As TType = Nothing, Optional style As Integer = 0) As Object
        If IsNull(o) OrElse t Is Nothing Then Return If(IsNull(o), Nothing, o)
        If t.IsStr Then
            Dim s = ToText(o, src, style)
            If src Is Nothing AndAlso TypeOf o Is String Then s = CStr(o)
            If t.Len > 0 AndAlso s.Length > t.Len Then s = s.Substring(0, t.Len)
            If t.Len > 0 AndAlso (t.Name = "char" OrElse t.Name = "nchar") Then s = s.PadRight(t.Len)
            Return s
        End If
        If t.IsDate Then
            If TypeOf o Is String AndAlso CStr(o).Trim() = "" AndAlso t.Name = "date" Then Return FmtDate(New DateTime(1900, 1, 1))
            Dim d = ParseDate(o)
            If Not d.HasValue Then Throw New SqlErr("Conversion failed when converting date and/or time from character string.", 241)
            Dim v = d.Value
            If t.Name = "date" Then v = v.Date
            If t.Name = "smalldatetime" Then v = New DateTime(v.Year, v.Month, v.Day, v.Hour, v.Minute, 0)
            Return FmtDate(v)
        End If
        If t.Name = "bit" Then
            If TypeOf o Is String Then
                Dim s = CStr(o).Trim()
                If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1L
                If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return 0L
            End If
            Return If(ToDbl(o) <> 0, 1L, 0L)
        End If
        If t.IsInt Then
            If TypeOf o Is Long Then Return o
            ' A string containing a point throws only when src is a string type. With no src it is
            ' truncated toward zero. SQL Server fails for any varchar such as '1.5' converted to
            ' int.
            If TypeOf o Is String AndAlso CStr(o).Contains(".") AndAlso src IsNot Nothing AndAlso src.IsStr Then
                Throw New SqlErr($"Conversion failed when converting the varchar value '{o}' to data type int.", 245)
            End If
            Return CLng(Math.Truncate(ToDbl(o)))
        End If
        If t.IsExact Then
            Dim v = Math.Round(ToDbl(o), t.DecScale, MidpointRounding.AwayFromZero)
            Return If(v = Math.Floor(v) AndAlso Math.Abs(v) < 9.0E+18, CObj(CLng(v)), CObj(v))
        End If
        If t.Name = "float" OrElse t.Name = "real" Then Return ToDbl(o)
        Return o
    End Function

    Private Function D(o As Object) As DateTime?
        Return ParseDate(o)
    End Function

    Private Function Part(p As Object) As String
        Dim s = CStr(p).ToLowerInvariant()
        ' Only these names and dd are accepted here. SQL Server also accepts yy, yyyy, mm, hour,
        ' minute, week, quarter and other parts and abbreviations, which throw error 155 in this
        ' stub.
        Select Case s
            Case "year" : Return "year"
            Case "month" : Return "month"
            Case "dd", "day" : Return "day"
            Case "second" : Return "second"
            Case "iso_week" : Return "iso_week"
            Case Else : Throw New SqlErr($"'{p}' is not a recognized datepart option.", 155)
        End Select
    End Function

    Public Function DatePart(p As Object, dv As DateTime) As Long
        Select Case Part(p)
            Case "year" : Return dv.Year
            Case "month" : Return dv.Month
            Case "day" : Return dv.Day
            Case "second" : Return dv.Second
            Case Else : Return ISOWeek.GetWeekOfYear(dv)
        End Select
    End Function

    Public Function DateAdd(p As Object, n As Object, dv As DateTime) As DateTime
        Dim k = CInt(Math.Truncate(ToDbl(n)))
        Select Case Part(p)
            Case "year" : Return dv.AddYears(k)
            Case "month" : Return dv.AddMonths(k)
            Case "second" : Return dv.AddSeconds(k)
            Case Else : Return dv.AddDays(k)
        End Select
    End Function

    Public Function DateDiff(p As Object, a As DateTime, b As DateTime) As Long
        Select Case Part(p)
            Case "year" : Return b.Year - a.Year
            Case "month" : Return (b.Year - a.Year) * 12 + b.Month - a.Month
            Case "second" : Return CLng(Math.Floor((b - New DateTime(1900, 1, 1)).TotalSeconds) - Math.Floor((a - New DateTime(1900, 1, 1)).TotalSeconds))
            Case Else : Return CLng((b.Date - a.Date).TotalDays)
        End Select
    End Function

    Public Function Round(x As Object, n As Object) As Object
        If IsNull(x) OrElse IsNull(n) Then Return Nothing
        Dim k = CInt(Math.Truncate(ToDbl(n)))
        Dim v = Num(x)
        If TypeOf v Is Long AndAlso k >= 0 Then Return v
        Dim dv = CDec(ToDbl(v))
        Dim r = Math.Round(dv, Math.Min(k, 28), MidpointRounding.AwayFromZero)
        Return CDbl(r)
    End Function

    Public Function Add(a As Object, b As Object) As Object
        If IsNull(a) OrElse IsNull(b) Then Return Nothing
        If TypeOf a Is String AndAlso TypeOf b Is String Then Return CStr(a) & CStr(b)
        ' A non-numeric string added to a number is concatenated as text here. In SQL Server the
        ' number's type wins by precedence, so 'abc' + 1 fails with conversion error 245.
        If (TypeOf a Is String AndAlso Not IsNumber(a)) OrElse (TypeOf b Is String AndAlso Not IsNumber(b)) Then Return ToText(a) & ToText(b)
        Dim x = Num(a), y = Num(b)
        If TypeOf x Is Long AndAlso TypeOf y Is Long Then Return CLng(x) + CLng(y)
        Return ToDbl(x) + ToDbl(y)
    End Function

    Public Function Div(a As Object, b As Object) As Object
        If IsNull(a) OrElse IsNull(b) Then Return Nothing
        Dim x = Num(a), y = Num(b)
        If ToDbl(y) = 0 Then Throw New SqlErr("Divide by zero error encountered.", 8134)
        If TypeOf x Is Long AndAlso TypeOf y Is Long Then Return CLng(x) \ CLng(y)
        Return ToDbl(x) / ToDbl(y)
    End Function

    ''' <summary>FORMAT of a date, the one kind of value the program formats.</summary>
    Public Function Format(x As Object, pattern As Object) As Object
        If IsNull(x) OrElse IsNull(pattern) Then Return Nothing
        ' Any value that does not parse as a date gives NULL here. SQL Server's FORMAT also
        ' formats numbers, and it uses the session language's culture rather than the invariant
        ' one.
        Dim d = ParseDate(x)
        If Not d.HasValue Then Return Nothing
        Return d.Value.ToString(CStr(pattern), Inv)
    End Function

    Public Function TsqlCompare(a As String, b As String) As Integer
        Return String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase)
    End Function

    Private Function Txt(o As Object) As String
        Return ToText(o)
    End Function

    ''' <summary>The SQL Server functions, by SQLite name (all take an object array).</summary>
    Public Function Table() As Dictionary(Of String, Func(Of Object(), Object))
        Dim t As New Dictionary(Of String, Func(Of Object(), Object))
        t("tsql_add") = Function(a) Add(a(0), a(1))
        t("tsql_div") = Function(a) Div(a(0), a(1))
        t("tsql_getdate") = Function(a) FmtDate(DateTime.Now)
        t("tsql_dateadd") = Function(a) If(IsNull(a(1)) OrElse D(a(2)) Is Nothing, Nothing, FmtDate(DateAdd(a(0), a(1), D(a(2)).Value)))
        t("tsql_datediff") = Function(a) If(D(a(1)) Is Nothing OrElse D(a(2)) Is Nothing, Nothing, CObj(DateDiff(a(0), D(a(1)).Value, D(a(2)).Value)))
        t("tsql_datepart") = Function(a) If(D(a(1)) Is Nothing, Nothing, CObj(DatePart(a(0), D(a(1)).Value)))
        t("tsql_datename") = Function(a)
                                 Dim dv = D(a(1))
                                 If dv Is Nothing Then Return Nothing
                                 Select Case Part(a(0))
                                     Case "month" : Return dv.Value.ToString("MMMM", Inv)
                                     Case Else : Return DatePart(a(0), dv.Value).ToString()
                                 End Select
                             End Function
        t("tsql_convert") = Function(a) Convert(a(1), TType.Parse(CStr(a(0))), TType.Parse(If(IsNull(a(3)), "", CStr(a(3)))), If(IsNull(a(2)), 0, CInt(ToDbl(a(2)))))
        t("tsql_to") = Function(a)
                           If IsNull(a(0)) Then Return Nothing
                           Try
                               Return Convert(a(0), TType.Parse(CStr(a(1))), If(TypeOf a(0) Is String, New TType("varchar"), Nothing))
                           Catch ex As SqlErr When a.Length > 2
                               Return a(0)
                           End Try
                       End Function
        t("tsql_format") = Function(a) Format(a(0), a(1))
        t("tsql_len") = Function(a) If(IsNull(a(0)), Nothing, CObj(CLng(Txt(a(0)).TrimEnd(" "c).Length)))
        t("tsql_left") = Function(a)
                             If IsNull(a(0)) OrElse IsNull(a(1)) Then Return Nothing
                             ' A negative length is treated as 0 here and gives an empty string.
                             ' SQL Server raises "Invalid length parameter" for a negative length
                             ' in LEFT and RIGHT.
                             Dim s = Txt(a(0)), n = Math.Max(0, CInt(ToDbl(a(1))))
                             Return s.Substring(0, Math.Min(n, s.Length))
                         End Function
        t("tsql_right") = Function(a)
                              If IsNull(a(0)) OrElse IsNull(a(1)) Then Return Nothing
                              Dim s = Txt(a(0)), n = Math.Max(0, CInt(ToDbl(a(1))))
                              Return s.Substring(s.Length - Math.Min(n, s.Length))
                          End Function
        t("tsql_substring") = Function(a)
                                  If IsNull(a(0)) OrElse IsNull(a(1)) OrElse IsNull(a(2)) Then Return Nothing
                                  Dim s = Txt(a(0)), st = CInt(ToDbl(a(1))), n = CInt(ToDbl(a(2)))
                                  ' A negative length gives an empty string here; with st 2 and n
                                  ' -1, e is 0, which is below st. SQL Server raises an error for
                                  ' a negative length in SUBSTRING.
                                  Dim e = Math.Min(st + n - 1, s.Length)
                                  st = Math.Max(st, 1)
                                  Return If(e < st, "", s.Substring(st - 1, e - st + 1))
                              End Function
        t("tsql_ltrim") = Function(a) If(IsNull(a(0)), Nothing, Txt(a(0)).TrimStart(" "c))
        t("tsql_rtrim") = Function(a) If(IsNull(a(0)), Nothing, Txt(a(0)).TrimEnd(" "c))
        t("tsql_round") = Function(a) Round(a(0), a(1))
        Return t
    End Function

    Public Sub Register(c As SqliteConnection)
        For Each kv In Table()
            Dim f = kv.Value
            c.CreateFunction(Of Object)(kv.Key, New Func(Of Object(), Object)(Function(a) f(a.Select(Function(x) If(TypeOf x Is DBNull, Nothing, x)).ToArray())), False)
        Next
        c.CreateCollation("TSQL", Function(a As String, b As String) TsqlCompare(a, b))
    End Sub
End Module

''' <summary>An error sent to the client as an ERROR token.</summary>
Public Class SqlErr
    Inherits Exception
    Public Number As Integer
    Sub New(msg As String, Optional number As Integer = 50000)
        MyBase.New(msg)
        Me.Number = number
    End Sub
End Class
