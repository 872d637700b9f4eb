' Reads and writes rows of the Pedane table over an OLE DB connection that each instance owns. The
' public fields Descrizione, NotePedana, Prezzo and Giacenza hold one row: CercaPedana fills them
' from the database, while InserisciPedana and Modifica build their SQL from them. The constructor
' creates the connection from strconn and opens it by default, every query method runs on it, and
' ChiudiConnessione closes it. CaricaListaPedane fills a ListView with each Pedane row and the
' difference between its summed QuantitaRicevuta and QuantitaData from TestataVendita_Pedane.
Imports System.Data.OleDb
Public Class CLS_Pedane
    Public Descrizione As String
    Public NotePedana As String
    Public Prezzo As Double
    Public Giacenza As Double
    Private myconnection As OleDbConnection
    Public Sub CaricaListaPedane(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        Dim sqlCarica As String
        Dim cmdCarica As OleDbCommand
        Dim RDcarica As OleDbDataReader
        Dim itmX As ListViewItem
        Dim subitmX As ListViewItem.ListViewSubItem
        Dim SumRicevuta As Long
        Dim SumData As Long

        ' Clearing items and columns before adding them lets the same ListView be reloaded
        ' repeatedly without the columns piling up.
        lst.View = View.Details
        lst.Items.Clear()
        lst.Columns.Clear()
        FRM.Text = "Lista Pedane"
        ' A width of 0 hides the key column while CodPedana remains the item text, so callers can
        ' read the selected row's key from the item's Text.
        lst.Columns.Add("Codice", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Pedana", 150, HorizontalAlignment.Left)
        lst.Columns.Add("Rapporto (Qta ricevuta - Qta data)", 140, HorizontalAlignment.Left)
        ' The RIGHT JOIN keeps every Pedane row even when it has no TestataVendita_Pedane rows,
        ' and for those rows both sums come back Null. GROUP BY yields one row per pallet code.
        sqlCarica = " SELECT Pedane.CodPedana, Pedane.Descrizione, Sum(TestataVendita_Pedane.QuantitaRicevuta) AS SommaDiQuantitaRicevuta, Sum(TestataVendita_Pedane.QuantitaData) AS SommaDiQuantitaData " & _
" FROM TestataVendita_Pedane RIGHT JOIN Pedane ON TestataVendita_Pedane.RcodPedana = Pedane.CodPedana " & _
" GROUP BY Pedane.CodPedana, Pedane.Descrizione "
        cmdCarica = New OleDbCommand
        With cmdCarica
            .CommandType = CommandType.Text
            .CommandText = sqlCarica
            .Connection = myconnection
            RDcarica = .ExecuteReader()
            Do While RDcarica.Read
                itmX = lst.Items.Add(RDcarica("CodPedana"))
                With itmX.SubItems
                    subitmX = .Add(RDcarica("Descrizione") & "")
                    ' Null sums become 0, and assigning to a Long drops any fraction. For example,
                    ' received 12 and given 5 show 7, while a pallet with no movements shows 0.
                    SumRicevuta = IIf(IsDBNull(RDcarica("SommaDiQuantitaRicevuta")), 0, RDcarica("SommaDiQuantitaRicevuta"))
                    SumData = IIf(IsDBNull(RDcarica("SommaDiQuantitaData")), 0, RDcarica("SommaDiQuantitaData"))
                    subitmX = itmX.SubItems.Add(SumRicevuta - SumData)

                End With
            Loop
            RDcarica.Close()
            If Err.Number <> 0 Then
                Err.Raise(Err.Number, "cls_documenti.caricalistapdane", Err.Description)
            Else

            End If
        End With




    End Sub
    ''' <summary>
    ''' Builds the column list and the value list in step, so the Nth column always pairs with the
    ''' Nth value. Descrizione is always written, and the other fields are only written when they
    ''' are non-zero or non-empty.
    ''' </summary>
    Public Sub InserisciPedana()
        Dim sqlcolonne As String
        Dim sqlvalues As String
        ' Doubling single quotes keeps a description such as O'Neil inside the SQL string literal.
        Dim DescrizioneSql As String = Replace(Descrizione, "'", "''")

        sqlcolonne = "Descrizione"
        sqlvalues = "'" & DescrizioneSql & "'"
        If Giacenza <> 0 Then
            sqlcolonne = sqlcolonne & ",Giacenza"
            sqlvalues = sqlvalues & ",'" & Giacenza & "'"

        End If
        If Prezzo <> 0 Then
            sqlcolonne = sqlcolonne & ",Prezzo"
            sqlvalues = sqlvalues & ",'" & Prezzo & "'"

        End If
        ' In VB, comparing Nothing with "" gives True, so an unset note is skipped just like an
        ' empty one.
        If NotePedana <> "" Then
            Dim NoteSql As String = Replace(NotePedana, "'", "''")
            sqlcolonne = sqlcolonne & ",NotePedana"
            sqlvalues = sqlvalues & ",'" & NoteSql & "'"

        End If

        ' For example, Descrizione "Euro" with Giacenza 3 yields: insert into Pedane
        ' (Descrizione,Giacenza)values('Euro','3').
        strsql = "insert into Pedane (" & sqlcolonne & ")values(" & sqlvalues & ")"
        Dim cmd As New OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Unlike the insert, this writes every column. Empty text becomes Null, a zero Giacenza
    ''' becomes 0 and a zero Prezzo becomes Null, so the fields should be loaded with CercaPedana
    ''' before editing or the stored values are overwritten.
    ''' </summary>
    Public Sub Modifica(ByVal CodPedana As Long)
        Dim colonna As String
        Dim sqlUpdate As String
        Dim cmdUpdate As OleDbCommand
        ' Descrizione is always the first assignment, which is why only the later columns are
        ' prefixed with a comma.
        sqlUpdate = "update Pedane SET "
        If Descrizione <> "" Then
            Dim DescrizioneSql As String = Replace(Descrizione, "'", "''")

            colonna = "Descrizione"
            sqlUpdate = sqlUpdate & colonna & "='" & DescrizioneSql & "'"
        Else
            sqlUpdate = sqlUpdate & "Descrizione=Null"

        End If
        If Giacenza <> 0 Then
            colonna = "Giacenza"
            sqlUpdate = sqlUpdate & "," & colonna & "='" & Giacenza & "'"
        Else
            sqlUpdate = sqlUpdate & ",Giacenza=0"

        End If
        If Prezzo <> 0 Then
            colonna = "Prezzo"
            sqlUpdate = sqlUpdate & "," & colonna & "='" & Prezzo & "'"
        Else
            sqlUpdate = sqlUpdate & ",Prezzo=Null"

        End If
        If NotePedana <> "" Then
            Dim NoteSql As String = Replace(NotePedana, "'", "''")

            colonna = "NotePedana"
            sqlUpdate = sqlUpdate & "," & colonna & "='" & NoteSql & "'"

        Else
            sqlUpdate = sqlUpdate & ",NotePedana=Null"

        End If
        ' If CodPedana matches no row, the statement updates nothing and raises no error.
        strsql = sqlUpdate & " where CodPedana = " & CodPedana
        cmdUpdate = New OleDbCommand(strsql, myconnection)
        cmdUpdate.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' count(*) always returns one row. Its value is concatenated to a string and converted back to
    ''' Long on assignment, and the function returns 0 when no row is read.
    ''' </summary>
    Public Function NumeroPedane() As Long
        Dim sqlseleziona As String
        Dim cmdseleziona As OleDbCommand
        Dim RDseleziona As OleDbDataReader

        sqlseleziona = "select count(*) as Numero from Pedane"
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
                NumeroPedane = RDseleziona("Numero") & ""
            End If
            RDseleziona.Close()
            If Err.Number <> 0 Then
                Err.Raise(Err.Number, "cls_documenti.restiruiscinaszionita", Err.Description)
            Else

            End If
        End With

    End Function

    ''' <summary>
    ''' Loads one row into the public fields. If no row matches, the fields keep whatever values
    ''' they held before, so callers cannot rely on them being reset.
    ''' </summary>
    Public Sub CercaPedana(ByVal CodPedana As Long)
        Dim sqlseleziona As String
        Dim cmdseleziona As OleDbCommand
        Dim RDseleziona As OleDbDataReader

        sqlseleziona = "select * from Pedane where CodPedana = " & CodPedana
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
                ' OleDbDataReader falls back to a case-insensitive column lookup, so spellings
                ' like "GIacenza" still resolve. Null numbers become 0 and Null text becomes ""
                ' through the & "".
                Giacenza = IIf(IsDBNull(RDseleziona("Giacenza")), 0, RDseleziona("GIacenza"))
                Prezzo = IIf(IsDBNull(RDseleziona("prezzo")), 0, RDseleziona("prezzo"))
                NotePedana = RDseleziona("NOtepedana") & ""
                RDseleziona.Close()
                If Err.Number <> 0 Then
                    Err.Raise(Err.Number, "cls_documenti.restiruiscinaszionita", Err.Description)
                Else
                End If
            End If
        End With

    End Sub

    Public Sub CancellaPedana(ByVal CodPedana As Long)
        ' DELETE * is Jet/Access syntax. This statement does not touch TestataVendita_Pedane rows
        ' that point to the pallet.
        strsql = "DELETE * FROM Pedane WHERE CodPedana = " & CodPedana
        Dim cmd As New OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Passing Connetti False builds the connection without opening it, and every query method runs
    ''' on this connection.
    ''' </summary>
    Public Sub New(Optional ByVal Connetti As Boolean = True)
        myconnection = New OleDbConnection(strconn)
        myconnection.ConnectionString = strconn
        If Connetti Then
            myconnection.Open()

        End If
    End Sub
    ''' <summary>
    ''' Each instance holds its own connection, so call this when the object is no longer needed.
    ''' </summary>
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub


End Class
