' Manages RigheNazioni, which links nation codes to courier codes. Two methods fill a ListView by
' joining that table with the courier and nation tables, one inserts a link, and one deletes a
' link by its CodrigheNazioni key. The constructor opens a connection from strConn and every
' method runs its command on it, so the methods work only between New and ChiudiConnessione. The
' hidden first column filled by CaricaListaNazioniCorrieri carries the key that RimuoviCorriere
' expects.
Imports System.Data.OleDb

Public Class CLS_NazioniCorrieri
    Private ConOledb As OleDbConnection
    'ELENCO CORRIERI PER NAZIONE
    Public Sub CaricaListaRigaCorrieri(ByVal lst As ListView)
        Dim CmdVerificaEsistenzaOLD As New OleDbCommand
        ' Only the items are cleared, so the ListView must already have the columns that receive
        ' the courier code and description.
        lst.Items.Clear()

        ' Index of the item just added; it matches the item's position because the list was
        ' emptied first.
        Dim intcnt As Integer
        Dim sql As String = "SELECT nazioni.Descrizione, nazioni.Codice, Corrieri.*" & _
        " FROM nazioni INNER JOIN  (righenazioni INNER JOIN Corrieri ON righenazioni.RcodCorriere" & _
        " = Corrieri.CodCorriere) ON nazioni.Codice =  righenazioni.RcodNazione;"

        CmdVerificaEsistenzaOLD.CommandType = CommandType.Text
        CmdVerificaEsistenzaOLD.CommandText = sql
        CmdVerificaEsistenzaOLD.Connection = ConOledb
        ' The query has no WHERE clause, so every nation–courier link is listed; the nation
        ' columns are selected but not shown.
        Dim rs As OleDbDataReader = CmdVerificaEsistenzaOLD.ExecuteReader()
        While rs.Read
            lst.Items.Add(rs("CodCorriere") & "")
            lst.Items(intcnt).SubItems.Add(rs("desccorr") & "")
            intcnt = intcnt + 1
        End While
        rs.Close()
    End Sub

    'ELENCO NAZIONI E CORRIERI 
    Public Sub CaricaListaNazioniCorrieri(ByVal lst As ListView, ByVal CodNazione As String)
        Dim CmdVerificaEsistenzaOLD As New OleDbCommand
        lst.Items.Clear()
        lst.Columns.Clear()
        ' This zero-width first column holds CodRigheNazioni, the link key that RimuoviCorriere
        ' takes, while the user sees only the nation and the courier.
        lst.Columns.Add("CodNazione", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Nazione", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Corriere", 100, HorizontalAlignment.Left)


        Dim intcnt As Integer
        Dim sql As String = "SELECT Corrieri.DescCOrriere, Corrieri.CodCorriere," & _
        " righenazioni.*, nazionalita.Nazionalita as DescNazione " & _
        " FROM nazionalita INNER JOIN (righenazioni INNER JOIN Corrieri ON righenazioni.RcodCorriere = " & _
        " Corrieri.CodCorriere) ON nazionalita.CodNazionalita = righenazioni.RcodNazione " & _
        " WHERE righenazioni.RcodNazione=?"


        CmdVerificaEsistenzaOLD.CommandType = CommandType.Text
        CmdVerificaEsistenzaOLD.CommandText = sql
        CmdVerificaEsistenzaOLD.Connection = ConOledb
        ' OleDb binds ? placeholders by position, so the parameter name is not used; the & ""
        ' turns a Nothing code into an empty string.
        CmdVerificaEsistenzaOLD.Parameters.AddWithValue("@RcodNazione", CodNazione & "")
        Dim rs As OleDbDataReader = CmdVerificaEsistenzaOLD.ExecuteReader()
        While rs.Read

            lst.Items.Add(rs("CodRigheNazioni") & "")
            lst.Items(intcnt).SubItems.Add(rs("DescNazione") & "")
            lst.Items(intcnt).SubItems.Add(rs("DescCOrriere") & "")
            intcnt = intcnt + 1
        End While
        rs.Close()
    End Sub
    'RIMUOVI CORRIERE DA UNA NAZIONE 
    Public Sub RimuoviCorriere(ByVal CodrigheNazioni As Long)
        Dim sql2 As String
        Dim CmdDelete As OleDbCommand
        sql2 = "Delete From RigheNazioni where CodrigheNazioni=" & CodrigheNazioni
        CmdDelete = New OleDbCommand(sql2, ConOledb)
        Try
            CmdDelete.ExecuteNonQuery()
        Catch ex As Exception
            ' The error is shown in a message box and not rethrown, so the caller cannot tell
            ' whether the row was deleted.
            MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione Tabella:")
        End Try
    End Sub

    'INSERIMENTO CORRIERE SULLA NAZIONE
    Public Sub InserisciCorriere(ByVal RcodNazione As String, ByVal RcodCorriere As String)
        Dim sql, sql1, strCmp, strVal As String
        Dim CmdInsert As OleDbCommand
        Dim Valori As New List(Of String)

        ' Only non-empty codes become columns, and Valori keeps the same order as the ?
        ' placeholders; for RcodNazione "IT" and an empty courier, the command is Insert into
        ' RigheNazioni (RcodNazione ) values(?).
        If RcodNazione <> "" Then
            strCmp = strCmp & "RcodNazione,"
            strVal = strVal & "?,"
            Valori.Add(RcodNazione)
        End If
        If RcodCorriere <> "" Then
            strCmp = strCmp & "RcodCorriere,"
            strVal = strVal & "?,"
            Valori.Add(RcodCorriere)
        End If

        ' Drops the trailing comma; at least one code must be non-empty, otherwise the length is
        ' -1 and Mid raises an error before any SQL is built.
        strCmp = Mid(strCmp, 1, Len(strCmp) - 1)
        strVal = Mid(strVal, 1, Len(strVal) - 1)
        sql1 = "Insert into RigheNazioni (" & strCmp & " ) values(" & strVal & ")"
        CmdInsert = New OleDbCommand(sql1, ConOledb)
        For intPar As Integer = 0 To Valori.Count - 1
            CmdInsert.Parameters.AddWithValue("@p" & intPar, Valori(intPar))
        Next
        Try
            CmdInsert.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & " InserisciCorriere")
        End Try
        Exit Sub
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
