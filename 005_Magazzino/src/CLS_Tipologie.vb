' Reads and maintains Tipologie rows (code and description) on a connection opened by the
' constructor and closed by ChiudiConnessione. DescTipologia is the shared record buffer: Cerca
' fills it, and Inserisci and Modifica write it out. Values are embedded in the SQL text with
' single quotes doubled rather than bound as parameters. Cancella also deletes the matching
' TipologieRighe and Giacenze rows.
Imports System.Data.OleDb
Public Class CLS_Tipologie

#Region "VAriabili Private"
    Private myconnection As OleDbConnection
#End Region
#Region "Variabili Public"

    Public DescTipologia As String
#End Region

#Region "CRUD"

    ''' <summary>
    ''' Read is called before HasRows is checked. When no row matches, DescTipologia keeps its
    ''' previous value.
    ''' </summary>
    Public Sub Cerca(ByVal CodTipologia As Long)
        Dim mycommand As OleDbCommand
        Dim myReader As OleDbDataReader
        Dim strsql As String

        strsql = " select * from Tipologie where CodTipologia = " & CodTipologia
        mycommand = New OleDbCommand()
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = strsql
        mycommand.Connection = myconnection
        myReader = mycommand.ExecuteReader()
        myReader.Read()
        If myReader.HasRows = True Then
            With myReader
                DescTipologia = .Item("DescTipologia") & ""
            End With
        End If
        myReader.Close()

        ' A nonzero Err number is raised again with a fixed source name.
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "clsQualifica.cercaQualifica", Err.Description)
        Else
        End If

    End Sub


    ''' <summary>
    ''' Clears only the items and leaves the columns as they are, so the caller supplies the
    ''' columns. Caricalista builds them itself. Rows are sorted by description.
    ''' </summary>
    Public Sub CaricaListaNoForm(ByVal lst As ListView)
        Dim mycommand As OleDbCommand
        Dim myReader As OleDbDataReader
        Dim strsql As String
        Dim newitem As ListViewItem
        Dim newsubitem As ListViewItem.ListViewSubItem
        lst.Items.Clear()

        strsql = " select * from Tipologie order by DescTipologia"
        mycommand = New OleDbCommand()
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = strsql
        mycommand.Connection = myconnection
        myReader = mycommand.ExecuteReader()
        While myReader.Read()
            newitem = lst.Items.Add(myReader("CodTipologia"))
            newsubitem = newitem.SubItems.Add(myReader("DescTipologia") & "")
        End While
        myReader.Close()

    End Sub
    ''' <summary>
    ''' The zero-width Codice column hides the code, which remains each item's Text.
    ''' </summary>
    Public Sub Caricalista(ByVal lst As System.Windows.Forms.ListView, ByVal FRM As System.Windows.Forms.Form)
        Dim mycommand As OleDbCommand
        Dim myReader As OleDbDataReader
        Dim strsql As String
        Dim newitem As ListViewItem
        Dim newsubitem As ListViewItem.ListViewSubItem

        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = "Lista  Tipologie"

        lst.Items.Clear()
        lst.Columns.Add("Codice", 0, HorizontalAlignment.Left)
        lst.Columns.Add("DescTipologia", 140, HorizontalAlignment.Left)


        strsql = " select * from Tipologie order by DescTipologia"
        mycommand = New OleDbCommand()
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = strsql
        mycommand.Connection = myconnection
        myReader = mycommand.ExecuteReader()
        While myReader.Read()
            newitem = lst.Items.Add(myReader("CodTipologia"))
            newsubitem = newitem.SubItems.Add(myReader("DescTipologia") & "")
        End While
        myReader.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "clsQualifica.caricalistaQualifica", Err.Description)
        Else

        End If

    End Sub

    Public Sub Inserisci()
        ' Doubling quotes keeps the description valid inside the SQL literal, so O'Brien becomes
        ' 'O''Brien'. The doubled text is written back into DescTipologia.
        DescTipologia = Replace(DescTipologia, "'", "''")
        Dim f1 As String = "DescTipologia"
        Dim v1 As String = "'" & DescTipologia & "'"

        Dim comm As OleDbCommand
        strsql = "insert into Tipologie (" & f1 & ")values(" & v1 & ")"
        comm = New OleDbCommand(strsql, myconnection)
        comm.ExecuteNonQuery()

    End Sub


    ''' <summary>
    ''' An empty description sets the column to Null instead of leaving it unchanged. A non-empty
    ''' one is quote-doubled in the field itself, as in Inserisci.
    ''' </summary>
    Public Sub Modifica(ByVal CodTipologia As Long)

        Dim comm As OleDbCommand
        Dim f1 As String
        strsql = "update Tipologie SET "

        If DescTipologia <> "" Then
            DescTipologia = Replace(DescTipologia, "'", "''")
            f1 = "DescTipologia"
            strsql = strsql & f1 & "='" & DescTipologia & "'"
        Else
            strsql = strsql & "DescTipologia=Null"
        End If

        strsql = strsql & " where CodTipologia = " & CodTipologia
        comm = New OleDbCommand(strsql, myconnection)
        comm.ExecuteNonQuery() 'fa l'update
    End Sub

    ''' <summary>
    ''' The three deletes run in order with no transaction. If one throws, the exception propagates
    ''' and the later deletes do not run.
    ''' </summary>
    Public Sub Cancella(ByVal CodTipologia As Long)
        strsql = "DELETE  FROM Tipologie WHERE CodTipologia = " & CodTipologia 'crea comando di delete
        Dim comm As New OleDbCommand(strsql, myconnection)
        comm.ExecuteNonQuery() 'fa la delete

        strsql = "DELETE  FROM TipologieRighe WHERE RCodTipologia = " & CodTipologia
        comm = New OleDbCommand(strsql, myconnection)
        comm.ExecuteNonQuery() 'fa la delete

        strsql = "DELETE  FROM Giacenze WHERE RCodTipologia = " & CodTipologia
        comm = New OleDbCommand(strsql, myconnection)
        comm.ExecuteNonQuery() 'fa la delete

    End Sub

#End Region

#Region "New - Dispose"
    ''' <summary>
    ''' Opening the connection here lets every method run straight after construction.
    ''' </summary>
    Public Sub New()
        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        myconnection.Open()
    End Sub
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub
#End Region

End Class
