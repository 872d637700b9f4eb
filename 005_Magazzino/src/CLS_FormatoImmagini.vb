' Loads and saves the image-format settings (thumbnail and large formats and sizes, menu width) in
' table FormatoImmagini over an OLE DB connection that New opens and ChiudiConnessione closes.
' Cerca copies the first row into the public fields, and Inserisci writes those fields as a new
' row. Cancella removes every row, so calling it before Inserisci leaves exactly one row.
Imports System.Data.OleDb
Public Class CLS_FormatoImmagini
    ''' <summary>
    ''' Every method uses this connection after New opens it, so ChiudiConnessione should be the
    ''' last call.
    ''' </summary>
    Dim myconnection As OleDbConnection = New OleDbConnection(strConn)
    Public FOrmatoMiniatura As Long
    Public FormatoMaxi As Long
    ''' <summary>
    ''' In this declaration SceltaDimensioni and sceltaFormato are Boolean, and only
    ''' DimensioniMiniatura is Long.
    ''' </summary>
    Public DimensioniMiniatura As Long, SceltaDimensioni, sceltaFormato As Boolean
    Public DimensioniMaxi As Long
    Public LarghezzaMenu As Long
    Function RestituisciFormatoImmagine() As Long

        Dim myCommand As New Data.OleDb.OleDbCommand("SELECT FOrmatoMiniatura from FormatoImmagini ", myconnection)
        ' With no rows ExecuteScalar returns Nothing, which converts to 0 as a Long.
        RestituisciFormatoImmagine = myCommand.ExecuteScalar
    End Function
    Sub Cerca()

        Dim mycommand As New OleDbCommand
        Dim myReader As OleDbDataReader

        mycommand.CommandType = CommandType.Text
        strsql = " SELECT * from FormatoImmagini "
        mycommand.commandText = strsql
        mycommand.Connection = myconnection


        myReader = mycommand.ExecuteReader()
        ' Only the first row is read, and on an empty table every field keeps its current value.
        myReader.Read()
        If myReader.HasRows Then
            With myReader
                ' A DBNull column becomes 0, so the Long conversion never sees DBNull.
                FOrmatoMiniatura = IIf(IsDBNull(myReader("FOrmatoMiniatura")) = True, 0, myReader("FOrmatoMiniatura"))
                FormatoMaxi = IIf(IsDBNull(myReader("FormatoMaxi")) = True, 0, myReader("FormatoMaxi"))
                DimensioniMiniatura = IIf(IsDBNull(myReader("DimensioniMiniatura")) = True, 0, myReader("DimensioniMiniatura"))
                DimensioniMaxi = IIf(IsDBNull(myReader("DimensioniMaxi")) = True, 0, myReader("DimensioniMaxi"))
                LarghezzaMenu = IIf(IsDBNull(myReader("LarghezzaMenu")) = True, 0, myReader("LarghezzaMenu"))
                .Close()
            End With
        End If
        myReader.Close()
        If Err.Number <> 0 Then Err.Raise(Err.Number, "cragglolometraggi.FOrmatoMiniatura", Err.Description)

    End Sub

    Sub Inserisci()
        Dim str1 As String = ""
        Dim str2 As String = ""
        str1 = str1 & "FOrmatoMiniatura,"
        ' Values go in as quoted text; 120, 800, 64, 1024 and 200 give values(' 120',' 800','
        ' 64','1024','200').
        str2 = str2 & "' " & FOrmatoMiniatura & "',"
        str1 = str1 & "FormatoMaxi,"
        str2 = str2 & "' " & FormatoMaxi & "',"
        str1 = str1 & "DimensioniMiniatura"
        str2 = str2 & "' " & DimensioniMiniatura & "'"
        str1 = str1 & ",DimensioniMaxi"
        str2 = str2 & ",'" & DimensioniMaxi & "'"
        str1 = str1 & ",LarghezzaMenu"
        str2 = str2 & ",'" & LarghezzaMenu & "'"
        strsql = "insert into FormatoImmagini (" & str1 & ")values(" & str2 & ")"

        Dim MyCommand As New OleDbCommand(strsql, myconnection)
        MyCommand.ExecuteNonQuery()
    End Sub

    Sub Cancella()

        ' With no WHERE clause every row is removed.
        strsql = "Delete from FormatoImmagini "
        Dim MyCommand As New OleDbCommand(strsql, myconnection)
        MyCommand.ExecuteNonQuery()
    End Sub
    Public Sub New()

        myconnection.ConnectionString = strConn
        myconnection.Open()
    End Sub
    Sub ChiudiConnessione()
        myconnection.Close()
    End Sub

End Class
