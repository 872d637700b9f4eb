' Keeps rules in ecom_pagamentinazionecorriere that tie a payment type, a nation and a courier to
' an article code and a porto value, keyed by CodPagamento. The public fields act as one record
' buffer: CercaSpesaPagamento fills them from a stored rule, and Inserisci and Modifica write them
' back, so the caller sets or loads the fields before saving. CaricaLista fills a ListView whose
' hidden first column holds CodPagamento, the key that CercaSpesaPagamento, Modifica and Rimuovi
' take. The constructor opens a connection from strConn, and every method uses it until
' ChiudiConnessione.
Imports System.Data.OleDb

Public Class CLS_PagamNazioniCorrieri

    Private ConOledb As OleDbConnection
    ''' <summary>
    ''' These codes are written by Inserisci and Modifica; the description fields below are filled
    ''' only by CercaSpesaPagamento, for display.
    ''' </summary>
    Public RcodNazione As String
    Public RcodCorriere As String
    Public RcodPagamento As String
    Public COdarta As String
    Public Porto As String
    Public descPagamento As String
    Public DescCorriere As String
    Public DescNazione As String
    Public Descarta As String

    Public Sub CercaSpesaPagamento(ByVal CodPagamento As Long)
        Dim CmdRicerca As New OleDbCommand

        ' CodArtaRegola is the rule's own article code, so it stays set even when the LEFT JOIN
        ' finds no matching article and articoli.codarta is null.
        Dim sql As String = "SELECT Corrieri.DescCOrriere, nazioni.Descrizione, pagament.descpag, articoli.descarta, articoli.codarta ,ecom_pagamentinazionecorriere.CodArta AS CodArtaRegola, ecom_pagamentinazionecorriere.* " & _
        " FROM ((nazioni INNER JOIN (pagament INNER JOIN ecom_pagamentinazionecorriere AS ecom_pagamentinazionecorriere " & _
        " ON pagament.codpagam = ecom_pagamentinazionecorriere.RcodPagamento) ON nazioni.Codice = " & _
        " ecom_pagamentinazionecorriere.RcodNazione) INNER JOIN Corrieri ON ecom_pagamentinazionecorriere.RcodCorriere " & _
        " = Corrieri.CodCorriere) LEFT JOIN articoli ON ecom_pagamentinazionecorriere.CodArta = articoli.codarta " & _
        " WHERE ecom_pagamentinazionecorriere.CodPagamento = " & CodPagamento

        CmdRicerca.CommandType = CommandType.Text
        CmdRicerca.CommandText = sql
        CmdRicerca.Connection = ConOledb
        Dim rs As OleDbDataReader = CmdRicerca.ExecuteReader()
        ' The fields are overwritten for each row, so the last row wins; with no match they keep
        ' whatever they held before.
        While rs.Read
            RcodCorriere = rs("RcodCorriere") & ""
            RcodPagamento = rs("Rcodpagamento") & ""
            RcodNazione = rs("RcodNazione") & ""
            COdarta = rs("CodArtaRegola") & ""
            Porto = rs("porto") & ""
            Descarta = rs("descarta") & ""
            DescNazione = rs("Descrizione") & ""
            descPagamento = rs("descpag") & ""
            DescCorriere = rs("DescCOrriere") & ""
        End While
        rs.Close()
    End Sub

    Public Sub Inserisci()
        Dim sql, sql1, strCmp, strVal As String
        Dim CmdInsert As OleDbCommand
        Dim Valori As New List(Of String)

        ' Each non-empty field adds a column and a ?, with its value placed in Valori at the same
        ' position; for example, only RcodCorriere "C1" and Porto "F" give (RcodCorriere,porto )
        ' values(?,?).
        If RcodCorriere <> "" Then
            strCmp = strCmp & "RcodCorriere,"
            strVal = strVal & "?,"
            Valori.Add(RcodCorriere)
        End If
        If RcodPagamento <> "" Then
            strCmp = strCmp & "Rcodpagamento,"
            strVal = strVal & "?,"
            Valori.Add(RcodPagamento)
        End If
        If RcodNazione <> "" Then
            strCmp = strCmp & "RcodNazione,"
            strVal = strVal & "?,"
            Valori.Add(RcodNazione)
        End If
        If COdarta <> "" Then
            strCmp = strCmp & "codarta,"
            strVal = strVal & "?,"
            Valori.Add(COdarta)
        End If
        If Porto <> "" Then
            strCmp = strCmp & "porto,"
            strVal = strVal & "?,"
            Valori.Add(Porto)
        End If
        ' With all five fields empty, the trimmed length is -1 and Mid raises an error.
        strCmp = Mid(strCmp, 1, Len(strCmp) - 1)
        strVal = Mid(strVal, 1, Len(strVal) - 1)
        sql1 = "Insert into ecom_pagamentinazionecorriere (" & strCmp & " ) values(" & strVal & ")"
        CmdInsert = New OleDbCommand(sql1, ConOledb)
        For intPar As Integer = 0 To Valori.Count - 1
            CmdInsert.Parameters.AddWithValue("@p" & intPar, Valori(intPar))
        Next
        Try

            CmdInsert.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & " Inserisci")
            ' Unlike Rimuovi, this method rethrows the error after the message, so the caller
            ' learns that the insert failed.
            Throw
        End Try

        Exit Sub
    End Sub

    Public Sub Modifica(ByVal CodPagamento As Long)
        Dim sql1, strValue As String
        Dim cmdUpdate As OleDbCommand
        ' All five columns are always set, so an empty field writes an empty string rather than
        ' keeping the stored value.
        strValue = strValue & "RcodCorriere=?,"
        strValue = strValue & "Rcodpagamento=?,"
        strValue = strValue & "RcodNazione=?,"
        strValue = strValue & "codarta=?,"
        strValue = strValue & "porto=?,"

        strValue = Mid(strValue, 1, Len(strValue) - 1)
        sql1 = "update ecom_pagamentinazionecorriere set " & strValue & " where CodPagamento = " & CodPagamento
        cmdUpdate = New OleDbCommand(sql1, ConOledb)
        ' The parameters are added in the same order as the ? marks in the SET list, because OleDb
        ' binds them by position.
        cmdUpdate.Parameters.AddWithValue("@RcodCorriere", RcodCorriere & "")
        cmdUpdate.Parameters.AddWithValue("@Rcodpagamento", RcodPagamento & "")
        cmdUpdate.Parameters.AddWithValue("@RcodNazione", RcodNazione & "")
        cmdUpdate.Parameters.AddWithValue("@codarta", COdarta & "")
        cmdUpdate.Parameters.AddWithValue("@porto", Porto & "")
        ' There is no Try here, so a failed update reaches the caller without a message.
        cmdUpdate.ExecuteNonQuery()
    End Sub

    Public Sub CaricaLista(ByVal lst As ListView)
        Dim CmdRicerca As New OleDbCommand
        lst.Items.Clear()
        lst.Columns.Clear()
        ' This zero-width column keeps the row's CodPagamento for later calls to
        ' CercaSpesaPagamento, Modifica or Rimuovi.
        lst.Columns.Add("Codice", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Corriere", 100, HorizontalAlignment.Left)
        lst.Columns.Add("nazione", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Pagamento", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Descarta", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Porto", 100, HorizontalAlignment.Left)

        Dim intCNT As Integer
        ' Rows are sorted by nation description; Descarta comes from the LEFT JOIN and shows as
        ' empty when the rule has no matching article.
        Dim sql As String = "SELECT Corrieri.DescCOrriere, nazioni.Descrizione, pagament.descpag, articoli.descarta, articoli.codarta," & _
        "ecom_pagamentinazionecorriere.*   FROM ((nazioni INNER JOIN (pagament INNER JOIN ecom_pagamentinazionecorriere AS ecom_pagamentinazionecorriere " & _
         " ON pagament.codpagam = ecom_pagamentinazionecorriere.RcodPagamento) ON nazioni.Codice = " & _
        " ecom_pagamentinazionecorriere.RcodNazione) INNER JOIN Corrieri ON ecom_pagamentinazionecorriere.RcodCorriere " & _
        " = Corrieri.CodCorriere) LEFT JOIN articoli ON ecom_pagamentinazionecorriere.CodArta = articoli.codarta order by nazioni.descrizione"

        CmdRicerca.CommandType = CommandType.Text
        CmdRicerca.CommandText = sql
        CmdRicerca.Connection = ConOledb
        Dim rs As OleDbDataReader = CmdRicerca.ExecuteReader()
        While rs.Read
            ' intCNT is the index of the item just added, which holds because the list was cleared
            ' first.
            lst.Items.Add(rs("CodPagamento") & "")
            lst.Items(intCNT).SubItems.Add(rs("DescCOrriere") & "")
            lst.Items(intCNT).SubItems.Add(rs("Descrizione") & "")
            lst.Items(intCNT).SubItems.Add(rs("descpag") & "")
            lst.Items(intCNT).SubItems.Add(rs("Descarta") & "")
            lst.Items(intCNT).SubItems.Add(rs("Porto") & "")
            intCNT = intCNT + 1
        End While
        rs.Close()
    End Sub
    'ROUTINE RIMOZIONE----------------------------------------
    Public Sub Rimuovi(ByVal CodPagamento As Long)
        Dim CmdDelete As OleDbCommand
        Dim sql As String = "Delete From ecom_pagamentinazionecorriere where CodPagamento=" & CodPagamento
        CmdDelete = New OleDbCommand(sql, ConOledb)
        Try
            CmdDelete.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione Tabella:")
        End Try
    End Sub

    Public Sub ChiudiConnessione()
        ConOledb.Close()
    End Sub
    Public Sub New()
        ConOledb = New OleDbConnection
        ConOledb.ConnectionString = strConn
        ConOledb.Open()
    End Sub
End Class
