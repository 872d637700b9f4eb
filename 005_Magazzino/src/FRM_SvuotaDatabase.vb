''' <summary>
''' Empties the database after the user confirms, keeping the comuni, Province and Servers tables.
''' It opens an OleDb connection from strConn, reads the table list from the schema, and runs a
''' DELETE on each non-system table, blanking the Servers GUID column after each one. The whole pass
''' repeats once per schema row, and each repeat advances a progress bar. The progress value goes
''' through the shared indiceProgress field, which invokeMethod reads on the UI thread.
''' </summary>
Public Class FRM_SvuotaDatabase
    Dim Conn As New OleDb.OleDbConnection
    Private indiceProgress As Integer
    Delegate Sub InvokeDelegate()

    Private Sub CMD_SvuotaDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_SvuotaDatabase.Click
        Dim indice As Integer
        Dim IndiceTabella As Integer
        Dim Comando As OleDb.OleDbCommand
        Dim Tabella As DataTable
        Dim NomeTabella As String
        Dim Errore As String = ""
        If MsgBox(My.Resources._FRM_SvuotaDatabase.Seisicurodisvuotareildatabaseognidatosalvatoverracancellato, MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "svuota") = MsgBoxResult.No Then
            Exit Sub
        End If
        Try
            Conn.ConnectionString = strConn
            Conn.Open()
        Catch ex As Exception
            MsgBox(My.Resources._FRM_SvuotaDatabase.errorenellaconnessione)
            Exit Sub
        End Try

        ' Each schema row holds TABLE_NAME at index 2 and TABLE_TYPE at index 3. Views and system
        ' tables are listed as well as base tables.
        Tabella = Conn.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, Nothing)
        Comando = New OleDb.OleDbCommand(strsql, Conn)
        ProgressBar1.Visible = True
        ' The maximum equals the outer loop's count, so the last pass sets the value exactly to
        ' the maximum, e.g. 5 rows give 1 to 5.
        ProgressBar1.Maximum = Tabella.Rows.Count
        ProgressBar1.Value = 0
        For indice = 0 To Tabella.Rows.Count - 1
            ' Errore is cleared on every pass and overwritten on each failure, so only the last
            ' failing table of the last pass is shown.
            Errore = ""
            For IndiceTabella = 0 To Tabella.Rows.Count - 1
                ' Names starting with MSYS in any case are skipped.
                If Not UCase(Strings.Left(Tabella.Rows(IndiceTabella).Item(2), 4)) = "MSYS" Then
                    NomeTabella = Tabella.Rows(IndiceTabella).Item(2)
                    If (UCase(NomeTabella) <> UCase("comuni")) And (UCase(NomeTabella) <> UCase("Province")) And (UCase(NomeTabella) <> UCase("Servers")) Then
                        strsql = "DELETE  FROM [" & NomeTabella & "]"
                        Comando = New OleDb.OleDbCommand(strsql, Conn)
                        ' Errors do not stop the other tables; the last pass's errors are reported at the end.
                        Try
                            Comando.ExecuteNonQuery()
                            Application.DoEvents()
                        Catch ex As Exception
                            ' A failure on a row that is not a base table is not recorded.
                            If Tabella.Rows(IndiceTabella).Item(3) = "TABLE" Then Errore = NomeTabella & ": " & ex.Message
                        End Try
                        Try
                            ' This update runs once for every table deleted, and any failure is
                            ' ignored.
                            Comando = New OleDb.OleDbCommand("Update Servers set GUID=''", Conn)
                            Comando.ExecuteNonQuery()
                            Application.DoEvents()
                        Catch ex As Exception

                        End Try
                    End If
                End If
            Next
            'lo carichiamo nella variabile che viene letta dalla invokeMethod
            indiceProgress = indice + 1
            '"BeginInvoke" non aspetta il risultato!! continua e quando ha un risultato lo manda al update
            ProgressBar1.BeginInvoke(New InvokeDelegate(AddressOf invokeMethod))
        Next

        ProgressBar1.Visible = False
        Conn.Close()
        If Errore <> "" Then
            MsgBox(Errore, MsgBoxStyle.Critical, My.Resources._FRM_SvuotaDatabase.Svuotadatabase)
        Else
            MsgBox(My.Resources._FRM_SvuotaDatabase.Puliziacompletata, MsgBoxStyle.Information, My.Resources._FRM_SvuotaDatabase.Svuotadatabase)
        End If
    End Sub

    ''' <summary>
    ''' This runs later from the message queue, for example during DoEvents. It reads indiceProgress
    ''' at that moment, so intermediate values can be skipped.
    ''' </summary>
    Private Sub invokeMethod()
        ' A value above the bar's maximum is shown as the maximum.
        If indiceProgress > ProgressBar1.Maximum Then
            indiceProgress = ProgressBar1.Maximum
        End If
        'per il progresbar
        ProgressBar1.Value = indiceProgress
    End Sub

    Private Sub FRM_SvuotaDatabase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not nameCult = "it-IT" Then
            Dim dellaCultura As New System.Globalization.CultureInfo(nameCult)
            ' The UI culture is set so that resource lookups follow nameCult.
            System.Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(nameCult)
            Traduci()
        End If
    End Sub
    Private Sub Traduci()
    End Sub
End Class
