''' <summary>
''' Handles per-user permission rows in SicurezzaRighe, keyed by the user code RcodUtente, each with
''' a user type and two deny flags. The public fields carry one row: CercaImpostazioni loads them
''' for a given user, Inserisci writes them as a new row, and Modifica overwrites the row whose
''' RcodUtente equals its argument. The OleDb connection comes from the constructor and must already
''' be open before any call. ChiudiConnessione closes that shared connection.
''' </summary>
Public Class CLS_SicurezzaRighe


    ''' <summary>
    ''' The connection passed to the constructor replaces this one.
    ''' </summary>
    Dim myconn As New OleDb.OleDbConnection

    Public RcodUtente As Integer
    Public TipoUtente As String
    Public NegaAvviaArticoli, NegaAvviaAnagrafiche As Boolean

    Public Sub Modifica(ByVal CodSicurezzaRiga As Integer)

            ' The WHERE clause matches on the RcodUtente column even though the parameter is named
            ' CodSicurezzaRiga. Because SET also writes RcodUtente from the field, calling
            ' Modifica(5) with RcodUtente = 7 moves that row to user 7.
            strsql = "Update SicurezzaRighe set RcodUtente=@RcodUtente,TipoUtente=@TipoUtente,NegaAvviaArticoli=@NegaAvviaArticoli,NegaAvviaAnagrafiche=@NegaAvviaAnagrafiche WHERE RcodUtente=@CodSicurezzaRiga"


            Dim mycmd As New OleDb.OleDbCommand(strsql, myconn)

            With mycmd
                .Parameters.Add("@RcodUtente", OleDb.OleDbType.Integer).Value = RcodUtente
                .Parameters.Add("@TipoUtente", OleDb.OleDbType.VarChar).Value = TipoUtente
                .Parameters.Add("@NegaAvviaArticoli", OleDb.OleDbType.Boolean).Value = NegaAvviaArticoli
                .Parameters.Add("@NegaAvviaAnagrafiche", OleDb.OleDbType.Boolean).Value = NegaAvviaAnagrafiche
                ' This is added last because it fills the last placeholder; OleDb ignores the
                ' names and binds strictly by order.
                .Parameters.Add("@CodSicurezzaRiga", OleDb.OleDbType.Integer).Value = CodSicurezzaRiga

                .ExecuteNonQuery()
            End With
            mycmd = Nothing


    End Sub

    Public Sub Cancella(ByVal rcodUtente As Integer)


            ' The Integer is concatenated into the SQL, so it always renders as plain digits with
            ' an optional sign.
            strsql = "DELETE FROM SicurezzaRighe WHERE RCODUTENTE=" & rcodUtente
            Dim mycmd As New OleDb.OleDbCommand(strsql, myconn)
            With mycmd
                .ExecuteNonQuery()
            End With
            mycmd = Nothing


    End Sub


    Public Sub Inserisci()

            ' The anonymous ? placeholders are filled in the order of the Add calls below, and the
            ' names given there are not used for matching.
            strsql = "INSERT INTO SicurezzaRighe (RcodUtente,TipoUtente,NegaAvviaArticoli,NegaAvviaAnagrafiche ) values (?,?,?,?)"

            Dim mycmd As New OleDb.OleDbCommand(strsql, myconn)

            With mycmd
                .Parameters.Add("@RcodUtente", OleDb.OleDbType.Integer).Value = RcodUtente
                .Parameters.Add("@TipoUtente", OleDb.OleDbType.VarChar).Value = TipoUtente
                .Parameters.Add("@NegaAvviaArticoli", OleDb.OleDbType.Boolean).Value = NegaAvviaArticoli
                .Parameters.Add("@NegaAvviaAnagrafiche", OleDb.OleDbType.Boolean).Value = NegaAvviaAnagrafiche
                .ExecuteNonQuery()
            End With
            mycmd = Nothing

    End Sub
    Sub CercaImpostazioni(ByVal Rcodutente As Integer)

        Dim strSql As String
        Dim myReader As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        strSql = "SELECT * FROM SicurezzaRighe WHERE RCODUTENTE=" & Rcodutente


        'apertura connessione con At db 
        cmd = New OleDb.OleDbCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strSql
        cmd.Connection = myconn


        myReader = cmd.ExecuteReader()
        ' One Read, so if several rows share the user code, only the first one is loaded.
        myReader.Read()

        ' When the user has no row, the fields keep their earlier values. An object reused for
        ' another user can therefore still carry the previous user's permissions.
        If myReader.HasRows Then

            With myReader
                ' CStr, CInt and CBool throw if the matching column is null.
                TipoUtente = CStr(myReader("TipoUtente"))
                RcodUtente = CInt(myReader("RcodUtente"))
                NegaAvviaArticoli = CBool(myReader("NegaAvviaArticoli"))
                NegaAvviaAnagrafiche = CBool(myReader("NegaAvviaAnagrafiche"))
            End With


        End If

        myReader.Close()

    End Sub

    Sub New(ByVal Conn As OleDb.OleDbConnection)
        'passaggio connessione da mdlocal
        myconn = Conn

    End Sub

    Sub ChiudiConnessione()
        myconn.Close()
    End Sub
End Class
