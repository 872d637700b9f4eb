' Lists, adds, changes and deletes rows of the MySQL Link table over a connection handed to the
' constructor. This class never opens or closes that connection, so the caller must keep it open
' across calls. Inserisci and Modifica take their values from the public Indirizzo and Descrizione
' fields, while CaricaLista and Cancella work from the table and a CodLink.
Imports MySql.Data.MySqlClient
Public Class CLS_Link
    Public Indirizzo As String
    Public Descrizione As String


    Private myconnection As New MySqlConnection

    Public Sub CaricaLista(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        lst.View = View.Details
        lst.Items.Clear()
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_Link.ListaLink
        ' Zero width hides the code column, but it is still each item's Text, so a selected item
        ' still yields its CodLink.
        lst.Columns.Add(My.Resources._CLS_Link.Codice, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Link.Indirizzo, 120, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Link.Descrizione, 120, HorizontalAlignment.Left)
        Dim mycommand As MySqlCommand
        Dim myreader As MySqlDataReader
        Dim myitem As ListViewItem
        Dim item As ListViewItem.ListViewSubItem
        Dim strsql As String = " select * from Link"
        mycommand = New MySqlCommand()
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = strsql
        mycommand.Connection = myconnection
        myreader = mycommand.ExecuteReader
        Do While myreader.Read
            myitem = lst.Items.Add(myreader("CodLink"))
            item = myitem.SubItems.Add(myreader("Indirizzo") & "")
            item = myitem.SubItems.Add(myreader("Descrizione") & "")
        Loop
        myreader.Close()
    End Sub
    Public Sub Inserisci()
        Dim mycommand As MySqlCommand
        Dim Campi As String = "Indirizzo"
        Dim Valori As String = "@Indirizzo"

        ' An empty Descrizione leaves the column out of the insert entirely instead of storing an
        ' empty string.
        If Descrizione <> "" Then
            Campi = Campi & ",Descrizione"
            Valori = Valori & ",@Descrizione"
        End If
        strsql = "insert into Link (" & Campi & ")values(" & Valori & ")"

        mycommand = New MySqlCommand(strsql, myconnection)
        ' The & "" turns a Nothing Indirizzo into an empty string, so the parameter always has a
        ' value.
        mycommand.Parameters.AddWithValue("@Indirizzo", Indirizzo & "")
        If Descrizione <> "" Then
            mycommand.Parameters.AddWithValue("@Descrizione", Descrizione)
        End If
        mycommand.ExecuteNonQuery()

    End Sub
    Public Sub Modifica(ByVal CodLink As Long)
        Dim campo As String
        Dim mycommand As MySqlCommand
        Dim strsql1 As String = "update Link SET "
        If Indirizzo <> "" Then
            campo = "Indirizzo"
            strsql1 = strsql1 & campo & "=@Indirizzo"
        Else
            strsql1 = strsql1 & "Indirizzo=Null"
        End If
        If Descrizione <> "" Then
            campo = "Descrizione"
            strsql1 = strsql1 & "," & campo & "=@Descrizione"
        Else
            strsql1 = strsql1 & ",Descrizione=Null"
        End If

        strsql = strsql1 & " where CodLink = " & CodLink
        mycommand = New MySqlCommand(strsql, myconnection)
        ' Parameters are added only for the placeholders emitted above, so these tests must stay
        ' in step with the ones that build the SQL.
        If Indirizzo <> "" Then
            mycommand.Parameters.AddWithValue("@Indirizzo", Indirizzo)
        End If
        If Descrizione <> "" Then
            mycommand.Parameters.AddWithValue("@Descrizione", Descrizione)
        End If
        mycommand.ExecuteNonQuery()
    End Sub
    Public Sub Cancella(ByVal CodLink As Long)
        Dim mycommand As MySqlCommand
        strsql = "DELETE FROM Link WHERE CodLink = " & CodLink
        mycommand = New MySqlCommand(strsql, myconnection)
        mycommand.ExecuteNonQuery()
    End Sub


    Public Sub New(ByVal Conn As MySqlConnection)
        myconnection = Conn
    End Sub
End Class
