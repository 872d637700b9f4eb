' Stand-in for Microsoft Access as an automation host (the Access.Application that FRM_Stampe creates to
' export its reports as PDF). It opens the database file it is given; OpenReport keeps the report's name
' and the query passed as OpenArgs; OutputTo writes the named file as a plain PDF listing the report's
' name and the rows that query returns. OpenArgs that is not a SELECT (a condition, or empty) filters the
' report's saved query: the database view named as the report without "RPT_".
Imports System.Data.OleDb

Namespace Access
    Public Class ApplicationClass
        Implements Application

        Private ReadOnly Comandi As New DoCmdClass

        Public Sub OpenCurrentDatabase(ByVal filepath As String, Optional ByVal Exclusive As Boolean = False, Optional ByVal bstrPassword As String = "") Implements _Application.OpenCurrentDatabase
            Comandi.conn = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & filepath & ";Jet OLEDB:Database Password=" & bstrPassword & ";")
            Comandi.conn.Open()
        End Sub

        Public ReadOnly Property DoCmd() As DoCmd Implements _Application.DoCmd
            Get
                Return Comandi
            End Get
        End Property

        Public Property Visible() As Boolean Implements _Application.Visible

        Public Sub Quit(Optional ByVal [Option] As AcQuitOption = AcQuitOption.acQuitSaveAll) Implements _Application.Quit
            If Comandi.conn IsNot Nothing Then Comandi.conn.Close()
        End Sub
    End Class

    Public Class DoCmdClass
        Implements DoCmd

        Friend conn As OleDbConnection
        Private NomeReport As String
        Private Argomenti As String = ""

        Public Sub Minimize() Implements DoCmd.Minimize
        End Sub

        Public Sub OpenReport(ByVal ReportName As Object, Optional ByVal View As AcView = AcView.acViewNormal, Optional ByVal FilterName As Object = Nothing, Optional ByVal WhereCondition As Object = Nothing, Optional ByVal WindowMode As AcWindowMode = AcWindowMode.acWindowNormal, Optional ByVal OpenArgs As Object = Nothing) Implements DoCmd.OpenReport
            NomeReport = ReportName
            Argomenti = "" & OpenArgs
        End Sub

        Public Sub OutputTo(ByVal ObjectType As AcOutputObjectType, Optional ByVal ObjectName As Object = Nothing, Optional ByVal OutputFormat As Object = Nothing, Optional ByVal OutputFile As Object = Nothing, Optional ByVal AutoStart As Object = Nothing, Optional ByVal TemplateFile As Object = Nothing, Optional ByVal Encoding As Object = Nothing) Implements DoCmd.OutputTo
            Dim nome As String = If(ObjectName, NomeReport)
            Dim strsql As String = Argomenti
            If Not strsql.TrimStart.StartsWith("SELECT", StringComparison.OrdinalIgnoreCase) Then
                strsql = "SELECT * FROM " & Replace(nome, "RPT_", "") & If(strsql.Trim = "", "", " WHERE " & strsql)
            End If
            Dim righe As New List(Of String) From {nome, ""}
            Dim rdr As OleDbDataReader = New OleDbCommand(strsql, conn).ExecuteReader()
            Dim riga As String = ""
            For i As Integer = 0 To rdr.FieldCount - 1
                riga &= IIf(i = 0, "", " | ") & rdr.GetName(i)
            Next
            Do
                ' Long rows go on as many lines as they need.
                Do
                    righe.Add(Left(riga, 110))
                    riga = Mid(riga, 111)
                Loop While riga <> ""
                If Not rdr.Read() Then Exit Do
                For i As Integer = 0 To rdr.FieldCount - 1
                    riga &= IIf(i = 0, "", " | ") & rdr(i)
                Next
            Loop
            rdr.Close()
            ScriviPdf(OutputFile, righe)
        End Sub

        ' A PDF of A4 pages in Courier, 75 lines a page.
        Private Shared Sub ScriviPdf(ByVal NomeFile As String, ByVal righe As List(Of String))
            Dim oggetti As New List(Of String) From {"<</Type/Catalog/Pages 2 0 R>>", "", "<</Type/Font/Subtype/Type1/BaseFont/Courier/Encoding/WinAnsiEncoding>>"}
            Dim pagine As Integer = (righe.Count + 74) \ 75
            Dim figli As String = ""
            For p As Integer = 0 To pagine - 1
                Dim testo As String = "BT /F1 8 Tf 10 TL 30 810 Td"
                For Each riga As String In righe.Skip(p * 75).Take(75)
                    testo &= " (" & riga.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") '"
                Next
                testo &= " ET"
                figli &= (oggetti.Count + 1) & " 0 R "
                oggetti.Add("<</Type/Page/Parent 2 0 R/MediaBox[0 0 595 842]/Resources<</Font<</F1 3 0 R>>>>/Contents " & (oggetti.Count + 2) & " 0 R>>")
                oggetti.Add("<</Length " & testo.Length & ">>stream" & vbLf & testo & vbLf & "endstream")
            Next
            oggetti(1) = "<</Type/Pages/Kids[" & figli & "]/Count " & pagine & ">>"
            Dim pdf As New System.Text.StringBuilder("%PDF-1.4" & vbLf)
            Dim posizioni As New List(Of Integer)
            For i As Integer = 0 To oggetti.Count - 1
                posizioni.Add(pdf.Length)
                pdf.Append(i + 1 & " 0 obj" & vbLf & oggetti(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref As Integer = pdf.Length
            pdf.Append("xref" & vbLf & "0 " & oggetti.Count + 1 & vbLf & "0000000000 65535 f " & vbLf)
            For Each pos As Integer In posizioni
                pdf.Append(pos.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            pdf.Append("trailer" & vbLf & "<</Size " & oggetti.Count + 1 & "/Root 1 0 R>>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            System.IO.File.WriteAllText(NomeFile, pdf.ToString, System.Text.Encoding.GetEncoding(28591))
        End Sub
    End Class
End Namespace
