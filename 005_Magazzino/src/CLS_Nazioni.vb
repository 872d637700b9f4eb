' Fills a ListView with the codes and names from the Nazionalita table, using an OleDb connection
' that the constructor always opens from the shared strConn and ChiudiConnessione closes.
Imports Magazzino.Modulo1
Imports System.Data.OleDb
Public Class CLS_Nazioni
    Private ConOleDb As OleDb.OleDbConnection
    Public Sub CaricaListaNazioni(ByVal lst As ListView, ByVal frm As Form)
        frm.Text = My.Resources._CLS_Nazioni.ListaNazioni  'ListaNazioni

        Dim MycomandOleDb As New OleDb.OleDbCommand
        Dim myolereadb As OleDb.OleDbDataReader
        Dim strsql As String

        lst.Items.Clear()
        lst.Columns.Clear()

        ' Width 0 hides the code while keeping it as the item Text.
        lst.Columns.Add(My.Resources._CLS_Nazioni.Codice, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Nazioni.Descrizione, 140, HorizontalAlignment.Left)

        strsql = " select *  from Nazionalita "

        MycomandOleDb.CommandType = CommandType.Text
        MycomandOleDb.CommandText = strsql
        MycomandOleDb.Connection = ConOleDb

        myolereadb = MycomandOleDb.ExecuteReader()
        Dim X As Int32
        Do While myolereadb.Read()
            lst.Items.Add(myolereadb("CodNazionalita") & "")
            ' X counts the rows added so far, so it indexes the item just added; this holds
            ' because Items.Clear emptied the list above.
            lst.Items(X).SubItems.Add(myolereadb("Nazionalita") & "")
            X = X + 1
        Loop
        myolereadb.Close()
    End Sub
    Public Sub New()
        ConOleDb = New OleDbConnection()

        'Connessione ai dati
        ConOleDb.ConnectionString = strConn
        ConOleDb.Open()
    End Sub
    Public Sub ChiudiConnessione()
        ConOleDb.Close()
    End Sub
End Class
