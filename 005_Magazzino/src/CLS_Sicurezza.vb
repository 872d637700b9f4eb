''' <summary>
''' Reads and writes the Sicurezza settings table, which holds two boolean login flags, over an
''' OleDb connection handed in by the constructor. The public flags are the shared state between the
''' methods: CercaImpostazioni fills them from the table, while Modifica and Inserisci write their
''' current values back. No method here opens the connection, so it must already be open before any
''' call. ChiudiConnessione closes that same connection object, so whoever else holds it is affected
''' too.
''' </summary>
Public Class CLS_Sicurezza

    ''' <summary>
    ''' The constructor replaces this fresh connection with the caller's connection.
    ''' </summary>
    Dim myconn As New OleDb.OleDbConnection

    Public LoginSuAvvio, LoginSuAmministrazione As Boolean

    Public Sub Cancella()


            ' There is no WHERE clause, so every settings row is removed.
            strsql = "DELETE FROM sicurezza"
            Dim mycmd As New OleDb.OleDbCommand(strsql, myconn)
            With mycmd
                .ExecuteNonQuery()
            End With
            mycmd = Nothing


    End Sub

    Public Sub Modifica()

            ' There is no WHERE clause, so every row gets the same two flags; the table is treated
            ' as holding a single settings row.
            strsql = "Update Sicurezza set LoginSuAvvio=@LoginSuAvvio,LoginSuAmministrazione=@LoginSuAmministrazione "

            Dim mycmd As New OleDb.OleDbCommand(strsql, myconn)

            With mycmd
                ' OleDb binds parameters by position rather than by name, so the Add order must
                ' follow the order of the placeholders in the SQL.
                .Parameters.Add("@LoginSuAvvio", OleDb.OleDbType.Boolean).Value = LoginSuAvvio
                .Parameters.Add("@LoginSuAmministrazione", OleDb.OleDbType.Boolean).Value = LoginSuAmministrazione

                .ExecuteNonQuery()
            End With
            mycmd = Nothing


        End Sub

        Public Sub Inserisci()


            strsql = "INSERT INTO Sicurezza (LoginSuAvvio,LoginSuAmministrazione) values (@LoginSuAvvio,@LoginSuAmministrazione) "

            Dim mycmd As New OleDb.OleDbCommand(strsql, myconn)

            With mycmd
                .Parameters.Add("@LoginSuAvvio", OleDb.OleDbType.Boolean).Value = LoginSuAvvio
                .Parameters.Add("@LoginSuAmministrazione", OleDb.OleDbType.Boolean).Value = LoginSuAmministrazione

                .ExecuteNonQuery()
            End With
            mycmd = Nothing

        End Sub


    Sub CercaImpostazioni()

        Dim strSql As String
        Dim myReader As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        strSql = "SELECT * FROM Sicurezza"


        'apertura connessione con At db 
        cmd = New OleDb.OleDbCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strSql
        cmd.Connection = myconn


        myReader = cmd.ExecuteReader()
        ' Read is called once, so only the first row is used even if the table holds several.
        myReader.Read()

        ' HasRows is false on an empty table, and the flags then keep whatever values they had
        ' before the call.
        If myReader.HasRows Then

            With myReader
                ' CBool throws if the column holds a null.
                LoginSuAvvio = CBool(myReader("LoginSuAvvio"))
                LoginSuAmministrazione = CBool(myReader("LoginSuAmministrazione"))
            End With


        End If

        myReader.Close()

        If Err.Number Then
            Err.Raise(Err.Number, "cls.CercaImpostazioni", Err.Description)

        End If


    End Sub

    Sub New(ByVal Conn As OleDb.OleDbConnection)
        'passaggio connessione da mdlocal
        myconn = Conn

    End Sub

    Sub ChiudiConnessione()
        ' This is the caller's connection, so closing it here also ends access for every other
        ' class that shares it.
        myconn.Close()
    End Sub


End Class
