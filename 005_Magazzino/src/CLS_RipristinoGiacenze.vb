Imports System.Data.OleDb
Imports System.Globalization

''' <summary>
''' Rebuilds the stock of warehouse MagazzinoScaricare from the movement history. It holds two
''' connections: myconnection runs the reset and the reading queries, while Conn runs the
''' per-article updates issued while a reader is still open on myconnection.
''' </summary>
Public Class CLS_RipristinoGiacenze
    Private myconnection As New OleDbConnection(strConn)
    Private Conn As New OleDbConnection(strConn)

    ''' <summary>
    ''' Deletes every row of ImpostazioniStampa inside a read-committed transaction. It commits on
    ''' success; on an error it rolls back and rethrows to the caller.
    ''' </summary>
    Public Sub Sblocca()

        Dim myCommand As OleDbCommand
        Dim myTrans As OleDbTransaction

        myTrans = myconnection.BeginTransaction(IsolationLevel.ReadCommitted)

        strsql = "delete * from ImpostazioniStampa "


        myCommand = New OleDbCommand(strsql, myconnection)

        myCommand.Transaction = myTrans 'join the transaction

        Try
            myCommand.ExecuteNonQuery()
            myTrans.Commit()
        Catch
            myTrans.Rollback()
            Throw
        End Try

        If Err.Number <> 0 Then
            myTrans.Rollback()
        End If


    End Sub

    ''' <summary>
    ''' Order matters: stock is zeroed first, then loads are added and document lines and direct
    ''' sales are subtracted. Each article ends at loaded minus documented minus sold; for example
    ''' 13 loaded, 4 in documents and 2 sold gives 7. The progress bar moves to 30, 60, 70 and 100
    ''' along the way.
    ''' </summary>
    Sub RipristinaGiacenze(ByVal progressBar As ProgressBar)

        'inizializzazione delle giacenze
        strsql = " update giacenze set giacenza = 0 where rcodmagazzino=" & MagazzinoScaricare

        Dim CmdUpdateGiacenze As New OleDbCommand(strsql, myconnection)
        CmdUpdateGiacenze.ExecuteNonQuery()
        progressBar.Value = 30
        AggiungiGiacenzeDaCarico()
        progressBar.Value = 60
        SottraiGiacenzeDaStampe()
        progressBar.Value = 70
        SottraiGiacenzeDaVenditaDiretta()
        progressBar.Value = 100
    End Sub

    Private Sub SottraiGiacenzeDaStampe()

        Dim cmd As New OleDbCommand
        Dim StoricoArticoliReader As OleDbDataReader

        cmd.CommandType = CommandType.Text

        ' The LEFT JOIN returns every article, and the HAVING clause keeps only those with at
        ' least one non-null document quantity, so untouched articles are not updated.
        Strsql = "  SELECT Sum(RigheDocumento.Quantita) AS SommaDiQuantita, Articoli.CodArticolo  " & _
                  " FROM Articoli LEFT JOIN RigheDocumento " & _
        "ON Articoli.CodArticolo = RigheDocumento.RcodArticolo" & _
                  " GROUP BY Articoli.CodArticolo" & _
        " HAVING(((Sum(RigheDocumento.Quantita)) Is Not Null))"

        cmd.CommandText = strsql

        cmd.Connection = myconnection
        StoricoArticoliReader = cmd.ExecuteReader

        Do While StoricoArticoliReader.Read

            ' The invariant culture writes decimals with a dot, e.g. 2.5, so the SQL text stays
            ' valid under a culture that uses a comma.
            Strsql = "update giacenze set giacenza = giacenza - " & _
            Convert.ToString(StoricoArticoliReader.Item("sommadiquantita"), CultureInfo.InvariantCulture) & " where rcodArticolo = " & _
            StoricoArticoliReader.Item("codArticolo") & _
            " and rcodmagazzino=" & MagazzinoScaricare

            ' The update goes through Conn because myconnection is still busy with the open
            ' reader.
            Dim CmdUpdateGiacenze As New OleDbCommand(Strsql, Conn)

            CmdUpdateGiacenze.ExecuteNonQuery()

        Loop
        StoricoArticoliReader.Close()

    End Sub

    Private Sub SottraiGiacenzeDaVenditaDiretta()

        Dim cmd As New OleDbCommand
        Dim StoricoArticoliReader As OleDbDataReader

        cmd.CommandType = CommandType.Text

        ' Same pattern as the document-line subtraction, applied to RigheSCarico.
        Strsql = "SELECT Articoli.CodArticolo, Sum(RigheSCarico.Quantita) AS SommaDiQuantita " & _
    " FROM Articoli LEFT JOIN RigheSCarico ON Articoli.CodArticolo = RigheSCarico.RcodArticolo " & _
    " GROUP BY Articoli.CodArticolo" & _
    " HAVING(((Sum(RigheSCarico.Quantita)) Is Not Null))"


        cmd.CommandText = strsql

        cmd.Connection = myconnection
        StoricoArticoliReader = cmd.ExecuteReader

        Do While StoricoArticoliReader.Read

            Strsql = "update giacenze set giacenza = giacenza - " & _
            Convert.ToString(StoricoArticoliReader.Item("SommaDiQuantita"), CultureInfo.InvariantCulture) & " where rcodArticolo = " & _
            StoricoArticoliReader.Item("codArticolo") & _
            " and rcodmagazzino=" & MagazzinoScaricare

            Dim CmdUpdateGiacenze As New OleDbCommand(Strsql, Conn)

            CmdUpdateGiacenze.ExecuteNonQuery()

        Loop
        StoricoArticoliReader.Close()

    End Sub

    Private Sub AggiungiGiacenzeDaCarico()

        Dim cmd As New OleDbCommand
        Dim StoricoArticoliReader As OleDbDataReader

        cmd.CommandType = CommandType.Text

        ' Grouping also by Quantita gives one row per article and distinct quantity. Loads of 5, 5
        ' and 3 yield rows of 10 and 3, and each row's sum is added, so the article still gains
        ' 13.
        Strsql = "  SELECT Sum(RigheCarico.Quantita) AS SommaQtaRigheDoc, Articoli.CodArticolo " &
                 " FROM Articoli LEFT JOIN RigheCarico " & _
        "ON Articoli.CodArticolo = RigheCarico.RCodArticolo " &
                 " GROUP BY Articoli.CodArticolo, RigheCarico.Quantita" & _
        " HAVING (RigheCarico.Quantita) Is Not Null "

        cmd.CommandText = Strsql

        cmd.Connection = myconnection
        StoricoArticoliReader = cmd.ExecuteReader


        Do While StoricoArticoliReader.Read

            Strsql = "update giacenze set giacenza = giacenza + " & _
            Convert.ToString(StoricoArticoliReader.Item("SommaQtaRigheDoc"), CultureInfo.InvariantCulture) & " where RcodArticolo = " & _
            StoricoArticoliReader.Item("codArticolo") & _
            " and rcodMagazzino=" & MagazzinoScaricare

            Dim CmdUpdateGiacenze As New OleDbCommand(Strsql, Conn)

            CmdUpdateGiacenze.ExecuteNonQuery()

        Loop
        StoricoArticoliReader.Close()

    End Sub

    ''' <summary>
    ''' Both connections are opened here and stay open until ChiudiConnessione closes them.
    ''' </summary>
    Sub New()
        myconnection.ConnectionString = strConn
        myconnection.Open()
        Conn.ConnectionString = strConn
        Conn.Open()
    End Sub

    Public Sub ChiudiConnessione()
        myconnection.Close()
        Conn.Close()
    End Sub

End Class
