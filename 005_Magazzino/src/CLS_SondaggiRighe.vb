' Manages the options of a poll in the MySQL sondaggirighe table; each option has its text, its
' vote count and its parent poll key RcodSondaggio. CaricaDatagridRighe fills a DataGridView that
' must already define the columns COL_codRigaSondaggio, COL_DescOpzione and COL_Voti. Inserisci
' and Modifica write the public fields, while Get_DT and Cancella work on one option by its row
' key. The MySQL connection comes from the constructor and must be open.
Imports MySql.Data.MySqlClient 'IMPORTA ConnectioneMy

Public Class CLS_SondaggiRighe

    Public DescOpzione As String
    Public Voti As Integer

    Public RcodSondaggio As Integer

    Dim myconnection As New MySqlConnection 'variabile delle classe 

    Public Sub CaricaDatagridRighe(ByVal RcodSondaggio As Long, ByVal DG As DataGridView)


        Dim myReader As MySqlDataReader
        Dim cmd As MySqlCommand
        Dim rc As Integer
        Dim i As Integer

        rc = DG.RowCount

        cmd = New MySqlCommand
        cmd.CommandType = CommandType.Text

        ' The grid is cleared before the query, so a poll without options leaves it empty.
        DG.Rows.Clear()

        strsql = "SELECT * FROM sondaggirighe " & _
        " where RcodSondaggio = " & RcodSondaggio

        cmd.CommandText = strsql
        cmd.Connection = myconnection

        myReader = cmd.ExecuteReader()

        ' The early exit still closes the reader, which keeps the connection usable for the next
        ' command.
        If myReader.HasRows = False Then
            myReader.Close()
            Exit Sub
        End If


        ' One spare row is added up front, and each record adds another while filling row i-1.
        ' With 2 records, 3 rows are added, rows 0 and 1 are filled, and i ends at 3.
        DG.Rows.Add(1)
        i = 1

        While myReader.Read
            With myReader
                DG.Rows.Add(1)
                DG.Rows(i - 1).Cells("COL_codRigaSondaggio").Value = .Item("CodRigaSondaggio")
                DG.Rows(i - 1).Cells("COL_DescOpzione").Value = .Item("DescOpzione")
                ' A null vote count shows as empty text.
                DG.Rows(i - 1).Cells("COL_Voti").Value = .Item("Voti") & ""

                i = i + 1
            End With
        End While


        ' This removes the leftover blank row at index i-1. In the example, that is row 2.
        DG.Rows.RemoveAt(DG.Rows(i - 1).Index)

        myReader.Close()

    End Sub

    'RESTITUISCE  UN DATATABLE 
    Function Get_DT(ByVal CodRigaSondaggio As Long) As DataTable

        Dim dt As New DataTable

        strsql = "SELECT * From sondaggirighe WHERE CodRigaSondaggio=" & CodRigaSondaggio
        Dim da As New MySqlDataAdapter(strsql, myconnection)

        da.Fill(dt)

        Return dt

    End Function


    ''' <summary>
    ''' RcodSondaggio comes from the public field, not from an argument, so the caller must set it
    ''' first or the option is reassigned to another poll.
    ''' </summary>
    Public Sub Modifica(ByVal CodRigaSondaggio As Long)
        strsql = "UPDATE sondaggirighe " & _
            "set DescOpzione=@DescOpzione,Voti=@Voti,RcodSondaggio=@RcodSondaggio where CodRigaSondaggio = " & CodRigaSondaggio

        Dim mycmd1 As New MySqlCommand(strsql, myconnection)
        mycmd1.Parameters.Add("@DescOpzione", MySqlDbType.VarChar).Value = DescOpzione
        mycmd1.Parameters.Add("@Voti", MySqlDbType.Int32).Value = Voti

        mycmd1.Parameters.Add("@RcodSondaggio", MySqlDbType.Int32).Value = RcodSondaggio

        Dim RowEffettate As Integer
        RowEffettate = mycmd1.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' Unlike Modifica, the parent poll key is taken from the argument, and the RcodSondaggio field
    ''' is ignored.
    ''' </summary>
    Public Function Inserisci(ByVal _RcodSondaggio As Int32) As Integer


        strsql = "Insert INTO sondaggirighe (DescOpzione,Voti,RcodSondaggio) values(@DescOpzione,@Voti,@RcodSondaggio)"

        Dim mycmd1 As New MySqlCommand(strsql, myconnection)
        With mycmd1
            .CommandType = CommandType.Text
            .Parameters.Add("@DescOpzione", MySqlDbType.VarChar).Value = DescOpzione
            .Parameters.Add("@Voti", MySqlDbType.Int32).Value = Voti
            .Parameters.Add("@RcodSondaggio", MySqlDbType.Int32).Value = _RcodSondaggio
            .Prepare()
        End With

        Dim RowEffettate As Integer
        RowEffettate = mycmd1.ExecuteNonQuery()

        ' This reads the key generated by the insert above; it relies on the same connection with
        ' no insert in between.
        Dim mycmd2 As New MySqlCommand("SELECT@@IDENTITY", myconnection)

        Return CInt(mycmd2.ExecuteScalar)

    End Function

    Public Sub Cancella(ByVal CodRigaSondaggio As Long)
        strsql = "DELETE  FROM sondaggirighe " & _
            "WHERE CodRigaSondaggio = " & CodRigaSondaggio

        Dim mycmd As New MySqlCommand(strsql, myconnection)

        ' Deletes a single option by its row key; the parent poll's Numvoti is left unchanged.
        mycmd.ExecuteNonQuery()
    End Sub

    Sub New(ByVal Conn As MySqlConnection)
        'passaggio connessione da mdlocal
        myconnection = Conn
    End Sub

End Class
