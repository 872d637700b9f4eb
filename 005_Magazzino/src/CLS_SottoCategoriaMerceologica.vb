' Manages rows of the SottoCategoria_Merc table through one OleDb connection, which the
' constructor builds from strConn and opens unless Connetti is False. Each public method builds
' SQL text, runs it on that shared connection, and then fills a ListView, returns a row count, or
' inserts, updates or deletes a row. Callers set the two public fields before
' InserisciSottoCategoriaMerceologica or Modifica, and end with ChiudiConnessione.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Math
Imports System.Convert


Public Class CLS_SottoCategoriaMerceologica
    Public Descrizione_SottoCategoria As String
    Public NoteSottoCategoria As String
    ''' <summary>
    ''' Shared by every query method; opened only in New and closed only by ChiudiConnessione.
    ''' </summary>
    Dim myconnection As OleDbConnection


    Public Sub CaricaListaSottoCategoriaMerceologica(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        Dim cmd As OleDbCommand
        Dim rec As OleDbDataReader
        Dim it As ListViewItem
        Dim SottoIt As ListViewItem.ListViewSubItem
        Dim strsql As String

        lst.View = View.Details
        lst.Columns.Clear()

        FRM.Text = "Lista Sotto-Categoria Merceologica"
        ' The code column has width 0, so the key stays hidden while remaining the item text for
        ' later lookup.
        lst.Columns.Add("Codice", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Note Sotto Categoria", 100, HorizontalAlignment.Left)

        strsql = " select * from SottoCategoria_Merc"

        cmd = New OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        rec = cmd.ExecuteReader()

        Do While rec.Read
            it = lst.Items.Add(rec("Codice_SottoCategoria"))

            ' Concatenating with "" makes a Null field appear as an empty subitem.
            SottoIt = it.SubItems.Add(rec("Descrizione_SottoCategoria") & "")
            SottoIt = it.SubItems.Add(rec("NoteSottoCategoria") & "")
        Loop

        rec.Close()

        ' Re-raises any pending VB error with this routine's name as its source.
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, _
                    "clscaSottotegoriamerceolgoiga.caricalistaSottocategoria", _
                    Err.Description)
        End If
    End Sub

    Public Sub InserisciSottoCategoriaMerceologica()
        Dim cmd As OleDbCommand
        Dim condizione As String


        ' Doubling quotes keeps a value like O'Neil inside the SQL literal; the escaped text is
        ' stored back in the public field.
        Descrizione_SottoCategoria = Replace(Descrizione_SottoCategoria, "'", "''")


        condizione = "Descrizione_SottoCategoria"

        Dim valore As String
        valore = "'" & Descrizione_SottoCategoria & "'"

        ' Notes are listed only when non-empty, so with description Viti and no notes the
        ' statement is insert into SottoCategoria_Merc (Descrizione_SottoCategoria)values('Viti').
        If NoteSottoCategoria <> "" Then
            NoteSottoCategoria = Replace(NoteSottoCategoria, "'", "''")

            condizione = condizione & ",NoteSottoCategoria"
            valore = valore + ",'" & NoteSottoCategoria & "'"
        End If

        strsql = "insert into SottoCategoria_Merc (" & condizione & ")values(" & valore & ")"

        cmd = New OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()

    End Sub

    Public Sub Modifica(ByVal Codice_SottoCategoria As Long)
        ' *******************************************************************
        'modifico il corrente
        ' *******************************************************************

        Dim cmd As OleDbCommand
        Dim condizione As String
        ' Both columns are always written, so an empty field sets that column to Null rather than
        ' keeping its stored value.
        strsql = "update SottoCategoria_Merc SET "
        If Descrizione_SottoCategoria <> "" Then
            Descrizione_SottoCategoria = Replace(Descrizione_SottoCategoria, "'", "''")
            condizione = "Descrizione_Sottocategoria"
            strsql = strsql + condizione & "='" & Descrizione_SottoCategoria & "'"
        Else
            strsql = strsql + "Descrizione_Sottocategoria=Null"
        End If


        If NoteSottoCategoria <> "" Then
            NoteSottoCategoria = Replace(NoteSottoCategoria, "'", "''")
            condizione = "NoteSottoCategoria"
            strsql = strsql + "," & condizione & "='" & NoteSottoCategoria & "'"
        Else
            strsql = strsql + ",NoteSottoCategoria=Null"
        End If

        ' The code is appended unquoted, so 12 gives where Codice_SottoCategoria = 12.
        strsql = strsql + " where Codice_SottoCategoria = " & Codice_SottoCategoria

        cmd = New OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()

    End Sub

    Public Function NumeroCategoriaMerceologica() As Long
        Dim cmd As OleDbCommand
        Dim Rec As OleDbDataReader
        Dim Numero As Long
        cmd = New OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select count(*) as Numero from SottoCategoria_Merc"
        cmd.Connection = myconnection
        Rec = cmd.ExecuteReader()
        Rec.Read()

        ' count(*) yields one row, so Numero is normally set; otherwise it stays 0.
        If Rec.HasRows Then
            Numero = Rec("Numero") & ""
        End If
        Rec.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, _
                    "clsncaSottotegoriamerceologica.numerocSottoategorei", _
                    Err.Description)
        End If

        Return Numero

    End Function


    Public Sub CancellaCategoriaMerceologica(ByVal Codice_SottoCategoria As Long)
        Dim cmd As OleDbCommand

        ' DELETE * is the Access SQL form; at most the rows with this code are removed.
        strsql = "DELETE * FROM SottoCategoria_Merc WHERE Codice_SottoCategoria = " & Codice_SottoCategoria

        cmd = New OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()


    End Sub

    Public Sub New(Optional ByVal Connetti As Boolean = True)
        'apro la connessione verso il database condiviso
        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        ' With Connetti False the connection is created but left closed.
        If Connetti Then myconnection.Open()
    End Sub

    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub


End Class
