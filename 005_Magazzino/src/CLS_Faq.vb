' Stores and edits FAQ question and answer rows in the MySQL table Faq, using a connection handed
' to the constructor that no method here opens or closes. CaricaLista reads every row into a
' ListView. Inseriscia and Modifica write the public Domanda and Risposta fields, so the caller
' sets these before calling. Cancella deletes one row by its CodFaq key.
Imports MySql.Data.MySqlClient
Public Class CLS_Faq
    Public Domanda As String
    Public Risposta As String
    ''' <summary>
    ''' The constructor replaces this instance, so the open connection always comes from the caller.
    ''' </summary>
    Dim myconnection As MySqlConnection = New MySqlConnection()

    Sub CaricaLista(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        Dim Myitem As ListViewItem
        Dim MyCommand As MySqlCommand
        Dim myReader As MySqlDataReader
        Dim MyItemSub As ListViewItem.ListViewSubItem

        lst.View = View.Details
        lst.Items.Clear()
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_Faq.ListaFaq

        ' A width of 0 hides the code column while CodFaq stays each item's main text, so the key
        ' can still be read from a selected item.
        lst.Columns.Add(My.Resources._CLS_Faq.Codice, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Faq.Domanda, 120, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Faq.Risposta, 120, HorizontalAlignment.Left)

        Dim strsql As String = " select * from Faq order by Domanda"
        MyCommand = New MySqlCommand()
        MyCommand.CommandType = CommandType.Text
        MyCommand.commandText = strsql
        MyCommand.Connection = myconnection
        myReader = MyCommand.ExecuteReader
        While myReader.Read
            Myitem = lst.Items.Add(myReader("CodFaq"))
            ' Appending "" turns a DBNull value into an empty string, so the subitem text is never
            ' null.
            MyItemSub = Myitem.SubItems.Add(myReader("Domanda") & "")
            MyItemSub = Myitem.SubItems.Add(myReader("Risposta") & "")
        End While
        myReader.Close()

    End Sub

    Sub Inseriscia()
        Dim str1 As String = "Domanda"
        Dim str2 As String = "@Domanda"

        ' Risposta's column and parameter appear only when it is non-empty, so an empty answer is
        ' left out of the insert.
        If Risposta <> "" Then
            str1 = str1 & ",Risposta"
            str2 = str2 & ",@Risposta"
        End If
        strsql = "insert into Faq (" & str1 & ")values(" & str2 & ")"

        Dim MyCommand As New MySqlCommand(strsql, myconnection)
        ' Appending "" turns a Nothing question into an empty string, so the parameter always has
        ' a value.
        MyCommand.Parameters.AddWithValue("@Domanda", Domanda & "")
        If Risposta <> "" Then MyCommand.Parameters.AddWithValue("@Risposta", Risposta)
        MyCommand.ExecuteNonQuery()
    End Sub


    Sub Modifica(ByVal CodFaq As Long)
        Dim str2 As String
        Dim strselect As String = "update Faq SET "

        ' An empty field is written as Null here, not skipped, so clearing a field erases stored
        ' text; Domanda "A", Risposta "" and CodFaq 5 give "update Faq SET
        ' Domanda=@Domanda,Risposta=Null where CodFaq = 5".
        If Domanda <> "" Then
            str2 = "Domanda"
            strselect = strselect & str2 & "=@Domanda"
        Else
            strselect = strselect & "Domanda=Null"
        End If

        If Risposta <> "" Then
            str2 = "Risposta"
            strselect = strselect & "," & str2 & "=@Risposta"
        Else
            strselect = strselect & ",Risposta=Null"
        End If

        strsql = strselect & " where CodFaq = " & CodFaq
        Dim Mycommand As New MySqlCommand(strsql, myconnection)
        ' Each parameter is added under the same test that placed its placeholder above.
        If Domanda <> "" Then Mycommand.Parameters.AddWithValue("@Domanda", Domanda)
        If Risposta <> "" Then Mycommand.Parameters.AddWithValue("@Risposta", Risposta)
        Mycommand.ExecuteNonQuery()
    End Sub

    Sub Cancella(ByVal CodFaq As Long)
        strsql = "DELETE FROM Faq WHERE CodFaq = " & CodFaq
        Dim MyCommand As New MySqlCommand(strsql, myconnection)

        MyCommand.ExecuteNonQuery()
    End Sub

    Sub New(ByVal Conn As MySqlConnection)
        myconnection = Conn
    End Sub
End Class
