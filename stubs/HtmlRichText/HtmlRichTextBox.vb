' Stands in for HtmlRichText.HtmlRichTextBox, the RichTextBox of FRM_NewsLetter that reads and writes
' its text as HTML (bold, italic, underline, strikeout, colour, alignment, superscript, subscript).
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.HtmlRichText

    Public Class HtmlRichTextBox
        Inherits RichTextBox

        ''' <summary>
        ''' True while the control moves the selection itself (GetHTML, AddHTML).
        ''' </summary>
        Public InternalUpdating As Boolean

        Public Function IsSuperScript() As Boolean
            Return SelectionCharOffset > 0
        End Function

        Public Function IsSubScript() As Boolean
            Return SelectionCharOffset < 0
        End Function

        Public Sub SetSuperScript(ByVal Attiva As Boolean)
            If Attiva Then
                SelectionCharOffset = Spostamento()
            ElseIf IsSuperScript() Then
                SelectionCharOffset = 0
            End If
        End Sub

        Public Sub SetSubScript(ByVal Attiva As Boolean)
            If Attiva Then
                SelectionCharOffset = -Spostamento()
            ElseIf IsSubScript() Then
                SelectionCharOffset = 0
            End If
        End Sub

        Private Function Spostamento() As Integer
            Return If(SelectionFont, Font).Height \ 3
        End Function

        ''' <summary>
        ''' The text as HTML, one paragraph a line. Documento wraps it in html and body; Caratteri
        ''' also writes each run's font name and size.
        ''' </summary>
        Public Function GetHTML(ByVal Documento As Boolean, ByVal Caratteri As Boolean) As String
            Dim html As New StringBuilder
            Dim inizio As Integer = SelectionStart, lunghezza As Integer = SelectionLength
            Dim pos As Integer = 0
            InternalUpdating = True
            For Each riga As String In Text.Split(ChrW(10))
                [Select](pos, 0)
                html.Append("<p align=""" & LCase(SelectionAlignment.ToString) & """>")
                Dim aperti As String = ""
                For i As Integer = 0 To riga.Length - 1
                    [Select](pos + i, 1)
                    Dim tag As String = Apertura(Caratteri)
                    If tag <> aperti Then
                        html.Append(Chiusura(aperti) & tag)
                        aperti = tag
                    End If
                    Dim c As String = System.Net.WebUtility.HtmlEncode(riga(i))
                    If c = " " AndAlso (i = 0 OrElse riga(i - 1) = " ") Then c = "&nbsp;"
                    html.Append(c)
                Next
                If riga = "" Then html.Append("&nbsp;")
                html.Append(Chiusura(aperti) & "</p>" & vbCrLf)
                pos += riga.Length + 1
            Next
            [Select](inizio, lunghezza)
            InternalUpdating = False
            If Documento Then Return "<html><body>" & vbCrLf & html.ToString & "</body></html>"
            Return html.ToString
        End Function

        ' the opening tags of the selected character's format
        Private Function Apertura(ByVal Caratteri As Boolean) As String
            Dim f As Font = If(SelectionFont, Font)
            Dim tag As String = ""
            If Caratteri Then tag &= "<span style=""font-family:" & f.Name & ";font-size:" & f.SizeInPoints.ToString(Globalization.CultureInfo.InvariantCulture) & "pt"">"
            If SelectionColor.ToArgb <> ForeColor.ToArgb Then tag &= "<font color=""" & ColorTranslator.ToHtml(Color.FromArgb(SelectionColor.ToArgb)) & """>"
            If f.Bold Then tag &= "<b>"
            If f.Italic Then tag &= "<i>"
            If f.Underline Then tag &= "<u>"
            If f.Strikeout Then tag &= "<s>"
            If IsSuperScript() Then tag &= "<sup>"
            If IsSubScript() Then tag &= "<sub>"
            Return tag
        End Function

        Private Function Chiusura(ByVal aperti As String) As String
            Dim tag As String = ""
            For Each m As Match In Regex.Matches(aperti, "<(\w+)")
                tag = "</" & m.Groups(1).Value & ">" & tag
            Next
            Return tag
        End Function

        ''' <summary>
        ''' Appends an HTML text with its format: b/strong, i/em, u, s/strike, sup, sub, font or span
        ''' colours, p/div alignment, br.
        ''' </summary>
        Public Sub AddHTML(ByVal html As String)
            Dim corpo As Match = Regex.Match(html, "<body[^>]*>(.*?)(</body>|$)", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            If corpo.Success Then html = corpo.Groups(1).Value
            Dim grassetto, corsivo, sottolineato, barrato, spostamento As Integer
            Dim colori As New Stack(Of Color)
            colori.Push(ForeColor)
            Dim allineamento As HorizontalAlignment = HorizontalAlignment.Left
            Dim fineParagrafo As Boolean = False
            Dim pezzi As New List(Of Pezzo)
            For Each m As Match In Regex.Matches(html, "<(/?)(\w*)([^>]*)>|[^<]+")
                Dim chiude As Boolean = m.Groups(1).Value = "/"
                Dim passo As Integer = If(chiude, -1, 1)
                Dim testo As String = Nothing
                Select Case If(m.Value.StartsWith("<"), LCase(m.Groups(2).Value), "#")
                    Case "#"
                        testo = Regex.Replace(m.Value, "\s+", " ")
                        If fineParagrafo Then
                            If testo.Trim = "" Then Continue For
                            ACapo(pezzi)
                            fineParagrafo = False
                        End If
                        If Ultimo(pezzi) = vbLf Then testo = testo.TrimStart
                        testo = System.Net.WebUtility.HtmlDecode(testo).Replace(ChrW(160), " ")
                    Case "b", "strong" : grassetto += passo
                    Case "i", "em" : corsivo += passo
                    Case "u" : sottolineato += passo
                    Case "s", "strike", "del" : barrato += passo
                    Case "sup" : spostamento = If(chiude, 0, 1)
                    Case "sub" : spostamento = If(chiude, 0, -1)
                    Case "br"
                        testo = vbLf
                        fineParagrafo = False
                    Case "font", "span"
                        If chiude Then
                            If colori.Count > 1 Then colori.Pop()
                        Else
                            Dim c As Match = Regex.Match(m.Groups(3).Value, "(?<![-\w])color\s*[=:]\s*[""']?([#\w]+)", RegexOptions.IgnoreCase)
                            colori.Push(If(c.Success, ColorTranslator.FromHtml(c.Groups(1).Value), colori.Peek))
                        End If
                    Case "p", "div"
                        If chiude Then
                            fineParagrafo = True
                        Else
                            ACapo(pezzi)
                            fineParagrafo = False
                            Dim a As Match = Regex.Match(m.Groups(3).Value, "align\s*[=:]\s*[""']?(\w+)", RegexOptions.IgnoreCase)
                            allineamento = HorizontalAlignment.Left
                            If a.Success AndAlso LCase(a.Groups(1).Value) = "center" Then allineamento = HorizontalAlignment.Center
                            If a.Success AndAlso LCase(a.Groups(1).Value) = "right" Then allineamento = HorizontalAlignment.Right
                        End If
                End Select
                If testo <> "" Then
                    Dim p As Pezzo
                    p.Testo = testo
                    p.Stile = FontStyle.Regular
                    If grassetto > 0 Then p.Stile = p.Stile Or FontStyle.Bold
                    If corsivo > 0 Then p.Stile = p.Stile Or FontStyle.Italic
                    If sottolineato > 0 Then p.Stile = p.Stile Or FontStyle.Underline
                    If barrato > 0 Then p.Stile = p.Stile Or FontStyle.Strikeout
                    p.Colore = colori.Peek
                    p.Allineamento = allineamento
                    p.Spostamento = spostamento * (Font.Height \ 3)
                    pezzi.Add(p)
                End If
            Next

            ' the whole text goes in at once, then each piece takes its format
            ' (Mono's RichTextBox mixes up the formats of text added piece by piece)
            InternalUpdating = True
            Dim inizio As Integer = TextLength
            [Select](inizio, 0)
            SelectedText = String.Concat(pezzi.Select(Function(p) p.Testo))
            For Each p As Pezzo In pezzi
                If p.Testo <> vbLf Then
                    [Select](inizio, p.Testo.Length)
                    SelectionFont = New Font(Font, p.Stile)
                    SelectionColor = p.Colore
                    SelectionAlignment = p.Allineamento
                    SelectionCharOffset = p.Spostamento
                End If
                inizio += p.Testo.Length
            Next
            InternalUpdating = False
        End Sub

        Private Structure Pezzo
            Dim Testo As String
            Dim Stile As FontStyle
            Dim Colore As Color
            Dim Allineamento As HorizontalAlignment
            Dim Spostamento As Integer
        End Structure

        ' the last character so far, vbLf at the start of the text
        Private Function Ultimo(ByVal pezzi As List(Of Pezzo)) As String
            If pezzi.Count > 0 Then Return Strings.Right(pezzi(pezzi.Count - 1).Testo, 1)
            If TextLength > 0 Then Return Strings.Right(Text, 1)
            Return vbLf
        End Function

        Private Sub ACapo(ByVal pezzi As List(Of Pezzo))
            If Ultimo(pezzi) = vbLf Then Exit Sub
            Dim p As Pezzo
            p.Testo = vbLf
            pezzi.Add(p)
        End Sub
    End Class

End Namespace
