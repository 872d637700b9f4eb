' Reads and writes rows of the ModalitaPagamento table through an OleDb connection that each
' instance opens for itself from the shared strConn. CercaModalitaPagamento loads the
' ModalitaPagamento and GiorniRitardo fields, and InserisciModalitaPagamentoa and Modifica write
' them back, so callers set those fields before saving. SQL text is built by concatenation, with
' single quotes doubled in the description. The connection must be open before any query runs, and
' ChiudiConnessione ends it.
Imports Magazzino.Modulo1
Imports System.Data.OleDb
Public Class CLS_ModalitaPagamento
    Public ModalitaPagamento As String
    ''' <summary>
    ''' A value of 0 means no delay: the insert leaves the column out and the update writes Null.
    ''' </summary>
    Public GiorniRitardo As Long

    Dim myconnection As OleDbConnection

    Public Sub CaricaListaModalitaPagamento(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        Dim mycomand As OleDbCommand
        Dim myread As OleDb.OleDbDataReader

        Dim strsql2 As String

        lst.View = View.Details

        lst.Items.Clear()
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_ModalitaPagamento.ListaModalitaPagamento
        ' Width 0 hides the code column, but the code stays as each item's Text, so a selected
        ' item still yields its CodPagamento.
        lst.Columns.Add(My.Resources._CLS_ModalitaPagamento.Codice, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ModalitaPagamento.ModalitaPagamento, 120, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ModalitaPagamento.GiorniRitardo, 120, HorizontalAlignment.Left)
        strsql2 = " select * from ModalitaPagamento"
        mycomand = New OleDbCommand()
        With mycomand
            .CommandType = CommandType.Text
            .CommandText = strsql2
            .Connection = myconnection
        End With
        myread = mycomand.ExecuteReader()
        Dim lvItem As ListViewItem
        Dim lvsubItem As ListViewItem.ListViewSubItem
        Do While myread.Read()
            lvItem = lst.Items.Add(myread("CodPagamento"))
            ' Appending an empty string turns a database Null into an empty cell text.
            lvsubItem = lvItem.SubItems.Add(myread("ModalitaPagamento") & "")
            lvsubItem = lvItem.SubItems.Add(myread("GiorniRitardo") & "")
        Loop
        myread.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        Else

        End If
    End Sub
    Public Sub InserisciModalitaPagamentoa()
        Dim campi As String = "ModalitaPagamento"
        ' Doubling quotes keeps a description such as a'b valid inside the literal as 'a''b'.
        Dim Valori As String = "'" & Replace(ModalitaPagamento, "'", "''") & "'"
        If GiorniRitardo <> 0 Then
            campi = campi & ",GiorniRitardo"
            Valori = Valori & "," & GiorniRitardo & ""
        End If
        ' With description x and 30 days the text is insert into ModalitaPagamento
        ' (ModalitaPagamento,GiorniRitardo)values('x',30); with 0 days only the description column
        ' is listed. The text goes through the shared strsql, which is not declared in this class.
        strsql = "insert into ModalitaPagamento (" & campi & ")values(" & Valori & ")"
        Dim mycommand As New OleDb.OleDbCommand(strsql, myconnection)
        mycommand.ExecuteNonQuery()
    End Sub
    Public Sub Modifica(ByVal codModalita As Long)
        Dim campo As String
        Dim mycommand As OleDbCommand
        Dim massSql As String = "update ModalitaPagamento SET "
        ' Every update writes both columns, so an empty description or zero days becomes Null
        ' instead of keeping the stored value.
        If ModalitaPagamento <> "" Then
            campo = "ModalitaPagamento"
            massSql = massSql & campo & "='" & Replace(ModalitaPagamento, "'", "''") & "'"
        Else
            massSql = massSql & "ModalitaPagamento=Null"
        End If
        If GiorniRitardo <> 0 Then
            campo = "GiorniRitardo"
            massSql = massSql & "," & campo & "=" & GiorniRitardo & ""
        Else
            massSql = massSql & ",GiorniRitardo=Null"
        End If
        strsql = massSql & " where CodPagamento = " & codModalita
        mycommand = New OleDb.OleDbCommand(strsql, myconnection)
        mycommand.ExecuteNonQuery()
    End Sub
    Public Function NumeroPosizioni() As Long
        Dim myread As OleDbDataReader
        Dim mycommand As New OleDbCommand
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = "select count(*) as Numero from ModalitaPagamento"
        mycommand.Connection = myconnection
        myread = mycommand.ExecuteReader
        myread.Read()
        If myread.HasRows = True Then
            ' count(*) returns one row even for an empty table, so the result is then 0; the text
            ' is converted back to Long on assignment.
            NumeroPosizioni = myread("Numero") & ""
        End If
        myread.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.restiruiscinaszionita", Err.Description)
        Else

        End If
    End Function
    Public Sub CercaModalitaPagamento(ByVal CodPagamento As Long)
        Dim myread As OleDbDataReader
        Dim mycommand As New OleDbCommand
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = "select * from ModalitaPagamento where CodPagamento = " & CodPagamento
        mycommand.Connection = myconnection
        myread = mycommand.ExecuteReader
        myread.Read()
        ' When the code is not found, the fields keep whatever they held before, so a miss looks
        ' like the old values.
        If myread.HasRows = False Then
            myread.Close()
        Else
            ModalitaPagamento = myread("ModalitaPagamento") & ""
            ' Val turns the empty text of a Null into 0.
            GiorniRitardo = Val(myread("GiorniRitardo") & "")
            myread.Close()
            If Err.Number <> 0 Then
                Err.Raise(Err.Number, "cls_documenti.restiruiscinaszionita", Err.Description)
            Else

            End If
        End If
    End Sub
    Public Sub Cancellaposizione(ByVal Codposizione As Long)
        strsql = "DELETE * FROM ModalitaPagamento WHERE CodPagamento = " & Codposizione
        Dim mycommand As New OleDb.OleDbCommand(strsql, myconnection)
        mycommand.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Passing False leaves the connection closed, and each query method then fails until it is
    ''' opened, because OleDb refuses commands on a closed connection.
    ''' </summary>
    Public Sub New(Optional ByVal Connetti As Boolean = True)
        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        If Connetti Then
            myconnection.Open()
        End If
    End Sub
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub
End Class
