' Maintains rows of the ecom_eccedenzepeso table through one OleDb connection that the constructor
' opens and every method reuses until ChiudiConnessione closes it. The public string fields act as
' a single record buffer: CercaIntervalloKG fills them from the database, and Inserisci and
' Modifica read them back to build their statements. CaricaLista fills a ListView with every row
' joined to the zone and carrier tables, and Rimuovi deletes one row by its code.
Imports System.Data
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Math
Imports System.DirectoryServices

Public Class CLS_EccedenzaPeso

    ''' <summary>
    ''' Shared by every method, and each reader is closed before its method returns so the
    ''' connection is free for the next command.
    ''' </summary>
    Dim ConOledb As New OleDb.OleDbConnection

    Public OltrePesoTrasp As String

    Public OltrePesoTrasp2 As String

    Public RcodCorriere As String

    Public RcodZona As String

    Public Importo As String

    Public IntervalloPesoTrasp As String

    Public IntervalloPesoTrasp2 As String

    Public descCorriere As String

    ''' <summary>
    ''' Loads the row with the given code into the buffer fields. Because of the INNER JOINs, a row
    ''' whose zone or carrier has no match in zonecorrieri or Corrieri is not found. When nothing is
    ''' found the fields keep their previous values, and if several rows matched, the last one read
    ''' would win.
    ''' </summary>
    Public Sub CercaIntervalloKG(ByVal CodiceEccedenza As Long)

        Dim cmd As New OleDbCommand
        Dim lsItem As ListViewItem
        Dim lsItemx As ListViewItem
        Dim rdApp As OleDbDataReader
        Dim SubItemx As ListViewItem.ListViewSubItem
        Dim StrSql As String
        StrSql = "SELECT ecom_eccedenzepeso.*, zonecorrieri.CodiceZona, Corrieri.DescCOrriere  " & _
            "FROM (ecom_eccedenzepeso INNER JOIN zonecorrieri ON ecom_eccedenzepeso.RcodZona = zonecorrieri.CodiceZona) INNER JOIN Corrieri ON ecom_eccedenzepeso.RcodCorriere = Corrieri.CodCorriere " & _
            "where CodiceEccedenza=" & CodiceEccedenza
        cmd.CommandType = CommandType.Text
        cmd.CommandText = StrSql
        cmd.Connection = ConOledb
        rdApp = cmd.ExecuteReader()
        Do While rdApp.Read

            ' Appending "" turns a DBNull column into an empty string so it can be stored in a
            ' String field.
            OltrePesoTrasp = rdApp("OltrePesoTrasp") & ""
            OltrePesoTrasp2 = rdApp("OltrePesoTrasp2") & ""

            RcodCorriere = rdApp("RcodCorriere") & ""

            RcodZona = rdApp("RcodZona") & ""

            Importo = rdApp("Importo") & ""

            IntervalloPesoTrasp = rdApp("IntervalloPesoTrasp") & ""
            IntervalloPesoTrasp2 = rdApp("IntervalloPesoTrasp2") & ""
            descCorriere = rdApp("DescCOrriere") & ""

        Loop

        rdApp.Close()

    End Sub


    ''' <summary>
    ''' Inserts a row containing only the non-empty buffer fields, so empty ones are left out of the
    ''' statement entirely. Column names, ? placeholders and the valori list grow together, because
    ''' OleDb binds ? parameters by position and not by name. At least one field must be non-empty;
    ''' otherwise Len is 0, Mid gets a length of -1 and raises an error outside the Try.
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

        If OltrePesoTrasp <> "" Then
            StrFieldSql = StrFieldSql & "OltrePesoTrasp,"
            strValueSql = strValueSql & "?,"
            valori.Add(OltrePesoTrasp)
        End If

        If OltrePesoTrasp2 <> "" Then
            StrFieldSql = StrFieldSql & "OltrePesoTrasp2,"
            strValueSql = strValueSql & "?,"
            valori.Add(OltrePesoTrasp2)
        End If

        If Importo <> "" Then
            StrFieldSql = StrFieldSql & "Importo,"
            strValueSql = strValueSql & "?,"
            valori.Add(Importo)
        End If

        If IntervalloPesoTrasp <> "" Then
            StrFieldSql = StrFieldSql & "IntervalloPesoTrasp,"
            strValueSql = strValueSql & "?,"
            valori.Add(IntervalloPesoTrasp)
        End If

        If IntervalloPesoTrasp2 <> "" Then
            StrFieldSql = StrFieldSql & "IntervalloPesoTrasp2,"
            strValueSql = strValueSql & "?,"
            valori.Add(IntervalloPesoTrasp2)
        End If

        ' Drops the trailing comma: with only RcodCorriere and Importo set,
        ' "RcodCorriere,Importo," becomes "RcodCorriere,Importo" and "?,?," becomes "?,?".
        StrFieldSql = Mid(StrFieldSql, 1, Len(StrFieldSql) - 1)
        strValueSql = Mid(strValueSql, 1, Len(strValueSql) - 1)

        strInsert = "Insert into ecom_eccedenzepeso (" & StrFieldSql & " ) values(" & strValueSql & ")"

        cmd = New OleDbCommand(strInsert, ConOledb)
        For Each valore As String In valori
            cmd.Parameters.AddWithValue("?", valore)
        Next
        Try
            cmd.ExecuteNonQuery()
        Catch Errore As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & " Inserisci")
        End Try
    End Sub


    ''' <summary>
    ''' Overwrites all seven columns of the row with the given code, unlike Inserisci, which skips
    ''' empty fields; a Nothing field is written as an empty string. Parameters are added in exactly
    ''' the order of the SET clause, so reordering either list alone would put values into the wrong
    ''' columns. Errors are not caught here and reach the caller.
    ''' </summary>
    Public Sub Modifica(ByVal CodiceEccedenza As Long)
        Dim StrUpdate As String
        Dim cmd As OleDbCommand


        StrUpdate = StrUpdate & "RcodCorriere=?,"
        StrUpdate = StrUpdate & "RcodZona=?,"
        StrUpdate = StrUpdate & "OltrePesoTrasp=?,"
        StrUpdate = StrUpdate & "OltrePesoTrasp2=?,"
        StrUpdate = StrUpdate & "Importo=?,"
        StrUpdate = StrUpdate & "IntervalloPesoTrasp=?,"
        StrUpdate = StrUpdate & "IntervalloPesoTrasp2=?,"
        StrUpdate = Mid(StrUpdate, 1, Len(StrUpdate) - 1)
        Dim StrSql As String
        StrSql = "update ecom_eccedenzepeso set " & StrUpdate & " where CodiceEccedenza = " & CodiceEccedenza

        cmd = New OleDbCommand(StrSql, ConOledb)
        cmd.Parameters.AddWithValue("?", RcodCorriere & "")
        cmd.Parameters.AddWithValue("?", RcodZona & "")
        cmd.Parameters.AddWithValue("?", OltrePesoTrasp & "")
        cmd.Parameters.AddWithValue("?", OltrePesoTrasp2 & "")
        cmd.Parameters.AddWithValue("?", Importo & "")
        cmd.Parameters.AddWithValue("?", IntervalloPesoTrasp & "")
        cmd.Parameters.AddWithValue("?", IntervalloPesoTrasp2 & "")
        cmd.ExecuteNonQuery()
    End Sub


    ''' <summary>
    ''' Rebuilds the list from scratch with the columns Codice, Corriere and Zona. The items are
    ''' cleared first and each Add appends at the end, so x always equals the index of the item just
    ''' added, and the subitems land on the right row.
    ''' </summary>
    Public Sub CaricaLista(ByVal lst As ListView)
        Dim cmd As New OleDbCommand
        lst.Items.Clear()
        lst.Columns.Clear()

        lst.Columns.Add("Codice", 100, HorizontalAlignment.Left)

        lst.Columns.Add("Corriere", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Zona", 100, HorizontalAlignment.Left)
        Dim x As Integer
        Dim lsItem As ListViewItem
        Dim lsItemx As ListViewItem
        Dim rdApp As OleDbDataReader
        Dim SubItemx As ListViewItem.ListViewSubItem
        Dim StrSql As String
        StrSql = "SELECT ecom_eccedenzepeso.*, zonecorrieri.CodiceZona, Corrieri.DescCOrriere  " & _
            "FROM (ecom_eccedenzepeso INNER JOIN zonecorrieri ON ecom_eccedenzepeso.RcodZona = zonecorrieri.CodiceZona) INNER JOIN Corrieri ON ecom_eccedenzepeso.RcodCorriere = Corrieri.CodCorriere"

        cmd.CommandType = CommandType.Text
        cmd.CommandText = StrSql
        cmd.Connection = ConOledb
        rdApp = cmd.ExecuteReader()

        Do While rdApp.Read
            lst.Items.Add(rdApp("CodiceEccedenza") & "")


            lst.Items(x).SubItems.Add(rdApp("DescCOrriere") & "")

            lst.Items(x).SubItems.Add(rdApp("CodiceZona") & "")

            x = x + 1
        Loop

        rdApp.Close()
    End Sub


    ''' <summary>
    ''' Deletes by code through a bound parameter; a code with no matching row deletes nothing
    ''' without error, and any failure is only shown in a message box.
    ''' </summary>
    Public Sub Rimuovi(ByVal CodiceEccedenza As String)
        Dim strDelete As String
        Dim cmd As OleDbCommand
        strDelete = "Delete From ecom_eccedenzepeso where CodiceEccedenza=?"
        cmd = New OleDbCommand(strDelete, ConOledb)
        cmd.Parameters.AddWithValue("?", CodiceEccedenza)
        Try
            cmd.ExecuteNonQuery()
        Catch Errore As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione Tabella:")
        End Try
    End Sub

    Public Sub ChiudiConnessione()
        ConOledb.Close()
    End Sub

    ''' <summary>
    ''' Opens the shared connection immediately, so constructing the class fails if strConn cannot
    ''' be opened.
    ''' </summary>
    Public Sub New()
        ConOledb.ConnectionString = strConn
        ConOledb.Open()
    End Sub
End Class
