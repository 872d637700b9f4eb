' Loads connection settings (database, user, password, host) and a web address from the first row
' of the aggiornamenti table into public fields. The caller passes a MySQL connection to the
' constructor, and that connection must be open before Cerca runs its reader. The fields stay
' unchanged when the table is empty.
Imports MySql.Data.MySqlClient
Public Class CLS_Aggiornamento

    Private Connessione As New MySqlConnection

    Public dtb As String    ' Database
    Public usr As String    ' Utente
    Public pas As String    ' Password
    Public ost As String    ' Host
    Public SitoInternet As String
    '
    ' Operazioni sulla Tabella 
    '
    '
    Public Sub Cerca()
        ' Cerca
        Dim cmd As New MySqlCommand
        Dim Result As MySqlDataReader
        '
        cmd.CommandType = CommandType.Text

        Strsql = "Select * from aggiornamenti "

        cmd.CommandText = Strsql
        cmd.Connection = Connessione
        Result = cmd.ExecuteReader
        ' Only the first row is read, so any later rows are ignored.
        Result.Read()
        If Not Result.HasRows Then
            Result.Close()
            Exit Sub
        End If
        '
        ' Collegamento RecordSet - Variabili (Propieta')
        '
        With Result
            ' Appending an empty string turns a DBNull column into "" instead of failing.
            dtb = (Result("dtb") & "")
            usr = (.Item("usr") & "")
            pas = (.Item("pas") & "")
            ost = (.Item("ost") & "")
            SitoInternet = (.Item("SitoInternet") & "")
        End With

        Result.Close() 'Chiusura Record-Set

        Result = Nothing

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cbanche.cercabanca", Err.Description)
        End If

    End Sub
    '
    '
    ' New Classe Aggiornamento 
    '
    '
    Sub New(ByVal Conn As MySqlConnection)

        'Passaggio unico e solo da input 

        Connessione = Conn

    End Sub


End Class
