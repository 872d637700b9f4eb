' Stands in for the Jet/ACE SQL engine behind System.Data.OleDb: turns the Jet SQL the program sends into
' SQLite SQL (all rewriting happens here), converts values as Jet converts them (Italian numbers and dates
' into numeric and date columns) and provides the Jet functions as SQLite functions.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>Column kinds of a database file: T text, I long, S integer, R double, B yes/no, D date.</summary>
    Friend Class JetSchema
        Public Colonne As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
        Public Ordine As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
        Private Shared Cache As New Dictionary(Of String, JetSchema)

        Shared Function Di(conn As SqliteConnection, file As String) As JetSchema
            SyncLock Cache
                If Cache.ContainsKey(file) Then Return Cache(file)
                Dim s As New JetSchema, nomi As New List(Of String)
                Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type IN ('table','view')", conn)
                    Using r = cmd.ExecuteReader()
                        While r.Read() : nomi.Add(r.GetString(0)) : End While
                    End Using
                End Using
                For Each t In nomi
                    s.Colonne(t) = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                    s.Ordine(t) = New List(Of String)
                    Using cmd As New SqliteCommand("PRAGMA table_info(""" & t & """)", conn)
                        Using r = cmd.ExecuteReader()
                            While r.Read()
                                s.Colonne(t)(r.GetString(1)) = Tipo(If(r.IsDBNull(2), "", r.GetString(2)))
                                s.Ordine(t).Add(r.GetString(1))
                            End While
                        End Using
                    End Using
                Next
                Cache(file) = s
                Return s
            End SyncLock
        End Function

        Shared Function Tipo(dichiarato As String) As String
            Dim d = dichiarato.ToUpperInvariant()
            If d = "" Then Return ""
            If d.Contains("BOOL") OrElse d = "BIT" OrElse d.Contains("YESNO") Then Return "B"
            If d.Contains("DATE") OrElse d.Contains("TIME") Then Return "D"
            If d = "SMALLINT" Then Return "S"
            If d.Contains("INT") Then Return "I"
            If d.Contains("REAL") OrElse d.Contains("DOUB") OrElse d.Contains("FLOA") OrElse d.Contains("NUM") OrElse d.Contains("CURR") OrElse d.Contains("DEC") Then Return "R"
            Return "T"
        End Function
    End Class

    ''' <summary>Value conversions the way Jet does them under the Italian regional settings.</summary>
    Friend Module JetValori
        Public Const FormatoData As String = "yyyy-MM-dd HH:mm:ss"
        Private ReadOnly FormatiData As String() = {"d/M/yyyy H:mm:ss", "d/M/yyyy H:mm", "d/M/yyyy", "yyyy-M-d H:mm:ss", "yyyy-M-d H:mm",
            "yyyy-M-d", "yyyy-M-dTH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "d/M/yy", "H:mm:ss", "H:mm"}
        Private ReadOnly DataCanonica As New Regex("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$")

        Function LeggiData(v As Object, ByRef d As DateTime) As Boolean
            If TypeOf v Is DateTime Then d = v : Return True
            If TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal Then d = DateTime.FromOADate(CDbl(v)) : Return True
            If Not TypeOf v Is String Then Return False
            Dim s = CStr(v).Trim()
            If DateTime.TryParseExact(s, FormatiData, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
                If s.Length <= 8 AndAlso s.Contains(":") Then d = New DateTime(1899, 12, 30) + d.TimeOfDay
                Return True
            End If
            Return s <> "" AndAlso DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d)
        End Function

        Function LeggiNumero(s As String, ByRef n As Double) As Boolean
            Return Double.TryParse(s.Trim(), NumberStyles.Any, CultureInfo.CurrentCulture, n)
        End Function

        Function LeggiBool(v As Object, ByRef b As Boolean) As Boolean
            If TypeOf v Is Boolean Then b = v : Return True
            If TypeOf v Is String Then
                Select Case CStr(v).Trim().ToLowerInvariant()
                    Case "true", "vero", "yes", "sì", "si", "on" : b = True : Return True
                    Case "false", "falso", "no", "off" : b = False : Return True
                End Select
                Dim n As Double
                If LeggiNumero(v, n) Then b = (n <> 0) : Return True
                Return False
            End If
            If IsNumeric(v) Then b = (CDbl(v) <> 0) : Return True
            Return False
        End Function

        Function TestoNumero(n As Double) As String
            If n = Math.Truncate(n) AndAlso Math.Abs(n) < 1.0E+15 Then Return CLng(n).ToString(CultureInfo.InvariantCulture)
            Return n.ToString("R", CultureInfo.InvariantCulture)
        End Function

        ''' <summary>The value to bind for a parameter, once converted to the parameter type and then to the column kind.</summary>
        Function PerColonna(v As Object, tipo As OleDbType, kind As String) As Object
            If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
            Dim d As DateTime, n As Double, b As Boolean
            Select Case tipo
                Case OleDbType.Integer, OleDbType.SmallInt, OleDbType.Double
                    If TypeOf v Is String AndAlso LeggiNumero(v, n) Then v = n
                    If TypeOf v Is Boolean Then v = If(CBool(v), -1, 0)
                Case OleDbType.Boolean
                    If LeggiBool(v, b) Then v = b
                Case OleDbType.Date
                    If LeggiData(v, d) Then v = d
                Case OleDbType.VarChar
                    If Not TypeOf v Is String Then v = CStr(v)
            End Select
            Select Case kind
                Case "D"
                    If LeggiData(v, d) Then Return d.ToString(FormatoData, CultureInfo.InvariantCulture)
                Case "I", "S", "R"
                    If TypeOf v Is String AndAlso LeggiNumero(v, n) Then v = n
                    If TypeOf v Is Boolean Then Return If(CBool(v), -1L, 0L)
                    If TypeOf v Is DateTime Then Return CDate(v).ToOADate()
                Case "B"
                    If LeggiBool(v, b) Then Return If(b, 1L, 0L)
                Case "T"
                    If Not TypeOf v Is String Then Return CStr(v)
            End Select
            If TypeOf v Is DateTime Then Return CDate(v).ToString(FormatoData, CultureInfo.InvariantCulture)
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal Then
                n = CDbl(v)
                If kind <> "R" AndAlso n = Math.Truncate(n) AndAlso Math.Abs(n) < 1.0E+15 Then Return CLng(n)
                Return n
            End If
            If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte OrElse TypeOf v Is UInteger Then Return CLng(v)
            Return v
        End Function

        ''' <summary>A value read back, typed by the column kind as Jet would return it.</summary>
        Function Letto(r As SqliteDataReader, i As Integer, kind As String) As Object
            If r.IsDBNull(i) Then Return DBNull.Value
            Dim v As Object
            Try
                Select Case kind
                    Case "R" : Return r.GetDouble(i)
                    Case "D"
                        Dim d As DateTime
                        Dim s As String = r.GetString(i)
                        If LeggiData(s, d) Then Return d
                        Return s
                    Case Else : v = r.GetValue(i)
                End Select
            Catch ex As InvalidCastException
                v = r.GetValue(i)
            Catch ex As FormatException
                v = r.GetString(i)
            End Try
            Select Case kind
                Case "I" : If TypeOf v Is Long AndAlso CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue Then Return CInt(v)
                Case "S" : If IsNumeric(v) Then Return CShort(v)
                Case "B" : If Not TypeOf v Is Boolean AndAlso IsNumeric(v) Then Return CDbl(v) <> 0
                Case ""
                    If TypeOf v Is Long AndAlso CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue Then Return CInt(v)
                    If TypeOf v Is String AndAlso DataCanonica.IsMatch(v) Then Return DateTime.ParseExact(v, FormatoData, CultureInfo.InvariantCulture)
            End Select
            Return v
        End Function

        Function DataSql(v As Object) As Object
            Dim d As DateTime
            If LeggiData(v, d) Then Return d.ToString(FormatoData, CultureInfo.InvariantCulture)
            If TypeOf v Is Long Then Return DateTime.FromOADate(CLng(v)).ToString(FormatoData, CultureInfo.InvariantCulture)
            Return DBNull.Value
        End Function

        ''' <summary>Format$ of Jet for dates: named formats and the d m y q h n s placeholders of Access.</summary>
        Function Formatta(v As Object, f As String) As Object
            Dim d As DateTime
            If IsDBNull(v) Then Return DBNull.Value
            If Not LeggiData(v, d) Then Return Format(v, f)
            Select Case f.ToLowerInvariant()
                Case "long date" : Return d.ToString("D")
                Case "short date" : Return d.ToString("d")
                Case "general date" : Return CStr(d)
            End Select
            Dim sb As New StringBuilder, i = 0, ora = False
            While i < f.Length
                Dim c = f(i), j = i
                If c = "\"c AndAlso i + 1 < f.Length Then sb.Append(f(i + 1)) : i += 2 : Continue While
                While j < f.Length AndAlso Char.ToLower(f(j)) = Char.ToLower(c) : j += 1 : End While
                Dim k = j - i
                Select Case Char.ToLower(c)
                    Case "d"c : sb.Append(d.ToString(If(k = 1, "%d", New String("d"c, Math.Min(k, 4)))))
                    Case "m"c
                        If ora AndAlso k <= 2 Then sb.Append(d.ToString(If(k = 1, "%m", "mm"))) Else sb.Append(d.ToString(If(k = 1, "%M", New String("M"c, Math.Min(k, 4)))))
                    Case "y"c : sb.Append(d.ToString(If(k <= 2, "yy", "yyyy")))
                    Case "q"c : sb.Append((d.Month + 2) \ 3)
                    Case "h"c : sb.Append(d.ToString(If(k = 1, "%H", "HH"))) : ora = True
                    Case "n"c : sb.Append(d.ToString(If(k = 1, "%m", "mm")))
                    Case "s"c : sb.Append(d.ToString(If(k = 1, "%s", "ss")))
                    Case Else : sb.Append(f, i, k)
                End Select
                If Char.ToLower(c) <> "h"c AndAlso Char.ToLower(c) <> "m"c AndAlso Not Char.IsWhiteSpace(c) AndAlso c <> ":"c Then ora = False
                i = j
            End While
            Return sb.ToString()
        End Function

        Function ParteData(intervallo As String, d As DateTime) As Object
            Select Case intervallo.ToLowerInvariant()
                Case "yyyy" : Return CLng(d.Year)
                Case "q" : Return CLng((d.Month + 2) \ 3)
                Case "m" : Return CLng(d.Month)
                Case "y" : Return CLng(d.DayOfYear)
                Case "d" : Return CLng(d.Day)
                Case "w" : Return CLng(d.DayOfWeek) + 1
                Case "ww" : Return CLng(CultureInfo.CurrentCulture.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstDay, DayOfWeek.Sunday))
                Case "h" : Return CLng(d.Hour)
                Case "n" : Return CLng(d.Minute)
                Case "s" : Return CLng(d.Second)
            End Select
            Return DBNull.Value
        End Function

        Function AggiungiData(intervallo As String, n As Double, d As DateTime) As Object
            Select Case intervallo.ToLowerInvariant()
                Case "yyyy" : d = d.AddYears(CInt(n))
                Case "q" : d = d.AddMonths(CInt(n) * 3)
                Case "m" : d = d.AddMonths(CInt(n))
                Case "d", "y", "w" : d = d.AddDays(n)
                Case "ww" : d = d.AddDays(n * 7)
                Case "h" : d = d.AddHours(n)
                Case "n" : d = d.AddMinutes(n)
                Case "s" : d = d.AddSeconds(n)
                Case Else : Return DBNull.Value
            End Select
            Return d.ToString(FormatoData, CultureInfo.InvariantCulture)
        End Function
    End Module

    ''' <summary>One token of a Jet statement: S string, W name, N number, P parameter, O other, " " space.</summary>
    Friend Class JetToken
        Public Tipo As Char, Testo As String
        Sub New(t As Char, s As String)
            Tipo = t : Testo = s
        End Sub
        Function E(ParamArray parole() As String) As Boolean
            For Each p In parole
                If String.Equals(Testo, p, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
            Return False
        End Function
    End Class

    ''' <summary>The rewrite of Jet SQL into SQLite SQL, in one place.</summary>
    Friend Class JetSql
        Private Shared ReadOnly Chiavi As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "ON", "WHERE", "INNER", "LEFT", "RIGHT", "JOIN", "OUTER", "GROUP", "ORDER", "HAVING", "SET", "VALUES", "UNION", "AND",
            "OR", "AS", "FROM", "SELECT", "INTO", "IN", "IS", "NOT", "LIKE", "BETWEEN", "NULL", "TRUE", "FALSE", "BY", "DISTINCT",
            "ASC", "DESC"}
        Private t As List(Of JetToken)
        Private schema As JetSchema
        Private tabelle As New List(Of String)
        Private sinonimi As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>Returns the SQLite text; tipiParametri gets the column kind of each parameter marker, in order.</summary>
        Shared Function Traduci(sql As String, schema As JetSchema, tipiParametri As List(Of String)) As String
            sql = Regex.Replace(sql, "\s_[ \t]*\r?\n", " ")
            sql = Regex.Replace(sql, "\[(\s*SELECT\b[^\]]*)\]\s*\.", "($1)", RegexOptions.IgnoreCase)
            Dim j As New JetSql With {.t = Dividi(sql), .schema = schema}
            Return j.Riscrivi(tipiParametri)
        End Function

        Private Shared Function Dividi(s As String) As List(Of JetToken)
            Dim l As New List(Of JetToken), i = 0, n = s.Length
            While i < n
                Dim c = s(i), j = i + 1
                If Char.IsWhiteSpace(c) Then
                    While j < n AndAlso Char.IsWhiteSpace(s(j)) : j += 1 : End While
                    l.Add(New JetToken(" "c, s.Substring(i, j - i)))
                ElseIf c = "'"c OrElse c = """"c Then
                    Dim sb As New StringBuilder
                    While j < n
                        If s(j) = c Then
                            If j + 1 < n AndAlso s(j + 1) = c Then sb.Append(c) : j += 2 : Continue While
                            j += 1 : Exit While
                        End If
                        sb.Append(s(j)) : j += 1
                    End While
                    l.Add(New JetToken("S"c, "'" & sb.ToString().Replace("'", "''") & "'"))
                ElseIf c = "?"c Then
                    l.Add(New JetToken("P"c, "?"))
                ElseIf c = "@"c AndAlso j < n AndAlso s(j) = "@"c Then
                    j += 1
                    While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c) : j += 1 : End While
                    l.Add(New JetToken("W"c, If(s.Substring(i + 2, j - i - 2).ToUpperInvariant() = "IDENTITY", " last_insert_rowid()", s.Substring(i, j - i))))
                ElseIf c = "@"c Then
                    While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c) : j += 1 : End While
                    l.Add(New JetToken("P"c, "?"))
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "["c OrElse c = "`"c Then
                    j = i
                    Do
                        If s(j) = "["c OrElse s(j) = "`"c Then
                            Dim fine = s.IndexOf(If(s(j) = "["c, "]"c, "`"c), j + 1)
                            j = If(fine < 0, n, fine + 1)
                        ElseIf s(j) = "*"c Then
                            j += 1
                        Else
                            While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c OrElse s(j) = "$"c) : j += 1 : End While
                        End If
                        If j + 1 < n AndAlso s(j) = "."c AndAlso (Char.IsLetter(s(j + 1)) OrElse "_[`*".IndexOf(s(j + 1)) >= 0) Then j += 1 Else Exit Do
                    Loop
                    l.Add(New JetToken("W"c, s.Substring(i, j - i)))
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso j < n AndAlso Char.IsDigit(s(j))) Then
                    While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "."c) : j += 1 : End While
                    l.Add(New JetToken("N"c, s.Substring(i, j - i)))
                Else
                    If j < n AndAlso "<>!".IndexOf(c) >= 0 AndAlso "=>".IndexOf(s(j)) >= 0 Then j += 1
                    l.Add(New JetToken("O"c, s.Substring(i, j - i)))
                End If
                i = j
            End While
            Return l
        End Function

        ''' <summary>For each result column of a SELECT, the table of the T.* it comes from, or "" for a column named in the
        ''' list; Nothing when the list cannot be followed. Jet names only the former Table.Column when names repeat.</summary>
        Shared Function Asterischi(sql As String, schema As JetSchema, n As Integer) As String()
            Dim l As New List(Of String), voce As New List(Of JetToken), prof = 0, dentro = False
            For Each x In Dividi(sql).Where(Function(k) k.Tipo <> " "c)
                If Not dentro Then
                    dentro = x.E("SELECT")
                    Continue For
                End If
                If x.Testo = "(" Then prof += 1
                If x.Testo = ")" Then prof -= 1
                If prof = 0 AndAlso (x.Testo = "," OrElse x.E("FROM")) Then
                    Dim p = If(voce.Count = 1, Parti(voce(0).Testo), {""})
                    If p.Last() <> "*" Then
                        l.Add("")
                    ElseIf p.Length = 2 AndAlso schema.Ordine.ContainsKey(p(0)) Then
                        l.AddRange(Enumerable.Repeat(p(0), schema.Ordine(p(0)).Count))
                    Else
                        Return Nothing
                    End If
                    voce.Clear()
                    If x.E("FROM") Then Exit For
                ElseIf Not x.E("DISTINCT", "DISTINCTROW") Then
                    voce.Add(x)
                End If
            Next
            Return If(l.Count = n, l.ToArray(), Nothing)
        End Function

        Private Function Prima(i As Integer) As Integer
            i -= 1
            While i >= 0 AndAlso t(i).Tipo = " "c : i -= 1 : End While
            Return i
        End Function

        Private Function Dopo(i As Integer) As Integer
            i += 1
            While i < t.Count AndAlso t(i).Tipo = " "c : i += 1 : End While
            Return If(i < t.Count, i, -1)
        End Function

        Private Function Tk(i As Integer) As JetToken
            Return If(i >= 0 AndAlso i < t.Count, t(i), New JetToken("O"c, ""))
        End Function

        Private Shared Function Parti(nome As String) As String()
            Return nome.Split("."c).Select(Function(p) p.Trim("["c, "]"c, "`"c)).ToArray()
        End Function

        Private Function Nome(i As Integer) As Boolean
            Return Tk(i).Tipo = "W"c AndAlso Not Chiavi.Contains(Tk(i).Testo)
        End Function

        Private Function TipoColonna(nome As String) As String
            Dim p = Parti(nome), col = p(p.Length - 1)
            If p.Length > 1 Then
                Dim tab = p(p.Length - 2)
                If sinonimi.ContainsKey(tab) Then tab = sinonimi(tab)
                If schema.Colonne.ContainsKey(tab) AndAlso schema.Colonne(tab).ContainsKey(col) Then Return schema.Colonne(tab)(col)
            End If
            For Each tb As String In tabelle
                If schema.Colonne(tb).ContainsKey(col) Then Return schema.Colonne(tb)(col)
            Next
            Dim k As String = Nothing
            For Each cols In schema.Colonne.Values
                If cols.ContainsKey(col) Then
                    If k Is Nothing Then k = cols(col) Else If k <> cols(col) Then Return ""
                End If
            Next
            Return If(k, "")
        End Function

        ''' <summary>The kind of the column a value at token i is compared with or assigned to.</summary>
        Private Function Bersaglio(i As Integer, inserimento As Dictionary(Of Integer, String)) As String
            If inserimento.ContainsKey(i) Then Return inserimento(i)
            Dim p = Prima(i)
            If Tk(p).Testo = "(" AndAlso Tk(Prima(p)).E("cdate") Then Return "D"
            If Tk(p).E("=", "<>", "<", ">", "<=", ">=", "!=", "LIKE", "BETWEEN", "+", "-", "*", "/") Then
                Dim q = Prima(p)
                If Nome(q) Then Return TipoColonna(Tk(q).Testo)
                If Tk(p).E("+", "-", "*", "/") Then Return "R"
            End If
            If Tk(Dopo(i)).E("+", "-", "*", "/") Then Return "R"
            If Tk(p).E("AND") Then
                Dim prof = 0
                For q = p - 1 To Math.Max(0, p - 20) Step -1
                    If t(q).Testo = ")" Then prof += 1
                    If t(q).Testo = "(" Then prof -= 1
                    If prof < 0 OrElse (prof = 0 AndAlso t(q).E("AND", "OR", "WHERE", "ON", "SET")) Then Exit For
                    If prof = 0 AndAlso t(q).E("BETWEEN") Then
                        Dim c = Prima(q)
                        If Nome(c) Then Return TipoColonna(Tk(c).Testo)
                        Exit For
                    End If
                Next
            End If
            If Tk(p).E("(", ",") Then
                Dim prof = 0
                For q = p To 0 Step -1
                    If t(q).Testo = ")" Then prof += 1
                    If t(q).Testo = "(" Then
                        If prof = 0 Then
                            Dim w = Prima(q)
                            If Tk(w).E("IN") Then
                                w = Prima(w)
                                If Tk(w).E("NOT") Then w = Prima(w)
                                If Nome(w) Then Return TipoColonna(Tk(w).Testo)
                            End If
                            Exit For
                        End If
                        prof -= 1
                    End If
                Next
            End If
            Return ""
        End Function

        ''' <summary>INSERT INTO t [(c1,...)] VALUES (v1,...): token index of each single value -> kind of its column.</summary>
        Private Function ValoriInserimento() As Dictionary(Of Integer, String)
            Dim m As New Dictionary(Of Integer, String)
            Dim i = Dopo(-1)
            If Not Tk(i).E("INSERT") Then Return m
            i = Dopo(i)
            If Tk(i).E("INTO") Then i = Dopo(i)
            Dim tab = Parti(Tk(i).Testo).Last()
            If Not schema.Colonne.ContainsKey(tab) Then Return m
            Dim colonne As New List(Of String)
            i = Dopo(i)
            If Tk(i).Testo = "(" Then
                i = Dopo(i)
                While i >= 0 AndAlso Tk(i).Testo <> ")"
                    If Tk(i).Tipo = "W"c Then colonne.Add(Parti(Tk(i).Testo).Last())
                    i = Dopo(i)
                End While
                i = Dopo(i)
            Else
                colonne = schema.Ordine(tab)
            End If
            If Not Tk(i).E("VALUES") OrElse Tk(Dopo(i)).Testo <> "(" Then Return m
            i = Dopo(i)
            Dim n = 0, prof = 0, inizio = -1, conta = 0
            For q = i + 1 To t.Count - 1
                Dim x = t(q).Testo
                If prof = 0 AndAlso (x = "," OrElse x = ")") Then
                    If conta = 1 AndAlso n < colonne.Count AndAlso schema.Colonne(tab).ContainsKey(colonne(n)) Then m(inizio) = schema.Colonne(tab)(colonne(n))
                    n += 1 : conta = 0
                    If x = ")" Then Exit For
                    Continue For
                End If
                If x = "(" Then prof += 1
                If x = ")" Then prof -= 1
                If t(q).Tipo <> " "c AndAlso Not (conta = 0 AndAlso x = "-") Then conta += 1 : inizio = q
            Next
            Return m
        End Function

        Private Function Riscrivi(tipiParametri As List(Of String)) As String
            For i = 0 To t.Count - 1
                If t(i).Tipo = "W"c AndAlso Parti(t(i).Testo).Length = 1 AndAlso schema.Colonne.ContainsKey(Parti(t(i).Testo)(0)) Then
                    tabelle.Add(Parti(t(i).Testo)(0))
                    Dim a = Dopo(i)
                    If Tk(a).E("AS") Then a = Dopo(a)
                    If Nome(a) Then sinonimi(Parti(Tk(a).Testo)(0)) = tabelle.Last()
                End If
            Next
            Dim inserimento = ValoriInserimento()
            Dim raggruppa = t.Any(Function(x) x.E("GROUP")), dove = t.Any(Function(x) x.E("WHERE"))
            Dim sb As New StringBuilder
            For i = 0 To t.Count - 1
                Dim x = t(i), testo = x.Testo, dopoX = Tk(Dopo(i)).Testo
                Select Case x.Tipo
                    Case "W"c
                        If x.E("DISTINCTROW") Then
                            testo = ""
                        ElseIf x.E("DELETE") AndAlso dopoX = "*" Then
                            t(Dopo(i)).Testo = ""
                        ElseIf x.E("isnull", "left") AndAlso dopoX = "(" Then
                            testo = "jet" & testo
                        ElseIf x.E("format$") Then
                            testo = "jetformat"
                        ElseIf x.E("now") AndAlso dopoX <> "(" Then
                            testo = "now()"
                        ElseIf x.E("HAVING") AndAlso Not raggruppa AndAlso Not dove Then
                            testo = "WHERE"
                        ElseIf x.E("TRUE", "FALSE") Then
                            testo = Letterale(i, testo, inserimento)
                        End If
                    Case "S"c
                        testo = Letterale(i, testo, inserimento)
                    Case "N"c
                        testo = Letterale(i, testo, inserimento)
                    Case "P"c
                        tipiParametri.Add(Bersaglio(i, inserimento))
                    Case "O"c
                        If testo = "-" AndAlso Tk(i + 1).Testo = "-" Then testo = "- " ' Jet has no -- comment: "a --4" subtracts -4
                End Select
                sb.Append(testo)
            Next
            Return sb.ToString()
        End Function

        ''' <summary>A literal written into or compared with a numeric, date or yes/no column, converted as Jet converts it.</summary>
        Private Function Letterale(i As Integer, testo As String, inserimento As Dictionary(Of Integer, String)) As String
            Dim kind = Bersaglio(i, inserimento)
            If kind = "" OrElse kind = "T" Then Return testo
            Dim v As Object = testo
            If t(i).Tipo = "S"c Then v = testo.Substring(1, testo.Length - 2).Replace("''", "'")
            If kind = "B" Then
                Dim b As Boolean
                If t(i).Tipo = "N"c Then Return If(Val(testo) <> 0, "1", "0")
                If LeggiBool(v, b) Then Return If(b, "1", "0")
            ElseIf t(i).Tipo = "S"c Then
                Dim n As Double, d As DateTime
                If kind = "D" AndAlso LeggiData(v, d) Then Return "'" & d.ToString(FormatoData, CultureInfo.InvariantCulture) & "'"
                If kind <> "D" AndAlso LeggiNumero(v, n) Then Return TestoNumero(n)
            End If
            Return testo
        End Function
    End Class

    <SqliteFunction(Name:="cdate", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetCDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return DataSql(a(0))
        End Function
    End Class

    <SqliteFunction(Name:="year", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetYear
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Dim d As DateTime
            Return If(LeggiData(a(0), d), CLng(d.Year), DBNull.Value)
        End Function
    End Class

    <SqliteFunction(Name:="datepart", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class JetDatePart
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Dim d As DateTime
            Return If(LeggiData(a(1), d), ParteData(CStr(a(0)), d), DBNull.Value)
        End Function
    End Class

    <SqliteFunction(Name:="dateadd", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class JetDateAdd
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Dim d As DateTime
            If IsDBNull(a(1)) OrElse Not LeggiData(a(2), d) Then Return DBNull.Value
            Return AggiungiData(CStr(a(0)), CDbl(a(1)), d)
        End Function
    End Class

    <SqliteFunction(Name:="now", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend Class JetNow
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return DateTime.Now.ToString(FormatoData, CultureInfo.InvariantCulture)
        End Function
    End Class

    <SqliteFunction(Name:="jetformat", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetFormat
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return Formatta(a(0), CStr(a(1)))
        End Function
    End Class

    <SqliteFunction(Name:="jetisnull", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetIsNull
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return If(IsDBNull(a(0)), 1L, 0L)
        End Function
    End Class

    <SqliteFunction(Name:="jetleft", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetLeft
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            If IsDBNull(a(0)) Then Return DBNull.Value
            Return Strings.Left(CStr(a(0)), CInt(a(1)))
        End Function
    End Class

    <SqliteFunction(Name:="first", Arguments:=1, FuncType:=FunctionType.Aggregate)>
    Friend Class JetFirst
        Inherits SqliteFunction
        Public Overrides Sub [Step](a() As Object, passo As Integer, ByRef dati As Object)
            If dati Is Nothing Then dati = New Object() {a(0)}
        End Sub
        Public Overrides Function Final(dati As Object) As Object
            Return If(dati Is Nothing, DBNull.Value, CType(dati, Object())(0))
        End Function
    End Class

End Namespace
