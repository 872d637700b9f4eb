''' <summary>
''' Keeps warehouse records in the Magazzino table and seeds the stock table giacenze for them. It
''' works over an OleDb connection that the constructor opens from strConn unless Connetti is False,
''' and that ChiudiConnessione closes. The public fields carry one warehouse: CercaMagazzino fills
''' them, while InserisciMagazzino and Modifica build SQL literals from them, doubling single quotes
''' in the fields themselves. InserisciMagazzino returns the new code, and InserisciRigaGiacenze
''' takes a warehouse code and adds zero stock rows for it. The remaining methods list, count, find
''' the highest code or delete warehouses.
''' </summary>
Public Class CLS_Magazzino
    Private myconnection As OleDb.OleDbConnection
    Public Descrizione As String
    Public Localita As String
    Public Indirizzo As String
    Public Telefono As String
    Public NoteMagazzino As String


    ''' <summary>
    ''' Returns the highest codMagazzino, or 0 when the table is empty, because max() then yields a
    ''' null. The aggregate always gives one row, so Read before HasRows is enough.
    ''' </summary>
    Public Function RestituisciUltimoMagazzino() As Long
        Dim mycommand As OleDb.OleDbCommand
        Dim myreader As OleDb.OleDbDataReader

        mycommand = New OleDb.OleDbCommand()
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = "select max(codMagazzino) as numero from Magazzino "
        mycommand.Connection = myconnection
        myreader = mycommand.ExecuteReader
        myreader.Read()
        If myreader.HasRows Then

            RestituisciUltimoMagazzino = IIf(IsDBNull(myreader("Numero")), 0, myreader("Numero"))

        End If
        myreader.Close()

        ' Re-raises any error still recorded in the Err object, tagged with a source name; when
        ' none is recorded the method simply returns.
        If Err.Number = 0 Then

        Else
            Err.Raise(Err.Number, "cls_documenti.RestituisciUltimoMagazzino", Err.Description)
        End If

    End Function

    ''' <summary>
    ''' Adds a zero stock row for each article and tipologia pair. The LEFT JOIN keeps articles that
    ''' have no TipologieRighe row, and their null tipologia becomes 0. Article 7 with tipologie 2
    ''' and 3 gives rows (7,cod,0,2) and (7,cod,0,3); article 8 with none gives (8,cod,0,0).
    ''' </summary>
    Public Sub InserisciRigaGiacenze(ByVal codmagazzino As Integer)
        strsql = "SELECT Articoli.CodArticolo, TipologieRighe.RcodTipologia   FROM Articoli LEFT JOIN TipologieRighe ON Articoli.CodArticolo = TipologieRighe.Rcodarticolo "
        Dim tipologia As Integer
        Dim mycommand As New OleDb.OleDbCommand
        Dim myreadGIA As OleDb.OleDbDataReader
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = strsql
        mycommand.Connection = myconnection
        myreadGIA = mycommand.ExecuteReader

        ' The inserts go through a second connection because myconnection is occupied by the open
        ' reader until the loop ends.
        Dim Conngiacenze As New OleDb.OleDbConnection()
        Conngiacenze.ConnectionString = strConn
        Try
        Conngiacenze.Open()

        Dim cmd As OleDb.OleDbCommand
        Do While myreadGIA.Read
            tipologia = IIf(IsDBNull(myreadGIA("RcodTipologia")), 0, myreadGIA("RcodTipologia"))
            strsql = "insert into giacenze (RcodArticolo,RcodMagazzino,giacenza,RcodTipologia)  values(" & myreadGIA("CodArticolo") & "," & codmagazzino & "," & 0 & "," & tipologia & ")"
            cmd = New OleDb.OleDbCommand(strsql, Conngiacenze)
            cmd.ExecuteNonQuery()
        Loop
        Finally
        ' Both the extra connection and the reader are closed even when an insert fails; rows
        ' inserted before the failure remain.
        Conngiacenze.Close()
        myreadGIA.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the public fields from one warehouse. If no row matches, the fields keep their
    ''' previous values, and nulls come back as empty strings.
    ''' </summary>
    Public Sub CercaMagazzino(ByVal CodMagazzino As Long)
        Dim mycommand As OleDb.OleDbCommand
        Dim myreader As OleDb.OleDbDataReader
        Dim strsql As String = " select * from Magazzino where codMagazzino = " & CodMagazzino
        mycommand = New OleDb.OleDbCommand()
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = strsql
        mycommand.Connection = myconnection
        myreader = mycommand.ExecuteReader
        myreader.Read()
        If myreader.HasRows Then
            With myreader
                Descrizione = .Item("Descrizione") & ""
                Localita = .Item("Localita") & ""
                Telefono = .Item("Telefono") & ""
                NoteMagazzino = .Item("NoteMagazzino") & ""
                Indirizzo = .Item("Indirizzo") & ""
            End With
        End If
        myreader.Close()
        If Err.Number = 0 Then

        Else
            Err.Raise(Err.Number, "clsMagazzino.cercamagazzino", Err.Description)
        End If

    End Sub

    ''' <summary>
    ''' The code column has zero width, so it stays hidden but remains each item's Text. Localita is
    ''' loaded by CercaMagazzino but not shown in this list.
    ''' </summary>
    Public Sub CaricalistaMagazzino(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_Magazzino.ListaMagazzini
        lst.Columns.Add(My.Resources._CLS_Magazzino.Codice, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Magazzino.Descrizione, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Magazzino.Indirizzo, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Magazzino.Telefono, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Magazzino.NoteMagazzino, 100, HorizontalAlignment.Left)
        Dim mycommand As OleDb.OleDbCommand
        Dim myreader As OleDb.OleDbDataReader
        Dim myitem As ListViewItem
        Dim item As ListViewItem.ListViewSubItem
        Dim strsql As String = " select * from Magazzino"
        mycommand = New OleDb.OleDbCommand()
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = strsql
        mycommand.Connection = myconnection
        myreader = mycommand.ExecuteReader

        Do While myreader.Read
            myitem = lst.Items.Add(myreader("CodMagazzino"))
            item = myitem.SubItems.Add(myreader("Descrizione") & "")
            item = myitem.SubItems.Add(myreader("Indirizzo") & "")
            item = myitem.SubItems.Add(myreader("Telefono") & "")
            item = myitem.SubItems.Add(myreader("NoteMagazzino") & "")
        Loop
        myreader.Close()
        If Err.Number = 0 Then

        Else
            Err.Raise(Err.Number, "clsMagazzino.caricalistamagazzino", Err.Description)
        End If
    End Sub
    ''' <summary>
    ''' Descrizione is always inserted, and other columns only when non-empty. Descrizione Dell'Est
    ''' with Telefono 123 gives insert into Magazzino
    ''' (Descrizione,Telefono)values('Dell''Est','123'), and the fields keep the doubled quotes
    ''' after the call.
    ''' </summary>
    Public Function InserisciMagazzino() As Integer

        Dim mycommand As OleDb.OleDbCommand
        Dim cmd As OleDb.OleDbCommand
        Descrizione = Replace(Descrizione, "'", "''")
        Dim Campi As String = "Descrizione"
        Dim Valori As String = "'" & Descrizione & "'"
        If Indirizzo <> "" Then
            Indirizzo = Replace(Indirizzo, "'", "''")
            Campi = Campi & ",Indirizzo"
            Valori = Valori & ",'" & Indirizzo & "'"
        End If
        If Localita <> "" Then
            Localita = Replace(Localita, "'", "''")
            Campi = Campi & ",Localita"
            Valori = Valori & ",'" & Localita & "'"
        End If
        If Telefono <> "" Then
            Telefono = Replace(Telefono, "'", "''")
            Campi = Campi & ",Telefono"
            Valori = Valori & ",'" & Telefono & "'"
        End If
        If NoteMagazzino <> "" Then
            NoteMagazzino = Replace(NoteMagazzino, "'", "''")
            Campi = Campi & ",NoteMagazzino"
            Valori = Valori & ",'" & NoteMagazzino & "'"
        End If
        strsql = "insert into Magazzino (" & Campi & ")values(" & Valori & ")"
        cmd = New OleDb.OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()

        ' @@IDENTITY returns the last autonumber generated on this connection, so it must run on
        ' myconnection right after the insert. CInt throws if the value exceeds the Integer range.
        mycommand = New OleDb.OleDbCommand("SELECT@@IDENTITY", myconnection)
        Return CInt(mycommand.ExecuteScalar())


    End Function
    ''' <summary>
    ''' Rewrites all five columns of the given warehouse and sets empty fields to Null. Descrizione
    ''' "A" with only Telefono "1" gives SET
    ''' Descrizione='A',Indirizzo=Null,Localita=Null,Telefono='1',NoteMagazzino=Null.
    ''' </summary>
    Public Sub Modifica(ByVal codMagazzino As Long)
        Dim campo As String
        Dim cmd As OleDb.OleDbCommand
        Dim strsql1 As String = "update Magazzino SET "
        If Descrizione <> "" Then
            Descrizione = Replace(Descrizione, "'", "''")
            campo = "Descrizione"
            strsql1 = strsql1 & campo & "='" & Descrizione & "'"
        Else
            strsql1 = strsql1 & "Descrizione=Null"
        End If
        If Indirizzo <> "" Then
            Indirizzo = Replace(Indirizzo, "'", "''")
            campo = "Indirizzo"
            strsql1 = strsql1 & "," & campo & "='" & Indirizzo & "'"
        Else
            strsql1 = strsql1 & ",Indirizzo=Null"
        End If
        If Localita <> "" Then
            Localita = Replace(Localita, "'", "''")
            campo = "Localita"
            strsql1 = strsql1 & "," & campo & "='" & Localita & "'"
        Else
            strsql1 = strsql1 & ",Localita=Null"
        End If
        If Telefono <> "" Then
            Telefono = Replace(Telefono, "'", "''")
            campo = "Telefono"
            strsql1 = strsql1 & "," & campo & "='" & Telefono & "'"
        Else
            strsql1 = strsql1 & ",Telefono=Null"
        End If
        If NoteMagazzino <> "" Then
            NoteMagazzino = Replace(NoteMagazzino, "'", "''")
            campo = "NoteMagazzino"
            strsql1 = strsql1 & "," & campo & "='" & NoteMagazzino & "'"
        Else
            strsql1 = strsql1 & ",NoteMagazzino=Null"
        End If
        strsql = strsql1 & " where CodMagazzino = " & codMagazzino
        cmd = New OleDb.OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()
    End Sub

    Public Function NumeroMagazzini() As Long
        Dim mycommand As OleDb.OleDbCommand
        Dim myreader As OleDb.OleDbDataReader

        mycommand = New OleDb.OleDbCommand()
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = "select count(*) as Numero from Magazzino"
        mycommand.Connection = myconnection
        myreader = mycommand.ExecuteReader
        myreader.Read()
        If myreader.HasRows Then
            ' count(*) always returns one row. The & "" builds a string that is converted back to
            ' Long on assignment, so "3" becomes 3.
            NumeroMagazzini = myreader("Numero") & ""
        End If
        myreader.Close()

        If Err.Number = 0 Then

        Else
            Err.Raise(Err.Number, "cls_documenti.restiruiscinaszionita", Err.Description)
        End If

    End Function
    Public Sub CancellaMagazzino(ByVal CodMagazzino As Long)
        Dim cmd As OleDb.OleDbCommand
        strsql = "DELETE  FROM Magazzino WHERE CodMagazzino = " & CodMagazzino
        cmd = New OleDb.OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()
    End Sub


    ''' <summary>
    ''' With Connetti False the connection is created but left closed, and commands run by the other
    ''' methods throw until it is open.
    ''' </summary>
    Public Sub New(Optional ByVal Connetti As Boolean = True)
        myconnection = New OleDb.OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        If Connetti Then myconnection.Open()
    End Sub
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub


End Class
