' Stores, changes, deletes and reads rows of the Componenti table, each tied to a parent article
' through RcodArticolo, and fills a DataGridView with one article's components. Creating an
' instance opens its own OleDb connection, which every method uses and which stays open until
' ChiudiConnessione is called. Inserisci and Modifica write the values held in the public fields,
' while Cerca copies one row back into those same fields, so the fields are the state passed
' between calls.
Option Compare Text
Imports System.Data.OleDb

Public Class CLS_Componenti

    ''' <summary>
    ''' Opened in New and closed only by ChiudiConnessione; every command in the class runs on it.
    ''' </summary>
    Dim Conn As OleDbConnection   'Create a connection

    'Dichiarazione campi
    Public CodComponente As Integer
    ''' <summary>
    ''' Key of the parent article; CaricaDatagridRighe lists only the components whose RcodArticolo
    ''' matches.
    ''' </summary>
    Public RcodArticolo As Integer
    Public Quantita As Double
    Public UnitaMisura As String
    Public Descrizione As String

    Public Codice As String
    Public RcodArticoloComp As Integer


    'Inserimento
    Public Function Inserisci(ByVal _RcodArticolo As Integer) As Integer

        ' The argument overwrites the field, so the new row is filed under the article passed in,
        ' whatever the field held.
        RcodArticolo = _RcodArticolo

        strsql = "Insert INTO Componenti(Quantita,UnitaMisura,RcodArticolo,codice,Descrizione,RcodArticoloComp) " & _
                 " values(@Quantita,@UnitaMisura,@RcodArticolo,@codice,@Descrizione,@RcodArticoloComp)"

        Dim _command As New OleDbCommand(strsql, Conn)
        ' OleDb binds parameters by position, not by name, so these Add calls must keep the same
        ' order as the column list above.
        _command.Parameters.Add("@Quantita", OleDbType.Double).Value = Quantita
        _command.Parameters.Add("@UnitaMisura", OleDbType.VarChar).Value = UnitaMisura
        _command.Parameters.Add("@RcodArticolo", OleDbType.Integer).Value = RcodArticolo
        _command.Parameters.Add("@codice", OleDbType.VarChar).Value = Codice
        _command.Parameters.Add("@Descrizione", OleDbType.VarChar).Value = Descrizione
        _command.Parameters.Add("@RcodArticoloComp", OleDbType.VarChar).Value = RcodArticoloComp
        _command.ExecuteNonQuery()

        Dim comm As OleDbCommand
        ' @@IDENTITY belongs to the connection, so it has to run on Conn right after the insert to
        ' return the key just created.
        comm = New OleDbCommand("SELECT@@IDENTITY", Conn)
        Return CInt(comm.ExecuteScalar)

    End Function


    'Cancellazione
    Public Function Cancella(ByVal CodComponente As Integer) As String

        ' Removes the single component with that key; if no row matches, nothing changes.
        strsql = "DELETE FROM Componenti where CodComponente=" & CodComponente
        Dim _command As New OleDbCommand(strsql, Conn)

        _command.ExecuteNonQuery()
    End Function

    'Modifica
    Public Function Modifica(ByVal CodComponente As Integer) As String

        ' Every field is written, RcodArticolo included, so load the row with Cerca or set all
        ' fields first to keep the values not being changed.
        strsql = "UPDATE Componenti " & _
                 "set Quantita=@Quantita,UnitaMisura=@UnitaMisura, " & _
                 " RcodArticolo=@RcodArticolo,codice=@codice, Descrizione=@Descrizione,RcodArticoloComp =@RcodArticoloComp " & _
                 " WHERE CodComponente=" & CodComponente
        Dim _command As New OleDbCommand(strsql, Conn)
        ' Same positional binding as in Inserisci; the row is chosen by the key in the WHERE text,
        ' not by a parameter.
        _command.Parameters.Add("@Quantita", OleDbType.Double).Value = Quantita
        _command.Parameters.Add("@UnitaMisura", OleDbType.VarChar).Value = UnitaMisura
        _command.Parameters.Add("@RcodArticolo", OleDbType.Integer).Value = RcodArticolo
        _command.Parameters.Add("@codice", OleDbType.VarChar).Value = Codice
        _command.Parameters.Add("@Descrizione", OleDbType.VarChar).Value = Descrizione
        _command.Parameters.Add("@RcodArticoloComp", OleDbType.VarChar).Value = RcodArticoloComp

        _command.ExecuteNonQuery()


    End Function

    'Ricerca
    Public Sub Cerca(ByVal CodComponente As Integer)

        Dim _command As New OleDbCommand()
        Dim dr As OleDbDataReader  'legge i dati del database

        'CAMPI AGGIUNTI SOTTO
        Dim strsql As String = " SELECT * from Componenti WHERE CodComponente= " & CodComponente

        _command.CommandType = CommandType.Text
        _command.CommandText = strsql
        _command.Connection = Conn
        dr = _command.ExecuteReader


        ' Finally closes the reader even if a conversion fails, so Conn is free for the next
        ' command.
        Try
        ' When no row matches, the fields keep whatever values they held before.
        If dr.HasRows Then

            dr.Read()
            Me.CodComponente = dr("CodComponente") & ""
            ' A null quantity is read as 0.
            Me.Quantita = IIf(IsDBNull(dr("Quantita")), 0, dr("Quantita"))
            Me.UnitaMisura = dr("UnitaMisura") & ""
            Me.RcodArticolo = dr("RcodArticolo") & ""
            Me.Codice = dr("codice") & ""
            Me.Descrizione = dr("Descrizione") & ""

            Me.RcodArticoloComp = IIf(IsDBNull(dr("RcodArticoloComp")), 0, dr("RcodArticoloComp"))
        End If
        Finally
            dr.Close()
        End Try

    End Sub

    Sub CaricaDatagridRighe(ByVal _RcodArticolo As Long, ByVal DG As DataGridView)

        Dim RcodArticoloComponenti As Long
        Dim RigheCaricate As Integer

        RigheCaricate = DG.RowCount

        Dim _command As New OleDbCommand
        _command.CommandType = CommandType.Text


        ' The grid is emptied first, so it ends up showing only this article's components.
        DG.Rows.Clear()

        strsql = "SELECT * FROM Componenti  where RcodArticolo = " & _RcodArticolo

        _command.CommandText = strsql
        _command.Connection = Conn
        Dim _OleDbDataReader As OleDbDataReader = _command.ExecuteReader

        Dim _datatable As New DataTable

        'Carico in una datable tutta la tabella relativa al file Tabelle codice \ descrizione
        'In modo tale da fare una ricerca di tutti i tipi riga
        Dim _tiporighe As New CLS_TipologieRighe
        _datatable = _tiporighe.Get_DTtipologieRigheFull

        ' The helper's own connection is closed as soon as its table has been read.
        _tiporighe.ChiudiConnessione()


        If Not _OleDbDataReader.HasRows Then

            _OleDbDataReader.Close()

        Else


            ' Inizio Blocco riempimento Datagrid

            DG.Rows.Add(1)

            ' Each record is written into row i-1, the row added just before it; i then moves on
            ' by one.
            Dim i As Integer = 1

            While _OleDbDataReader.Read
                With _OleDbDataReader

                    DG.Rows.Add(1)

                    RcodArticoloComponenti = IIf(IsDBNull(_OleDbDataReader("Rcodarticolo")) = True, 0, _OleDbDataReader("Rcodarticolo"))


                    DG.Rows(i - 1).Cells("DG_CodComponente").Value = _OleDbDataReader("CodComponente")
                    DG.Rows(i - 1).Cells("DG_Codice").Value = _OleDbDataReader("Codice")
                    DG.Rows(i - 1).Cells("DG_Descrizione").Value = _OleDbDataReader("Descrizione") & ""
                    DG.Rows(i - 1).Cells("DG_UnitaMisura").Value = _OleDbDataReader("UnitaMisura")
                    DG.Rows(i - 1).Cells("DG_Quantita").Value = _OleDbDataReader("quantita")

                    DG.Rows(i - 1).Cells("DG_RcodArticoloComp").Value = _OleDbDataReader("RcodArticoloComp") 'CASAMENTO CON IL VALORE PADRE


                    i = i + 1
                End With
            End While

            ' The loop always leaves one spare row at the end. With two records: one row before
            ' the loop, then two and three rows inside it, rows 0 and 1 filled, i ends at 3, so
            ' row 2 is removed.
            DG.Rows.RemoveAt(DG.Rows(i - 1).Index)

            _OleDbDataReader.Close()
            ' Fine Blocco riempimento Datagrid

        End If
    End Sub

    ''' <summary>
    ''' The connection opens at construction, so creating an instance fails if the database cannot
    ''' be reached.
    ''' </summary>
    Sub New()
        Conn = New OleDbConnection
        Conn.ConnectionString = strConn
        Conn.Open()
    End Sub

    ''' <summary>
    ''' Call this when done with the instance; nothing else closes Conn.
    ''' </summary>
    Public Sub ChiudiConnessione()
        Conn.Close()
    End Sub


End Class
