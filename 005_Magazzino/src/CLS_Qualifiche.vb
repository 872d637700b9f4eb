' Reads, lists, inserts, updates, counts and deletes rows of the Qualifiche table over one OleDb
' connection per instance. The public fields Descrizione, ImportoOra and NoteQualifica carry a
' record both ways. CercaQualifica fills them from a row, and InserisciQualifica and Modifica
' build their SQL from them. Those write methods double single quotes in the text fields in place,
' so the fields still hold the doubled text after the call. The constructor opens the connection
' unless Connetti is False.
Imports System.Data.OleDb

Public Class CLS_Qualifiche
    Dim myconnection As OleDbConnection

    ''' <summary>
    ''' To InserisciQualifica and Modifica, an empty text or an ImportoOra of 0 means "no value".
    ''' </summary>
    Public Descrizione As String
    Public ImportoOra As Double
    Public NoteQualifica As String

    Public Sub CercaQualifica(ByVal CodQualifica As Long)

        Dim strsql As String = " select * from Qualifiche where codQualifica = " & CodQualifica
        Dim cmd As OleDbCommand = New OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        Dim dst As OleDbDataReader = cmd.ExecuteReader()


        ' The fields are set only when a row matched, so an unknown code leaves them with whatever
        ' they held before.
        dst.Read()
        With dst
            If .HasRows Then
                Me.Descrizione = dst("Descrizione") & ""
                Me.NoteQualifica = dst("NoteQualifica") & ""
                Me.ImportoOra = IIf(IsDBNull(dst("ImportoOra")), 0, dst("ImportoOra"))
            End If
        End With

        ' chiudo datareader
        dst.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "clsQualifica.cercaQualifica", Err.Description)
        End If

    End Sub
    Public Sub CaricalistaQualifica(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")


        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = "Lista  Qualifiche"
        lst.Items.Clear()


        lst.Columns.Add("Codice", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione", 140, HorizontalAlignment.Left)
        lst.Columns.Add("ImportoORa", 100, HorizontalAlignment.Left)

        Dim strsql As String = " select * from Qualifiche"
        Dim cmd As OleDbCommand = New OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        Dim dlista As OleDbDataReader = cmd.ExecuteReader()

        While dlista.Read()

            Dim i As ListViewItem = lst.Items.Add(dlista("CodQualifica"))
            Dim ii As ListViewItem.ListViewSubItem = i.SubItems.Add(dlista("Descrizione") & "")
            ' A null ImportoOra is shown as 0.
            ii = i.SubItems.Add(IIf(IsDBNull(dlista("ImportoORa")), 0, dlista("ImportoOra")))
        End While

        ' chiudo datareader
        dlista.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "clsQualifica.caricalistaQualifica", Err.Description)
        End If
    End Sub
    Public Sub InserisciQualifica()

        ' Doubling single quotes stops an apostrophe from ending the SQL literal; for example,
        ' L'addetto becomes L''addetto.
        Descrizione = Replace(Descrizione, "'", "''")
        Dim Campi As String = "Descrizione"
        Dim Valori As String = "'" & Descrizione & "'"

        ' Optional columns are added only when set, so a zero amount or empty notes leave that
        ' column out of the insert; the amount is written as a quoted string from CStr.
        If ImportoOra <> 0 Then
            Campi &= ",ImportoOra"
            Valori &= ",'" & CStr(ImportoOra) & "'"

        End If

        If NoteQualifica <> "" Then
            NoteQualifica = Replace(NoteQualifica, "'", "''")

            Campi &= ",NoteQualifica"
            Valori &= ",'" & NoteQualifica & "'"

        End If
        ' With all three fields set, Campi is "Descrizione,ImportoOra,NoteQualifica" and Valori
        ' lists the values in the same order.
        strsql = "insert into Qualifiche (" & Campi & ")" _
                 & "values(" & Valori & ")"
        Dim cmd As OleDbCommand = New OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()
    End Sub
    Public Sub Modifica(ByVal codQualifica As Long)




        ' Unlike the insert, every column is always written, and an empty text or zero amount sets
        ' it to Null. For example, Descrizione "Tecnico", ImportoOra 0 and empty notes give update
        ' Qualifiche SET Descrizione='Tecnico',ImportoOra=Null,NoteQualifica=Null.
        Dim Campi As String = "update Qualifiche SET "
        Dim Scelta As String


        ' Descrizione always comes first, so each later part can start with its comma.
        If Descrizione <> "" Then
            Descrizione = Replace(Descrizione, "'", "''")
            Scelta = "Descrizione"
            Campi = Campi & Scelta & "='" & Descrizione & "'"
        Else
            Campi = Campi & ("Descrizione=Null")
        End If


        If ImportoOra <> 0 Then

            Scelta = "ImportoOra"
            Campi = Campi & "," & Scelta & "='" & CStr(ImportoOra) & "'"
        Else
            Campi = Campi & (",ImportoOra=Null")
        End If

        If NoteQualifica <> "" Then

            NoteQualifica = Replace(NoteQualifica, "'", "''")
            Scelta = "NoteQualifica"
            Campi = Campi & "," & Scelta & "='" & NoteQualifica & "'"
        Else
            Campi = Campi & (",NoteQualifica=Null")
        End If

        strsql = Campi & " where CodQualifica = " & codQualifica

        Dim cmd As OleDbCommand = New OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()


    End Sub
    ''' <summary>
    ''' Returns the row count of Qualifiche; count(*) always yields one row, so the HasRows branch
    ''' always assigns, and the string is converted back to Long.
    ''' </summary>
    Public Function NumeroMagazzini() As Long
        Dim cmd As OleDbCommand = New OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select count(*) as Numero from Qualifiche"
        cmd.Connection = myconnection
        Dim dst As OleDbDataReader = cmd.ExecuteReader()


        dst.Read()
        If dst.HasRows = True Then NumeroMagazzini = dst("Numero") & ""


        ' chiudo datareader
        dst.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.restiruiscinaszionita", Err.Description)
        End If

    End Function
    ''' <summary>
    ''' When no row has that code, nothing changes and no error is raised.
    ''' </summary>
    Public Sub CancellaQualifica(ByVal CodQualifica As Long)
        strsql = "DELETE  FROM Qualifiche" _
         & " WHERE CodQualifica = " & CodQualifica
        Dim cmd As OleDbCommand = New OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' With Connetti False the connection stays closed and must be opened before any query method
    ''' runs.
    ''' </summary>
    Public Sub New(Optional ByVal Connetti As Boolean = True)

        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        If Connetti = True Then myconnection.Open()
    End Sub
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub
End Class
