' Lists, checks and looks up nationalities in the Nazionalita table over an OleDb connection that
' each instance opens from the shared strConn. VerificaNazionalita tests for an exact name.
' RestituisciNazionalita does a substring search and also stores the found code in CodNazionalita,
' where the caller reads it afterwards.
Imports Magazzino.Modulo1
Imports System.Data.OleDb
Public Class CLS_Nazionalita
    Dim myconnection As OleDbConnection
    ''' <summary>
    ''' Only RestituisciNazionalita sets this, and it keeps its earlier value when a search finds
    ''' nothing.
    ''' </summary>
    Public CodNazionalita As Long
    Public Sub CaricaListaNazionalita(ByVal lst As ListView, ByVal FRM As Form)
        Dim mycomand As New OleDbCommand
        Dim myread As OleDb.OleDbDataReader
        lst.View = View.Details

        ' Only the columns are reset here, and rows already in the list stay, so the caller must
        ' clear them before a reload.
        lst.Columns.Clear()

        FRM.Text = My.Resources._CLS_Nazionalita.ListaNazionalita

        ' The code column has width 0, so it is hidden but kept as each item's Text.
        lst.Columns.Add(My.Resources._CLS_Nazionalita.codnazionalita, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Nazionalita.Nazionalita, 250, HorizontalAlignment.Left)

        mycomand.CommandType = CommandType.Text
        mycomand.CommandText = "select * From Nazionalita"
        mycomand.Connection = myconnection

        myread = mycomand.ExecuteReader

        Do While myread.Read()
            Dim lvItem As ListViewItem
            lvItem = lst.Items.Add(myread("codnazionalita") & "")
            Dim lvsubItem As ListViewItem.ListViewSubItem
            lvsubItem = lvItem.SubItems.Add(myread("Nazionalita") & "")
        Loop
        myread.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        Else

        End If
    End Sub
    Public Function VerificaNazionalita(ByVal Nazionalita As String) As Boolean
        Dim myread As OleDbDataReader

        Dim mycommand As New OleDbCommand
        mycommand.CommandType = CommandType.Text
        ' OleDb binds ? placeholders by position, so the parameter's name below plays no part in
        ' matching.
        mycommand.CommandText = "select Nazionalita from nazionalita where Nazionalita = ? "
        mycommand.Parameters.AddWithValue("@Nazionalita", Nazionalita & "")
        mycommand.Connection = myconnection

        myread = mycommand.ExecuteReader
        myread.Read()
        If myread.HasRows = False Then
            VerificaNazionalita = False

        Else
            VerificaNazionalita = True
        End If
        myread.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "Nazionalita.verificanazionalita", Err.Description)
        Else


        End If
    End Function
    Public Function RestituisciNazionalita(ByVal Nazionalita As String) As String
        Dim myread As OleDbDataReader

        Dim mycommand As New OleDbCommand
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = "select CodNazionalita, Nazionalita from Nazionalita where Nazionalita like ? "
        ' Wrapping the text in % makes a substring match, so tal finds a row named Italiana; an
        ' empty argument becomes %% and matches every row.
        mycommand.Parameters.AddWithValue("@Nazionalita", "%" & Nazionalita & "%")
        mycommand.Connection = myconnection

        myread = mycommand.ExecuteReader
        myread.Read()
        ' Only the first matching row is returned, its code left in CodNazionalita. With no match
        ' the function returns Nothing.
        If myread.HasRows = True Then
            RestituisciNazionalita = myread("Nazionalita") & ""
            CodNazionalita = myread("CodNazionalita")

        End If
        myread.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.restiruiscinaszionita", Err.Description)
        Else


        End If
    End Function

    ''' <summary>
    ''' With Connetti False the connection stays closed, and queries fail until it is opened.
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
