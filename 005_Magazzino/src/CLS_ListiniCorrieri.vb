' Manages rows of listinicorrieri through one OleDb connection that the constructor opens and that
' every method shares until ChiudiConnessione closes it. The public string fields form a
' one-record buffer: CercaListiniCorrieri fills it from a row joined to Corrieri, and Inserisci
' and Modifica write it back. CaricaListaListiniCOrrieri lists all rows in a ListView.
' RimuoviListinoCorriere and InserisciListinoCOrriere work on a zone and carrier pair passed as
' arguments rather than on the buffer. Insert and delete failures are shown in a message box and
' then rethrown, so callers still see them.
Imports System.Data
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Math
Imports System.DirectoryServices

Public Class CLS_ListiniCorrieri



    Dim ConOledb As New OleDb.OleDbConnection

    Public RcodCorriere As String

    Public RcodZona As String


    Public DaPesoTrasp As String

    Public APesoTrasp As String


    Public DaPesoTrasp2 As String

    Public APesoTrasp2 As String

    Public Importo As String
    Public DescZona As String
    Public DescCorriere As String

    ''' <summary>
    ''' Loads the row with the given codListino into the buffer. Only the second StrSql assignment
    ''' is executed, and it joins Corrieri alone, so a row whose carrier is missing from Corrieri is
    ''' not found. When nothing matches, the fields keep their previous values.
    ''' </summary>
    Public Sub CercaListiniCorrieri(ByVal codListino As Long)

        Dim cmd As New OleDbCommand
        Dim lsItem As ListViewItem
        Dim lsItemx As ListViewItem
        Dim rdApp As OleDbDataReader
        Dim SubItemx As ListViewItem.ListViewSubItem
        Dim StrSql As String
        StrSql = "SELECT nazioni.Descrizione, Corrieri.DescCOrriere, listinicorrieri.*  " & _
            "FROM Corrieri INNER JOIN  (nazioni INNER JOIN listinicorrieri ON nazioni.Codice = listinicorrieri.RcodZona) ON Corrieri.CodCorriere =  listinicorrieri.RcodCorriere " & _
            "where codListino=" & codListino
        StrSql = "SELECT listinicorrieri.*, Corrieri.DescCOrriere FROM Corrieri INNER JOIN listinicorrieri ON Corrieri.CodCorriere = listinicorrieri.RcodCorriere  " & _
            "WHERE listinicorrieri.CodListino=" & codListino

        cmd.CommandType = CommandType.Text
        cmd.CommandText = StrSql
        cmd.Connection = ConOledb
        rdApp = cmd.ExecuteReader()
        Do While rdApp.Read

            ' Appending "" converts a DBNull column into an empty string before it is stored.
            RcodCorriere = rdApp("RcodCorriere") & ""

            RcodZona = rdApp("RcodZona") & ""

            DaPesoTrasp = rdApp("daPesoTrasp") & ""

            APesoTrasp = rdApp("aPesoTrasp") & ""
            DaPesoTrasp2 = rdApp("daPesoTrasp2") & ""

            APesoTrasp2 = rdApp("aPesoTrasp2") & ""

            Importo = rdApp("Importo") & ""

            ' DescZona receives the zone code itself, the same value as RcodZona, because the
            ' executed query joins no zone table.
            DescZona = rdApp("RcodZona") & ""

            DescCorriere = rdApp("DescCOrriere") & ""


        Loop

        rdApp.Close()
    End Sub


    ''' <summary>
    ''' Inserts only the non-empty buffer fields. Column names, placeholders and valori are appended
    ''' together because OleDb binds ? by position. The column order differs from Modifica, which
    ''' causes no harm since each method keeps its own lists aligned. If every field is empty, the
    ''' trimming Mid calls get a length of -1 and fail before the Try.
    ''' </summary>
    Public Sub Inserisci()
        Dim StrFieldSql, strInsert, strValueSql, StrSql As String
        Dim cmd As OleDbCommand
        Dim valori As New List(Of String)


        If RcodCorriere <> "" Then
            StrFieldSql = StrFieldSql & "RcodCorriere,"
            strValueSql = strValueSql & "?,"
            valori.Add(RcodCorriere)
        End If

        If RcodZona <> "" Then
            StrFieldSql = StrFieldSql & "RcodZona,"
            strValueSql = strValueSql & "?,"
            valori.Add(RcodZona)
        End If

        'oltre peso
        If APesoTrasp2 <> "" Then
            StrFieldSql = StrFieldSql & "APesoTrasp2,"
            strValueSql = strValueSql & "?,"
            valori.Add(APesoTrasp2)
        End If

        If DaPesoTrasp2 <> "" Then
            StrFieldSql = StrFieldSql & "DaPesoTrasp2,"
            strValueSql = strValueSql & "?,"
            valori.Add(DaPesoTrasp2)
        End If


        If APesoTrasp <> "" Then
            StrFieldSql = StrFieldSql & "APesoTrasp,"
            strValueSql = strValueSql & "?,"
            valori.Add(APesoTrasp)
        End If

        If DaPesoTrasp <> "" Then
            StrFieldSql = StrFieldSql & "DaPesoTrasp,"
            strValueSql = strValueSql & "?,"
            valori.Add(DaPesoTrasp)
        End If

        If Importo <> "" Then
            StrFieldSql = StrFieldSql & "Importo,"
            strValueSql = strValueSql & "?,"
            valori.Add(Importo)
        End If


        ' Removes the trailing comma; for example, "RcodCorriere,Importo," becomes
        ' "RcodCorriere,Importo".
        StrFieldSql = Mid(StrFieldSql, 1, Len(StrFieldSql) - 1)
        strValueSql = Mid(strValueSql, 1, Len(strValueSql) - 1)

        strInsert = "Insert into listinicorrieri (" & StrFieldSql & " ) values(" & strValueSql & ")"

        cmd = New OleDbCommand(strInsert, ConOledb)
        For Each valore As String In valori
            cmd.Parameters.AddWithValue("?", valore)
        Next
        Try
            cmd.ExecuteNonQuery()
        Catch Errore As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & " Inserisci")
            Throw
        End Try
    End Sub


    ''' <summary>
    ''' Rewrites all seven columns of the row with the given codListino whether or not a field is
    ''' empty; Nothing fields are sent as empty strings. The parameter additions must follow the SET
    ''' clause order exactly: DaPesoTrasp2, APesoTrasp2, DaPesoTrasp, APesoTrasp.
    ''' </summary>
    Public Sub Modifica(ByVal codListino As Long)

        Dim StrUpdate As String
        Dim cmd As OleDbCommand


        StrUpdate = StrUpdate & "RcodCorriere=?,"
        StrUpdate = StrUpdate & "RcodZona=?,"

        StrUpdate = StrUpdate & "DaPesoTrasp2=?,"
        StrUpdate = StrUpdate & "APesoTrasp2=?,"

        StrUpdate = StrUpdate & "DaPesoTrasp=?,"
        StrUpdate = StrUpdate & "aPesoTrasp=?,"

        StrUpdate = StrUpdate & "Importo=?,"

        StrUpdate = Mid(StrUpdate, 1, Len(StrUpdate) - 1)
        Dim StrSql As String
        StrSql = "update listinicorrieri set " & StrUpdate & " where codListino = " & codListino

        cmd = New OleDbCommand(StrSql, ConOledb)
        cmd.Parameters.AddWithValue("?", RcodCorriere & "")
        cmd.Parameters.AddWithValue("?", RcodZona & "")
        cmd.Parameters.AddWithValue("?", DaPesoTrasp2 & "")
        cmd.Parameters.AddWithValue("?", APesoTrasp2 & "")
        cmd.Parameters.AddWithValue("?", DaPesoTrasp & "")
        cmd.Parameters.AddWithValue("?", APesoTrasp & "")
        cmd.Parameters.AddWithValue("?", Importo & "")
        cmd.ExecuteNonQuery()
    End Sub


    ''' <summary>
    ''' Rebuilds the columns Codice, Zona and Corriere and adds one item per row of the Corrieri
    ''' join. The list was cleared first, so x is the index of the item just appended. Zona shows
    ''' the RcodZona code, not a description.
    ''' </summary>
    Public Sub CaricaListaListiniCOrrieri(ByVal lst As ListView)
        Dim cmd As New OleDbCommand
        lst.Items.Clear()
        lst.Columns.Clear()

        lst.Columns.Add("Codice", 100, HorizontalAlignment.Left)

        lst.Columns.Add("Zona", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Corriere", 100, HorizontalAlignment.Left)
        Dim x As Integer
        Dim lsItem As ListViewItem
        Dim lsItemx As ListViewItem
        Dim rdApp As OleDbDataReader
        Dim SubItemx As ListViewItem.ListViewSubItem
        Dim StrSql As String
        StrSql = "SELECT nazioni.Descrizione as descNazione, Corrieri.DescCOrriere, listinicorrieri.*  " & _
            "FROM Corrieri INNER JOIN  (nazioni INNER JOIN listinicorrieri ON nazioni.Codice = listinicorrieri.RcodZona) ON Corrieri.CodCorriere =  listinicorrieri.RcodCorriere"
        StrSql = "SELECT Corrieri.DescCOrriere, listinicorrieri.* FROM Corrieri INNER JOIN listinicorrieri ON  Corrieri.CodCorriere = listinicorrieri.RcodCorriere"


        cmd.CommandType = CommandType.Text
        cmd.CommandText = StrSql
        cmd.Connection = ConOledb
        rdApp = cmd.ExecuteReader()

        Do While rdApp.Read
            lst.Items.Add(rdApp("codListino") & "")


            lst.Items(x).SubItems.Add(rdApp("RcodZona") & "")
            lst.Items(x).SubItems.Add(rdApp("DescCOrriere") & "")

            x = x + 1
        Loop

        rdApp.Close()
    End Sub


    ''' <summary>
    ''' Deletes every row that matches both the zone and the carrier, so all rows for that pair go
    ''' at once rather than a single codListino. Parameters are added zone first to follow the SQL,
    ''' even though the arguments arrive carrier first.
    ''' </summary>
    Public Sub RimuoviListinoCorriere(ByVal RcodCorriere As String, ByVal RcodZona As String)
        Dim strDelete As String
        Dim cmd As OleDbCommand
        strDelete = "Delete From listinicorrieri where RcodZona=? and RcodCorriere =?"
        cmd = New OleDbCommand(strDelete, ConOledb)
        cmd.Parameters.AddWithValue("?", RcodZona & "")
        cmd.Parameters.AddWithValue("?", RcodCorriere & "")
        Try
            cmd.ExecuteNonQuery()
        Catch Errore As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione Tabella:")
            Throw
        End Try
    End Sub


    ''' <summary>
    ''' Inserts a row holding only the zone and carrier arguments and skips either one when it is
    ''' empty. Here the zone is the first argument, the reverse of RimuoviListinoCorriere. With both
    ''' empty, the trimming Mid calls fail as in Inserisci.
    ''' </summary>
    Public Sub InserisciListinoCOrriere(ByVal RcodZona As String, ByVal RcodCorriere As String)
        Dim StrFieldSql, strInsert, strValueSql, StrSql As String
        Dim cmd As OleDbCommand
        Dim valori As New List(Of String)


        If RcodZona <> "" Then
            StrFieldSql = StrFieldSql & "RcodZona,"
            strValueSql = strValueSql & "?,"
            valori.Add(RcodZona)
        End If

        If RcodCorriere <> "" Then
            StrFieldSql = StrFieldSql & "RcodCorriere,"
            strValueSql = strValueSql & "?,"
            valori.Add(RcodCorriere)
        End If

        StrFieldSql = Mid(StrFieldSql, 1, Len(StrFieldSql) - 1)
        strValueSql = Mid(strValueSql, 1, Len(strValueSql) - 1)

        strInsert = "Insert into listinicorrieri (" & StrFieldSql & " ) values(" & strValueSql & ")"

        cmd = New OleDbCommand(strInsert, ConOledb)
        For Each valore As String In valori
            cmd.Parameters.AddWithValue("?", valore)
        Next
        Try
            cmd.ExecuteNonQuery()
        Catch Errore As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & " inserisciTraduzioneArticolo")
            Throw
        End Try
    End Sub

    Public Sub ChiudiConnessione()
        ConOledb.Close()
    End Sub

    ''' <summary>
    ''' Opens the shared connection using strConn when the object is created, so every method can
    ''' assume it is open until ChiudiConnessione.
    ''' </summary>
    Public Sub New()
        ConOledb.ConnectionString = strConn
        ConOledb.Open()
    End Sub
End Class
