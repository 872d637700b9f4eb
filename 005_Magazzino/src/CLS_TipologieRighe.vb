''' <summary>
''' Keeps the links between articles and tipologie in the TipologieRighe table and reads the
''' Tipologie lookup table. All of this runs through one OleDb connection that the constructor opens
''' at once and that stays open until ChiudiConnessione is called. Inserisci takes its values from
''' the two public fields, while the other methods take codes as arguments, so the fields must be
''' set before each insert. Queries are built by concatenating the codes into SQL text held in
''' strsql.
''' </summary>
Public Class CLS_TipologieRighe
    Public Rcodarticolo As Long
    Public RcodTipologia As Long
    ''' <summary>
    ''' Opened in New and shared by every command and adapter in the class; commands run on it need
    ''' it open, so ChiudiConnessione belongs after the last call.
    ''' </summary>
    Dim myconnection As OleDb.OleDbConnection

    Public Sub Cancella(ByVal RcodTipologia As Long, ByVal Rcodarticolo As Long)
        ' Removes only the link rows matching both codes; the parameters shadow the public fields
        ' of the same names, so the fields play no part here.
        strsql = "DELETE  FROM TipologieRighe WHERE RcodTipologia = " & RcodTipologia & " AND " & _
                 "Rcodarticolo = " & Rcodarticolo
        Dim mycommand As New OleDb.OleDbCommand(strsql, myconnection)
        mycommand.ExecuteNonQuery()
    End Sub

    Public Function Get_DTtipologie() As DataTable
        Dim mydatatable As New DataTable
        Dim mydataadapter As OleDb.OleDbDataAdapter

        strsql = "SELECT DescTipologia, CodTipologia FROM Tipologie ORDER BY descTipologia "

        mydataadapter = New OleDb.OleDbDataAdapter(strsql, myconnection)
        mydataadapter.Fill(mydatatable)

        Return mydatatable
    End Function

    Public Function Get_DTtipologieRighe() As DataTable
        Dim mydatatable As New DataTable
        Dim mydataadapter As OleDb.OleDbDataAdapter
        strsql = "SELECT  * FROM TipologieRighe  "

        mydataadapter = New OleDb.OleDbDataAdapter(strsql, myconnection)
        mydataadapter.Fill(mydatatable)
        Return mydatatable
    End Function

    Public Function Get_DTtipologieRigheFull() As DataTable
        Dim mydatatable As New DataTable
        Dim mydataadapter As OleDb.OleDbDataAdapter

        ' The inner join returns only links whose RcodTipologia exists in Tipologie; the three
        ' named columns come first, followed by every column of both tables.
        strsql = "SELECT TipologieRighe.Rcodarticolo, TipologieRighe.RcodTipologia, Tipologie.DescTipologia, *  FROM Tipologie INNER JOIN TipologieRighe ON Tipologie.CodTipologia = TipologieRighe.RcodTipologia "

        mydataadapter = New OleDb.OleDbDataAdapter(strsql, myconnection)
        mydataadapter.Fill(mydatatable)

        Return mydatatable
    End Function

    Public Sub CaricaComboTipologieUsatePerArticolo(ByVal Rcodarticolo As Long, ByVal CBB As DataGridViewComboBoxCell)
        Dim lstitem As ListViewItem
        Dim lstitemsub As ListViewItem.ListViewSubItem
        Dim mycommand As OleDb.OleDbCommand
        Dim myreader As OleDb.OleDbDataReader
        Dim strsql As String
        ' The cell's list is emptied first, so each call leaves only the descriptions linked to
        ' this article; a null description is added as an empty string through the concatenation
        ' with an empty string.
        CBB.Items.Clear()
        ' Carica solo le tipologie realmente usate per l'articolo ricevuto
        strsql = " select * from Tipologie order by DescTipologia"
        strsql = "SELECT Tipologie.DescTipologia, TipologieRighe.Rcodarticolo, Tipologie.CodTipologia FROM TipologieRighe INNER JOIN Tipologie ON TipologieRighe.RcodTipologia = Tipologie.CodTipologia  WHERE (((TipologieRighe.Rcodarticolo)=" & Rcodarticolo & "))"
        mycommand = New OleDb.OleDbCommand
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = strsql
        mycommand.Connection = myconnection
        myreader = mycommand.ExecuteReader
        Do While myreader.Read
            CBB.Items.Add(myreader!DescTipologia & "")
        Loop
        myreader.Close()

    End Sub

    Public Sub CaricaListviewTipologieUsatePerArticolo(ByVal Rcodarticolo As Long, ByVal lst As ListView)
        Dim lstitem As ListViewItem
        Dim lstitemsub As ListViewItem.ListViewSubItem
        Dim mycommand As OleDb.OleDbCommand
        Dim myreader As OleDb.OleDbDataReader
        Dim strsql As String
        lst.Items.Clear()
        ' Carica solo le tipologie realmente usate per l'articolo ricevuto
        strsql = "SELECT Tipologie.DescTipologia, TipologieRighe.Rcodarticolo, Tipologie.CodTipologia FROM TipologieRighe INNER JOIN Tipologie ON TipologieRighe.RcodTipologia = Tipologie.CodTipologia  WHERE (((TipologieRighe.Rcodarticolo)=" & Rcodarticolo & "))"
        mycommand = New OleDb.OleDbCommand
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = strsql
        mycommand.Connection = myconnection
        myreader = mycommand.ExecuteReader
        Do While myreader.Read
            ' Each row becomes one item whose text is the tipologia code, with the description as
            ' its first subitem.
            lstitem = lst.Items.Add(myreader!Codtipologia)
            lstitemsub = lstitem.SubItems.Add(myreader!DescTipologia & "")
        Loop
        myreader.Close()

    End Sub

    Public Sub Inserisci()
        Dim mycommand As OleDb.OleDbCommand
        Dim campi As String
        campi = "Rcodarticolo"

        Dim valori As String
        valori = "" & Rcodarticolo & ""
        ' A zero tipologia leaves RcodTipologia out of the column list. For example Rcodarticolo
        ' 15 and RcodTipologia 3 give insert into TipologieRighe
        ' (Rcodarticolo,RcodTipologia)values(15,'3'), while 15 and 0 give insert into
        ' TipologieRighe (Rcodarticolo)values(15).
        If RcodTipologia <> 0 Then
            campi = campi & ",RcodTipologia"
            valori = valori & ",'" & RcodTipologia & "'"
        End If

        strsql = "insert into TipologieRighe (" & campi & ")" & _
                 "values(" & valori & ")"
        mycommand = New OleDb.OleDbCommand(strsql, myconnection)
        mycommand.ExecuteNonQuery()
    End Sub


    Public Sub New()
        myconnection = New OleDb.OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        myconnection.Open()
    End Sub

    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub

End Class
