' Maintains the ZoneCorrieri table, which links a carrier code and a nation code to a zone code.
' As in CLS_SpesePagamentoCorrieri, the constructor opens one OleDb connection that every method
' shares until ChiudiConnessione closes it. The public fields act as the exchange buffer:
' CercaZonaCorriere fills them from one row, and Inserisci and Modifica send only the non-empty
' ones as positional parameters. The two list loaders run the same join with Corrieri and
' Nazionalita; they differ in which key supplies the item text.
Imports MySql.Data.MySqlClient
Public Class CLS_ZoneCorrieri

    Private ConOledb As OleDb.OleDbConnection
    Public Rcodnazione As String
    Public CodiceZona As String
    Public RcodCorriere As String
    ''' <summary>
    ''' The two description fields are filled only by CercaZonaCorriere; Inserisci and Modifica
    ''' ignore them.
    ''' </summary>
    Public DescNazione As String
    Public DescCorriere As String

    ''' <summary>
    ''' Updates only the columns whose fields are non-empty, so an empty field leaves that column
    ''' unchanged. Example: with only CodiceZona set to "2", it runs update ZoneCorrieri set
    ''' CodiceZona=? where CodZoneCOrrieri = n with one parameter. If all three fields are empty,
    ''' ValTxt stays Nothing and the Mid trim raises an error.
    ''' </summary>
    Public Sub Modifica(ByVal CodZoneCOrrieri As Long)
        'Modifica zona di un corriere
        Dim cmdTemp As OleDb.OleDbCommand
        Dim strsql As String
        Dim ValTxt As String
        Dim Parametri As New List(Of String)

        If CodiceZona <> "" Then
            ValTxt = ValTxt & "CodiceZona=?,"
            Parametri.Add(CodiceZona)
        End If

        If Rcodnazione <> "" Then
            ValTxt = ValTxt & "Rcodnazione=?,"
            Parametri.Add(Rcodnazione)
        End If

        If RcodCorriere <> "" Then
            ValTxt = ValTxt & "RcodCorriere=?,"
            Parametri.Add(RcodCorriere)
        End If

        ValTxt = Mid(ValTxt, 1, Len(ValTxt) - 1)

        strsql = "update ZoneCorrieri set " & ValTxt & " where CodZoneCOrrieri = " & CodZoneCOrrieri
        cmdTemp = New OleDb.OleDbCommand(strsql, ConOledb)
        ' Placeholders are bound by position, so the parameter order must follow the order in
        ' which the SET clauses were appended.
        For Each Valore As String In Parametri
            cmdTemp.Parameters.AddWithValue("?", Valore)
        Next
        cmdTemp.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' An error is shown in a message box and not rethrown, so the caller cannot tell whether the
    ''' row was deleted.
    ''' </summary>
    Public Sub Cancella(ByVal CodZoneCOrrieri As Long)
        Dim cmdTemp As OleDb.OleDbCommand
        Dim strsql As String
        'Cancellazione zona da corriere
        strsql = "Delete From ZoneCorrieri where " & "  CodZoneCOrrieri = " & CodZoneCOrrieri
        cmdTemp = New OleDb.OleDbCommand(strsql, ConOledb)
        Try
            cmdTemp.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione Tabella:")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the column list and the placeholder list in parallel from the non-empty fields, and
    ''' at least one field must be set for the comma trim to work. As in Cancella, a failure is
    ''' reported only through a message box, and the caller continues.
    ''' </summary>
    Public Sub Inserisci()
        'Inserimento zona corriere
        Dim cmpTxt As String
        Dim ValTxt As String
        Dim strsql As String
        Dim cmdTemp As OleDb.OleDbCommand
        Dim Parametri As New List(Of String)

        'Impostazione corriere
        If RcodCorriere <> "" Then
            cmpTxt = cmpTxt & "RcodCorriere,"
            ValTxt = ValTxt & "?,"
            Parametri.Add(RcodCorriere)
        End If
        'Impostazione nazione
        If Rcodnazione <> "" Then
            cmpTxt = cmpTxt & "Rcodnazione,"
            ValTxt = ValTxt & "?,"
            Parametri.Add(Rcodnazione)
        End If
        'Impostazione zona
        If CodiceZona <> "" Then
            cmpTxt = cmpTxt & "CodiceZona,"
            ValTxt = ValTxt & "?,"
            Parametri.Add(CodiceZona)
        End If

        cmpTxt = Mid(cmpTxt, 1, Len(cmpTxt) - 1)
        ValTxt = Mid(ValTxt, 1, Len(ValTxt) - 1)

        strsql = "Insert into ZoneCorrieri (" & cmpTxt & " ) values(" & ValTxt & ")"
        cmdTemp = New OleDb.OleDbCommand(strsql, ConOledb)
        For Each Valore As String In Parametri
            cmdTemp.Parameters.AddWithValue("?", Valore)
        Next
        Try
            cmdTemp.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & " inserisciZoneCorrieri")
        End Try
    End Sub

    ''' <summary>
    ''' Shows one row per zone link, with the zone code as the item text. The CodZoneCOrrieri key is
    ''' not stored in these items.
    ''' </summary>
    Public Sub CaricaListaZone(ByVal lst As ListView)
        'Carica lista zone corriere
        Dim cmdTemp As New OleDb.OleDbCommand
        Dim strsql As String
        Dim rs As OleDb.OleDbDataReader

        'Carica elenco zone corriere
        lst.Items.Clear()
        lst.Columns.Clear()
        lst.Columns.Add("Zona", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Corriere", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Nazione", 100, HorizontalAlignment.Left)

        ' Nazionalita.Nazionalita is aliased to descrizione. The reader below asks for
        ' Descrizione, which OleDbDataReader resolves with a case-insensitive match after the
        ' exact match fails.
        strsql = "SELECT zonecorrieri.*, Corrieri.DescCOrriere, Nazionalita.Nazionalita as descrizione " & _
                " FROM (Corrieri INNER JOIN zonecorrieri ON Corrieri.CodCorriere = zonecorrieri.RcodCorriere) INNER " & _
                " JOIN Nazionalita ON zonecorrieri.RcodNazione = Nazionalita.CodNazionalita"
        cmdTemp.CommandType = CommandType.Text
        cmdTemp.CommandText = strsql
        cmdTemp.Connection = ConOledb
        rs = cmdTemp.ExecuteReader

        ' Because the list was cleared first, this equals the index of the item just added.
        Dim Controllo As Integer
        Do While rs.Read
            lst.Items.Add(rs("CodiceZona") & "")

            lst.Items.Item(Controllo).SubItems.Add(rs("DescCOrriere") & "")
            lst.Items.Item(Controllo).SubItems.Add(rs("Descrizione") & "")
            Controllo += 1
        Loop
        rs.Close()
    End Sub

    ''' <summary>
    ''' Unlike CaricaListaZone, this puts CodZoneCOrrieri in a zero-width first column. The key is
    ''' thus carried as each item's text while staying hidden, and the zone code moves to the last
    ''' column.
    ''' </summary>
    Public Sub CaricaListaZoneCOrrieri(ByVal lst As ListView)
        ''''''''CaricaLista zoneCorriere
        Dim cmdTemp As New OleDb.OleDbCommand
        Dim strsql As String
        Dim rs As OleDb.OleDbDataReader

        lst.Items.Clear()
        lst.Columns.Clear()
        lst.Columns.Add("CodZoneCOrrieri", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Corriere", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Nazione", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Zona", 100, HorizontalAlignment.Left)

        strsql = "SELECT zonecorrieri.*, Corrieri.DescCOrriere, Nazionalita.Nazionalita as descrizione " & _
                " FROM (Corrieri INNER JOIN zonecorrieri ON Corrieri.CodCorriere = zonecorrieri.RcodCorriere) INNER " & _
                " JOIN Nazionalita ON zonecorrieri.RcodNazione = Nazionalita.CodNazionalita"
        cmdTemp.CommandType = CommandType.Text
        cmdTemp.CommandText = strsql
        cmdTemp.Connection = ConOledb
        rs = cmdTemp.ExecuteReader

        Dim Controllo As Integer
        Do While rs.Read
            lst.Items.Add(rs("CodZoneCOrrieri") & "")

            lst.Items.Item(Controllo).SubItems.Add(rs("DescCOrriere") & "")
            lst.Items.Item(Controllo).SubItems.Add(rs("Descrizione") & "")
            lst.Items.Item(Controllo).SubItems.Add(rs("CodiceZona") & "")
            Controllo += 1
        Loop
        rs.Close()
    End Sub

    ''' <summary>
    ''' Loads only the first matching row into the public fields; with no match, the fields keep
    ''' their previous values. The Finally block closes the reader even if a column lookup fails.
    ''' </summary>
    Public Sub CercaZonaCorriere(ByVal CodZoneCOrrieri As Long)
        Dim cmdTemp As New OleDb.OleDbCommand
        Dim strsql As String
        Dim rs As OleDb.OleDbDataReader

        'Carica informazioni zona Corrieri
        strsql = "SELECT zonecorrieri.*, Corrieri.DescCOrriere, Nazionalita.Nazionalita as descrizione " & _
               " FROM (Corrieri INNER JOIN zonecorrieri ON Corrieri.CodCorriere = zonecorrieri.RcodCorriere) INNER " & _
               " JOIN Nazionalita ON zonecorrieri.RcodNazione = Nazionalita.Codnazionalita where " & _
               " CodZoneCOrrieri = " & CodZoneCOrrieri

        cmdTemp.CommandType = CommandType.Text
        cmdTemp.CommandText = strsql
        cmdTemp.Connection = ConOledb
        rs = cmdTemp.ExecuteReader

        Try
        If rs.HasRows = True Then
            rs.Read()
            Rcodnazione = rs("Rcodnazione") & ""
            RcodCorriere = rs("RcodCorriere") & ""
            CodiceZona = rs("CodiceZona") & ""
            DescNazione = rs("Descrizione") & ""
            DescCorriere = rs("DescCOrriere") & ""
        End If
        Finally
            rs.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the connection from strConn when the object is constructed; it stays open until
    ''' ChiudiConnessione is called.
    ''' </summary>
    Public Sub New()

        ConOledb = New OleDb.OleDbConnection
        ConOledb.ConnectionString = strConn
        ConOledb.Open()
    End Sub

    Public Sub ChiudiConnessione()
        ConOledb.Close()
    End Sub
End Class
