''' <summary>
''' Holds one bank's details in public string fields and moves them to and from the Banche table
''' over a single OleDb connection built in the constructor. CercaBanca fills the fields from the
''' row with a given code. InserisciBanca and ModificaBanca build their SQL text from the current
''' field values, so the fields must be set before either is called. CaricaListaBanche fills a
''' ListView with every row, and CancellaBanca deletes one row by code. The connection must be open
''' for any of these calls and stays open until ChiudiConnessione.
''' </summary>
Public Class ClS_Banche
    ''' <summary>
    ''' Created in New and used by every command in the class; only ChiudiConnessione closes it.
    ''' </summary>
    Private myconnection As OleDb.OleDbConnection
    ''' <summary>
    ''' An empty string means "no value": InserisciBanca leaves empty fields out of its column list,
    ''' ModificaBanca writes Null for them, and CercaBanca turns database Null back into "".
    ''' </summary>
    Public Descrizione, Indirizzo, Citta, Cab, Abi, Provincia As String

    Sub InserisciBanca()

        'Inserisco le banche all'interno della tabella con l'oggetto Replace 
        'riconosco l'apice e risolvo cambiando '
        Dim strDescrizione As String = Replace(Descrizione, "'", "''")

        'Implemento la query dando per scontata la presenza della sola Descrizione
        Dim strcampi As String = "Descrizione"
        ' Descrizione is always inserted, even when empty, in which case its value is ''. Doubling
        ' the apostrophe keeps it inside the SQL literal, so Banca d'Italia becomes 'Banca
        ' d''Italia'.
        Dim strValori As String = "'" & strDescrizione & "'"

        'se il campo indirizzo non è vuoto gli concatena la stringa 
        If Not Indirizzo = "" Then
            'Inserisco le banche all'interno della tabella con l'oggetto Replace 
            'riconosco l'apice e risolvo cambiando '
            Dim strIndirizzo As String = Replace(Indirizzo, "'", "''")
            ' The column list and the value list grow in step, so the nth column always pairs with
            ' the nth value. With only Citta set to Milano, they become Descrizione,Citta and
            ' 'X','Milano'.
            strcampi = strcampi & ",Indirizzo"
            strValori = strValori & ",'" & strIndirizzo & "'"
        End If
        If Not Citta = "" Then
            Dim strCitta As String = Replace(Citta, "'", "''")
            strcampi = strcampi & ",Citta"
            strValori = strValori & ",'" & strCitta & "'"
        End If

        If Not Provincia = "" Then
            Dim strProvincia As String = Replace(Provincia, "'", "''")
            strcampi = strcampi & ",Provincia"
            strValori = strValori & ",'" & strProvincia & "'"
        End If
        If Not Cab = "" Then
            Dim strCab As String = Replace(Cab, "'", "''")
            strcampi = strcampi & ",Cab"
            strValori = strValori & ",'" & strCab & "'"
        End If
        If Not Abi = "" Then
            Dim strAbi As String = Replace(Abi, "'", "''")
            strcampi = strcampi & ",Abi"
            strValori = strValori & ",'" & strAbi & "'"
        End If

        'infine compilo la query
        strsql = "insert into banche (" & strcampi & ")values(" & strValori & ")"


        ' ExecuteNonQuery needs myconnection to be open, otherwise it throws.
        Dim mycommand = New OleDb.OleDbCommand(strsql, myconnection)
        mycommand.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' Rebuilds both the columns and the rows each time, so calling it again refreshes the list
    ''' instead of adding to it. It also sets the caption of FRM.
    ''' </summary>
    Sub CaricaListaBanche(ByVal lst As ListView, ByVal FRM As Form)
        Dim mycommand As New OleDb.OleDbCommand
        Dim mydatareader As OleDb.OleDbDataReader

        With lst
            'setto a details la proprietà view
            .View = View.Details
            'cancello solo le colonne 
            .Columns.Clear()
            'cancello gli item della listview
            .Items.Clear()
            'carico l'intestazione del form 

            FRM.Text = My.Resources._ClS_Banche.ListaBanche
            'carico le colonne dell'elenco 
            .Columns.Add(My.Resources._FRM_Banche.CodBanca, 0, HorizontalAlignment.Left)
            .Columns.Add(My.Resources._FRM_Banche.NomedellaBanca, 130, HorizontalAlignment.Left)
            .Columns.Add(My.Resources._FRM_Banche.Indirizzo, 130, HorizontalAlignment.Left)
            .Columns.Add(My.Resources._FRM_Banche.Citta, 80, HorizontalAlignment.Left)
            .Columns.Add(My.Resources._FRM_Banche.Provincia, 80, HorizontalAlignment.Left)
            .Columns.Add(My.Resources._FRM_Banche.CPointAPointBPoint, 70, HorizontalAlignment.Left)
            .Columns.Add(My.Resources._FRM_Banche.APointBPointIPoint, 70, HorizontalAlignment.Left)
        End With
        With mycommand
            .CommandType = CommandType.Text
            .CommandText = "select * from Banche"
            .Connection = myconnection

        End With
        ' The reader keeps the shared connection busy until it is closed.
        mydatareader = mycommand.ExecuteReader
        'ciclo di lettura che legge i valori della tabella 
        While mydatareader.Read

            'carico le righe nella LISTVIEW
            With lst.Items.Add(mydatareader("CodBanca"))

                'per la descrizione della banca sapendo gli item della listview 
                .SubItems.Add(mydatareader("Descrizione") & "")
                .SubItems.Add(mydatareader("indirizzo") & "")
                .SubItems.Add(mydatareader("Citta") & "")
                .SubItems.Add(mydatareader("Provincia") & "")
                .SubItems.Add(mydatareader("cab") & "")
                .SubItems.Add(mydatareader("abi") & "")

            End With
        End While
        ' Closing the reader frees the connection for the next command.
        mydatareader.Close()
        ' A nonzero Err.Number is raised again with this method's name as the source.
        With Err()
            If Not .Number = 0 Then
                .Raise(.Number, "cbanche.Caricalistabanche", .Description)

            Else


            End If
        End With
    End Sub
    Sub CercaBanca(ByVal CodBanca As Long)
        Dim mycommand As New OleDb.OleDbCommand
        Dim mydatareader As OleDb.OleDbDataReader

        'prima imposto il tipo di comando
        mycommand.CommandType = CommandType.Text
        'compongo la query
        strsql = "Select * from banche " & _
                    " where codBanca = " & CodBanca

        mycommand.CommandText = strsql

        mycommand.Connection = myconnection
        'il datareader serve per leggere gli elementi della tabella
        mydatareader = mycommand.ExecuteReader
        ' Read moves to the first row, if there is one.
        mydatareader.Read()
        ' When no row matches, the fields keep their previous values, so a failed search looks the
        ' same as the last successful one.
        If Not mydatareader.HasRows Then
            mydatareader.Close()
        Else
            With mydatareader
                Descrizione = mydatareader("descrizione") & ""
                Citta = .Item("Citta") & ""
                Indirizzo = .Item("Indirizzo") & ""
                Provincia = .Item("Provincia") & ""
                Cab = .Item("Cab") & ""
                Abi = .Item("abi") & ""
                .Close()
            End With
            'gestione degli errori  
            With Err()
                If Not .Number = 0 Then
                    .Raise(.Number, "cbanche.cercabanca", .Description)


                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' Rewrites every column, and any field left empty becomes Null. Call CercaBanca first, or fill
    ''' every field, so that unchanged columns are not cleared.
    ''' </summary>
    Sub ModificaBanca(ByVal CodBanca As Long)
        Dim mycommand As OleDb.OleDbCommand
        Dim strCampo As String
        Dim strupdate As String
        strupdate = "update Banche SET "
        If Not Descrizione = "" Then
            Dim strDescrizione As String = Replace(Descrizione, "'", "''")
            strCampo = "Descrizione"
            strupdate = strupdate & strCampo & "='" & strDescrizione & "'"
        Else
            ' Descrizione is handled first without a leading comma; every later column starts with
            ' one.
            strupdate = strupdate & "Descrizione=Null"
        End If

        If Not Citta = "" Then
            Dim strCitta As String = Replace(Citta, "'", "''")
            strCampo = "Citta"
            strupdate = strupdate & "," & strCampo & "='" & strCitta & "'"
        Else
            strupdate = strupdate & ",Citta=Null"
        End If

        If Not Indirizzo = "" Then
            Dim strIndirizzo As String = Replace(Indirizzo, "'", "''")
            strCampo = "Indirizzo"
            strupdate = strupdate & "," & strCampo & "='" & strIndirizzo & "'"
        Else
            strupdate = strupdate & ",Indirizzo=Null"
        End If

        If Not Provincia = "" Then
            Dim strProvincia As String = Replace(Provincia, "'", "''")
            strCampo = "Provincia"
            strupdate = strupdate & "," & strCampo & "='" & strProvincia & "'"
        Else
            strupdate = strupdate & ",Provincia=Null"

        End If

        If Not Cab = "" Then
            Dim strCab As String = Replace(Cab, "'", "''")
            strCampo = "Cab"
            strupdate = strupdate & "," & strCampo & "='" & strCab & "'"
        Else
            strupdate = strupdate & ",Cab=Null"

        End If

        If Not Abi = "" Then
            Dim strAbi As String = Replace(Abi, "'", "''")
            strCampo = "Abi"
            strupdate = strupdate & "," & strCampo & "='" & strAbi & "'"
        Else
            strupdate = strupdate & ",Abi=Null"

        End If
        ' CodBanca is a Long, so it goes into the WHERE clause without quotes.
        strsql = strupdate & " where COdBanca = " & CodBanca

        mycommand = New OleDb.OleDbCommand(strsql, myconnection)
        mycommand.ExecuteNonQuery()
    End Sub
    Sub CancellaBanca(ByVal CodBanca As Long)

        Dim mycommand As OleDb.OleDbCommand
        ' If no row has this code, nothing is deleted and no error is raised.
        strsql = "DELETE * FROM Banche WHERE COdBanca = " & CodBanca
        mycommand = New OleDb.OleDbCommand(strsql, myconnection)
        mycommand.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' With Connetti set to False, the connection is built but left closed.
    ''' </summary>
    Public Sub New(Optional ByVal Connetti As Boolean = True)

        myconnection = New OleDb.OleDbConnection(strConn)

        myconnection.ConnectionString = strConn
        If Connetti Then
            myconnection.Open()
        End If


    End Sub

    ''' <summary>
    ''' Ends the use of this instance; the data methods need the connection open again before they
    ''' can run.
    ''' </summary>
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub
End Class
