' Manages polls in the MySQL sondaggi table, where each poll has a description, an insertion date
' and a vote count. CaricaLista shows every poll in a ListView, newest first. cerca loads one poll
' into the public fields, and Modifica and Inserisci write those fields back; Inserisci also
' returns the new key. Get_DT returns one poll as a DataTable, and Cancella deletes it. The
' connection is supplied by the constructor and must be open. Each reader is closed before the
' method returns, because a MySQL connection allows one open reader at a time.
Imports MySql.Data.MySqlClient 'IMPORTA ConnectioneMy

Public Class CLS_Sondaggi

    Public Descrizione As String
    Public DataInserimento As String
    Public Numvoti As Integer

    Dim myconnection As New MySqlConnection 'variabile delle classe 

    Public Sub CaricaLista(ByVal lst As ListView)

        'Resetta la listview
        lst.Columns.Clear() 'elimina le colonne
        ' The columns are rebuilt on every call, so the ListView needs no setup beforehand.
        lst.View = View.Details
        lst.Items.Clear()   'svuota i records


        'definizione delle colonne 
        lst.Columns.Add("CodSondaggio", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione", 220, HorizontalAlignment.Left)
        lst.Columns.Add("DataInserimento", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Numvoti", 100, HorizontalAlignment.Left)

        Dim strSql As String
        Dim myReader As MySqlDataReader
        Dim cmd As MySqlCommand
        Dim iMyList As ListViewItem
        Dim iMySubItem As ListViewItem.ListViewSubItem


        strSql = "SELECT * from sondaggi order by dataInserimento desc"

        'apertura connessione con At db 
        cmd = New MySqlCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strSql
        cmd.Connection = myconnection
        myReader = cmd.ExecuteReader()

        While myReader.Read

            ' The key fills the item itself, and the following subitems must be added in column
            ' order.
            iMyList = lst.Items.Add(myReader("CodSondaggio"))

            ' Concatenating with "" turns a null column into empty text.
            iMySubItem = iMyList.SubItems.Add(myReader("descrizione") & "")

            ' If reading the date throws, the error is ignored and no subitem is added. The vote
            ' count then takes the date's column for that row.
            Try
                iMySubItem = iMyList.SubItems.Add(myReader("DataInserimento") & "")
            Catch ex As Exception

            End Try

            iMySubItem = iMyList.SubItems.Add(myReader("Numvoti") & "")

        End While
        myReader.Close()

    End Sub

    'RESTITUISCE  UN DATATABLE 
    Function Get_DT(ByVal CodSondaggio As Long) As DataTable

        Dim dt As New DataTable

        ' The Long key is concatenated as digits. No match yields an empty table rather than
        ' Nothing.
        strsql = "SELECT * From sondaggi WHERE CodSondaggio=" & CodSondaggio
        Dim da As New MySqlDataAdapter(strsql, myconnection)

        da.Fill(dt)

        Return dt

    End Function

    Public Sub cerca(ByVal CodSondaggio As Long)
        Dim strSql As String
        Dim myReader As MySqlDataReader
        Dim cmd As MySqlCommand

        strSql = " select * from sondaggi where CodSondaggio = " & CodSondaggio

        cmd = New MySqlCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strSql
        cmd.Connection = myconnection
        myReader = cmd.ExecuteReader()
        ' One Read, so only the first matching row is used.
        myReader.Read()


        ' When no poll matches, the fields keep their previous values.
        If myReader.HasRows Then

            With myReader

                Descrizione = .Item("descrizione") & ""

                Try 'per non dare errori in assistenza
                    ' A null date becomes "". That empty string later makes CDate throw in
                    ' Modifica or Inserisci.
                    DataInserimento = .Item("DataInserimento") & ""

                Catch ex As Exception

                End Try


                ' IIf evaluates both branches. A null becomes 0; otherwise the value is converted
                ' implicitly to Integer.
                Numvoti = IIf(IsDBNull(.Item("Numvoti")), 0, .Item("Numvoti"))

            End With

        End If

        myReader.Close()

    End Sub
    Public Sub Modifica(ByVal CodSondaggio As Long)
        ' The key is concatenated, while the three values are bound in the order descrizione,
        ' date, votes, matching the SET list.
        strsql = "UPDATE sondaggi " & _
            "set descrizione=?,DataInserimento=?,Numvoti=? where CodSondaggio = " & CodSondaggio

        Dim mycmd1 As New MySqlCommand(strsql, myconnection)
        mycmd1.Parameters.Add("@descrizione", MySqlDbType.VarChar).Value = Descrizione
        ' CDate parses the string field using the current culture and throws on an empty or
        ' unreadable string.
        mycmd1.Parameters.Add("@DataInserimento", MySqlDbType.Date).Value = CDate(DataInserimento)
        mycmd1.Parameters.Add("@Numvoti", MySqlDbType.Int32).Value = Numvoti

        mycmd1.ExecuteNonQuery()

    End Sub

    Public Function Inserisci() As Integer

        strsql = "Insert INTO sondaggi(descrizione,DataInserimento,Numvoti) values(?,?,?)"

        Dim mycmd1 As New MySqlCommand(strsql, myconnection)
        mycmd1.Parameters.Add("@descrizione", MySqlDbType.VarChar).Value = Descrizione
        mycmd1.Parameters.Add("@DataInserimento", MySqlDbType.Date).Value = CDate(DataInserimento)
        mycmd1.Parameters.Add("@Numvoti", MySqlDbType.Int32).Value = Numvoti

        mycmd1.ExecuteNonQuery()

        ' @@IDENTITY returns the last auto-increment value generated on this connection. It must
        ' therefore run on the same connection straight after the insert.
        Dim mycmd As New MySqlCommand("SELECT@@IDENTITY", myconnection)

        Return CInt(mycmd.ExecuteScalar)

    End Function

    Public Sub Cancella(ByVal CodSondaggio As Long)
        strsql = "DELETE FROM sondaggi " & _
            "WHERE CodSondaggio = " & CodSondaggio

        Dim mycmd As New MySqlCommand(strsql, myconnection)
        ' Only the poll row is deleted; this class never touches the option rows in sondaggirighe.
        mycmd.ExecuteNonQuery()

    End Sub


    Sub New(ByVal Conn As MySqlConnection)
        'passaggio connessione da mdlocal
        myconnection = Conn
    End Sub

End Class
