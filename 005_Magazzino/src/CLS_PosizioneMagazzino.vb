' Manages rows of the PosizioneMagazzino table through an OLE DB connection that each instance
' creates from strconn and opens by default. The Descrizione and NotePosizione fields hold one
' row: CercaPosizione loads them, and InserisciPosizionea and Modifica turn them into SQL.
' CaricaListaPosizioniMagazzino shows every row in a ListView, NumeroPosizioni counts the rows,
' Cancellaposizione deletes one row by code, and ChiudiConnessione closes the connection.
Imports System.Data.OleDb
Public Class CLS_PosizioneMagazzino
    Public Descrizione As String
    Public NotePosizione As String
    Private myconnection As OleDbConnection
    Public Sub CaricaListaPosizioniMagazzino(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        Dim sqlCarica As String
        Dim cmdCarica As OleDbCommand
        Dim RDcarica As OleDbDataReader
        Dim itmX As ListViewItem
        Dim subitmX As ListViewItem.ListViewSubItem

        ' The ListView is fully reset before each load so that repeated calls rebuild the same
        ' three columns instead of adding more.
        lst.View = View.Details
        lst.Items.Clear()
        lst.Columns.Clear()
        FRM.Text = "Lista Posizioni Magazzino"
        ' A zero-width column hides CodPosizioneMagazzino, which stays available as each item's
        ' Text.
        lst.Columns.Add("Codice", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Posizione", 120, HorizontalAlignment.Left)
        lst.Columns.Add("Note Posizione", 120, HorizontalAlignment.Left)
        sqlCarica = " select * from PosizioneMagazzino"
        cmdCarica = New OleDbCommand
        With cmdCarica
            .CommandType = CommandType.Text
            .CommandText = sqlCarica
            .Connection = myconnection
            RDcarica = .ExecuteReader()
            Do While RDcarica.Read
                ' Each row becomes one item: the code is the item text, and the description and
                ' note follow as subitems, with Null shown as "" via & "".
                itmX = lst.Items.Add(RDcarica("CodPosizioneMagazzino"))
                With itmX.SubItems
                    subitmX = .Add(RDcarica("Descrizione") & "")
                    subitmX = itmX.SubItems.Add(RDcarica("NotePosizione") & "")
                End With
            Loop
            RDcarica.Close()
            If Err.Number <> 0 Then
                Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
            Else

            End If
        End With


    End Sub
    ''' <summary>
    ''' Descrizione is always inserted, with its quotes doubled. NotePosizione is added as a second
    ''' column and value only when it is not empty or Nothing.
    ''' </summary>
    Public Sub InserisciPosizionea()
        Dim sqlCampi As String
        Dim sqlValues As String
        Dim DescrizioneSql As String = Replace(Descrizione, "'", "''")

        sqlCampi = "Descrizione"
        sqlValues = "'" & DescrizioneSql & "'"
        If NotePosizione <> "" Then
            Dim NoteSql As String = Replace(NotePosizione, "'", "''")

            sqlCampi = sqlCampi & ",NotePosizione"
            sqlValues = sqlValues & ",'" & NoteSql & "'"
        End If
        ' For example, Descrizione "A1" with no note yields: insert into PosizioneMagazzino
        ' (Descrizione)values('A1').
        strsql = "insert into PosizioneMagazzino (" & sqlCampi & ")values(" & sqlValues & ")"
        Dim cmd As New OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Both columns are always written, and empty text becomes Null. Calling this without first
    ''' loading the row through CercaPosizione clears any field left blank.
    ''' </summary>
    Public Sub Modifica(ByVal codposizione As Long)
        Dim sqlUpdate As String
        Dim Colonna As String
        Dim cmdUpdate As OleDbCommand
        sqlUpdate = "update PosizioneMagazzino SET "
        If Descrizione <> "" Then
            Dim DescrizioneSql As String = Replace(Descrizione, "'", "''")
            Colonna = "Descrizione"
            sqlUpdate = sqlUpdate & Colonna & "='" & DescrizioneSql & "'"
        Else
            sqlUpdate = sqlUpdate & "Descrizione=Null"
        End If
        If NotePosizione <> "" Then
            Dim NoteSql As String = Replace(NotePosizione, "'", "''")
            Colonna = "NotePosizione"
            sqlUpdate = sqlUpdate & "," & Colonna & "='" & NoteSql & "'"
        Else
            sqlUpdate = sqlUpdate & ",NotePosizione=Null"
        End If
        ' The row is picked by codposizione, and an unknown code updates nothing.
        strsql = sqlUpdate & " where CodPosizioneMagazzino = " & codposizione
        cmdUpdate = New OleDbCommand(strsql, myconnection)
        cmdUpdate.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' count(*) always yields one row. The value passes through a string before returning as Long,
    ''' and it stays 0 if no row is read.
    ''' </summary>
    Public Function NumeroPosizioni() As Long
        Dim sqlseleziona As String
        Dim cmdseleziona As OleDbCommand
        Dim RDseleziona As OleDbDataReader

        sqlseleziona = "select count(*) as Numero from PosizioneMagazzino"
        cmdseleziona = New OleDbCommand
        With cmdseleziona
            .CommandType = CommandType.Text
            .CommandText = sqlseleziona
            .Connection = myconnection
            RDseleziona = .ExecuteReader()
            RDseleziona.Read()
            If RDseleziona.HasRows = False Then
                'nessuna triga trovata
            Else
                'trovato righe
                NumeroPosizioni = RDseleziona("Numero") & ""
            End If
            RDseleziona.Close()
            If Err.Number <> 0 Then
                Err.Raise(Err.Number, "cls_documenti.restiruiscinaszionita", Err.Description)
            Else

            End If
        End With

    End Function

    ''' <summary>
    ''' Fills Descrizione and NotePosizione from the matching row. When no row matches, the previous
    ''' field values remain unchanged.
    ''' </summary>
    Public Sub CercaPosizione(ByVal CodPosizioneMagazzino As Long)
        Dim sqlseleziona As String
        Dim cmdseleziona As OleDbCommand
        Dim RDseleziona As OleDbDataReader

        sqlseleziona = "select* from PosizioneMagazzino where CodPosizioneMagazzino = " & CodPosizioneMagazzino
        cmdseleziona = New OleDbCommand
        With cmdseleziona
            .CommandType = CommandType.Text
            .CommandText = sqlseleziona
            .Connection = myconnection
            RDseleziona = .ExecuteReader()
            RDseleziona.Read()
            If RDseleziona.HasRows = False Then
                'nessuna triga trovata
                RDseleziona.Close()
            Else
                'trovato righe
                Descrizione = RDseleziona("Descrizione") & ""
                ' Null columns become "" because of the concatenation with "".
                NotePosizione = RDseleziona("NotePosizione") & ""
                RDseleziona.Close()
                If Err.Number <> 0 Then
                    Err.Raise(Err.Number, "cls_documenti.restiruiscinaszionita", Err.Description)
                Else
                End If
            End If
        End With

    End Sub
    Public Sub Cancellaposizione(ByVal Codposizione As Long)
        ' Removes the row by its key, using Jet/Access DELETE * syntax.
        strsql = "DELETE * FROM PosizioneMagazzino WHERE CodPosizioneMagazzino = " & Codposizione
        Dim cmd As New OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Passing Connetti False leaves the connection closed, and every query method of the class
    ''' runs on it.
    ''' </summary>
    Public Sub New(Optional ByVal Connetti As Boolean = True)
        myconnection = New OleDbConnection(strconn)
        myconnection.ConnectionString = strconn
        If Connetti Then
            myconnection.Open()

        End If
    End Sub
    ''' <summary>
    ''' Each instance owns its connection, so close it when the object is finished.
    ''' </summary>
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub


End Class
