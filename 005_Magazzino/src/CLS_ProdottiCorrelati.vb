' Reads and edits ProdottiCorrelati, which links an article (Rcodarticolo) to related articles
' (RcodArticoloCorrelato). Unlike the other classes, it uses a connection handed in by the caller
' and never opens or closes it. Set Rcodarticolo before CaricaListaProdottiCorrelati, and set both
' fields before Inserisci. CaricaListaArticoli lists all articles and paints red those linked to
' the given article, using the table from Get_DTArticoliCorrelati.
Imports System.Data.OleDb

Public Class CLS_ProdottiCorrelati

    Public Rcodarticolo As Long
    Public CodProdottoCorrelato As Long

    ''' <summary>
    ''' The New here is replaced by the connection passed to the constructor.
    ''' </summary>
    Private myconnection As New OleDbConnection

    Public Sub CaricaListaProdottiCorrelati(ByVal lst As ListView)


        lst.Columns.Clear()
        Dim SQLcarica As String
        Dim CMDcarica As OleDbCommand
        Dim RDcarica As OleDbDataReader
        Dim itmX As ListViewItem
        Dim suntmX As ListViewItem.ListViewSubItem

        lst.View = View.Details
        lst.Items.Clear()

        lst.Columns.Add("Codice", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione", 220, HorizontalAlignment.Left)

        ' The WHERE on a ProdottiCorrelati column drops articles without a link, so only articles
        ' related to Rcodarticolo are listed, and a pair stored twice appears twice.
        SQLcarica = "SELECT Articoli.CodArticolo, Articoli.Descrizione " & _
" FROM Articoli LEFT JOIN ProdottiCorrelati ON Articoli.CodArticolo =  ProdottiCorrelati.RcodArticoloCorrelato" & _
" WHERE ProdottiCorrelati.Rcodarticolo=" & Rcodarticolo

        CMDcarica = New OleDbCommand
        With CMDcarica

            .CommandType = CommandType.Text
            .CommandText = SQLcarica
            .Connection = myconnection


            RDcarica = .ExecuteReader()
            Do While RDcarica.Read

                itmX = lst.Items.Add(RDcarica("Codarticolo"))
                With itmX.SubItems
                    'con with ogni volta che inserisce immette un subitem specificato sulla linea itmX
                    suntmX = .Add(RDcarica("descrizione") & "")
                End With
            Loop


            RDcarica.Close()
        End With
    End Sub

    ''' <summary>
    ''' The parameter shadows the Rcodarticolo field, so the query uses the argument. Fill opens a
    ''' closed connection and leaves it in its prior state.
    ''' </summary>
    Public Function Get_DTArticoliCorrelati(ByVal Rcodarticolo As Long) As DataTable

        Dim DArticoliAssociati As New DataTable()
        Dim DAAssociati As OleDbDataAdapter
        'ottengo tutti gli articoli associati al prodotto
        strsql = "SELECT * From prodotticorrelati WHERE Rcodarticolo=" & Rcodarticolo
        DAAssociati = New OleDbDataAdapter(strsql, myconnection)
        DAAssociati.Fill(DArticoliAssociati)
        Return DArticoliAssociati
    End Function

    'carico la lista degli articoli implementando il colore della linea secondo gli articoli che sono correlati
    Public Sub CaricaListaArticoli(ByVal lst As ListView, ByVal RcodArticolo As Long)

        Dim SQLcarica As String
        Dim CMDcarica As OleDbCommand
        Dim RDcarica As OleDbDataReader
        Dim itmX As ListViewItem
        Dim suntmX As ListViewItem.ListViewSubItem
        Dim coloreriga As Color
        Dim y As Integer

        lst.Columns.Clear()
        lst.View = View.Details
        lst.Items.Clear()

        lst.Columns.Add("Codice", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione", 220, HorizontalAlignment.Left)

        SQLcarica = "SELECT Articoli.CodArticolo, Articoli.Descrizione FROM Articoli  Order by Articoli.Descrizione"

        Dim DArticolipdc As New DataTable
        'ottengo tutti gli articoli associati al prodotto
        DArticolipdc = Get_DTArticoliCorrelati(RcodArticolo)

        CMDcarica = New OleDbCommand


        With CMDcarica

            .CommandType = CommandType.Text
            .CommandText = SQLcarica
            .Connection = myconnection


            RDcarica = .ExecuteReader()
            Do While RDcarica.Read

                itmX = lst.Items.Add(RDcarica("Codarticolo"))


                With itmX.SubItems
                    'con with ogni volta che inserisce immette un subitem specificato sulla linea itmX
                    suntmX = .Add(RDcarica("descrizione") & "")
                End With

                'scandisco la tabella dei prodotti associati e se c'è correlazione coloro la linea altrimenti no
                For y = 0 To DArticolipdc.Rows.Count - 1

                    If DArticolipdc.Rows(y).Item("RcodArticoloCorrelato") = RDcarica("Codarticolo") Then
                        itmX.BackColor = Color.Red
                    End If

                Next
            Loop
            RDcarica.Close()
        End With
    End Sub


    Public Sub Inserisci()
        Dim cmd As OleDbCommand
        ' OLE DB matches ? placeholders by position, so the parameters must be added in the column
        ' order.
        strsql = "Insert INTO ProdottiCorrelati(Rcodarticolo,RcodArticoloCorrelato) values(?,?)"
        cmd = New OleDbCommand(strsql, myconnection)
        With cmd.Parameters
            .Add("", OleDbType.Double).Value = Rcodarticolo
            .Add("", OleDbType.Double).Value = CodProdottoCorrelato
        End With
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' With CodProdottiCorrelati 0 every link of the article is deleted; otherwise only that single
    ''' pair is removed.
    ''' </summary>
    Public Sub Cancella(ByVal Rcodarticolo As Long, Optional ByVal CodProdottiCorrelati As Long = 0)


        strsql = "DELETE * FROM ProdottiCorrelati WHERE Rcodarticolo = " & Rcodarticolo

        If CodProdottiCorrelati <> 0 Then
            strsql = strsql & "  AND RcodArticoloCorrelato = " & CodProdottiCorrelati
        End If
        Dim cmd As New OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()
    End Sub
    Sub New(ByVal Conn As OleDbConnection)
        myconnection = Conn
    End Sub
End Class
