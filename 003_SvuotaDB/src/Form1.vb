Imports System.Data.OleDb
Public Class Form1
    Public strsql As String
    Private Conn As New OleDbConnection
    Public PassDb As String = "q"
    ''' <summary>
    ''' The connection string is built when the form is created, pointing at Magazzino.accdb in the
    ''' application's startup folder.
    ''' </summary>
    Public strConn As String = Get_ConnectionString(Application.StartupPath & "\Magazzino.accdb", PassDb)

    ''' <summary>
    ''' Ritorna una stringa contenente un Connection String valido.
    ''' </summary>
    ''' <param name="PathDataBase">Percorso del database.</param>
    ''' <param name="Password">Password del database.</param>
    ''' <returns>Retorna una stringa contenente un connection string.</returns>
    Public Function Get_ConnectionString(ByVal PathDataBase As String, ByVal Password As String) As String

        Dim strConnection As String

        ' The ACE OLE DB provider opens the Access file, and the password goes in the Jet
        ' OLEDB:Database Password key.
        strConnection = _
        "Provider=Microsoft.ACE.OLEDB.12.0;" & _
        "Data Source=" & PathDataBase & ";" & _
        "Jet OLEDB:Database Password=" & Password & ";"

        Return strConnection
    End Function

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Conn.ConnectionString = strConn
            Conn.Open()
        Catch ex As Exception
            MsgBox("errore nella connessione")
            ' If the connection fails, Load stops after the message and the form stays open with
            ' nothing deleted.
            Exit Sub
        End Try
        Dim dt As DataTable
        Dim tabella As String
        ' This schema table lists the database's tables, with the name in column 2 and the type
        ' (such as VIEW) in column 3.
        dt = Conn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, Nothing)


        Dim cmd As OleDbCommand
        cmd = New OleDbCommand(strsql, Conn)
        ProgressBar1.Visible = True
        ' The bar advances once per outer pass, so its maximum equals the number of schema rows.
        ProgressBar1.Maximum = dt.Rows.Count
        ProgressBar1.Value = 0
        Try
            ' This clears GUID on every Servers row, and any error here is ignored.
            cmd = New OleDbCommand("Update Servers set [GUID]=''", Conn)
            cmd.ExecuteNonQuery()
            Application.DoEvents()
        Catch ex As Exception

        End Try


        ' The full delete sweep runs once per schema row, so a delete that fails on one pass is
        ' tried again on the next; with 5 rows, a table gets up to 5 attempts.
        For contapass = 0 To dt.Rows.Count - 1
            For i = 0 To dt.Rows.Count - 1
                ' Names starting with MSYS are skipped, ignoring case.
                If UCase(Strings.Left(dt.Rows(i).Item(2), 4)) <> "MSYS" Then
                    tabella = dt.Rows(i).Item(2)
                Else
                    Continue For
                End If

                ' Rows in these listed tables are kept.
                Select Case UCase(tabella)
                    Case UCase("comuni"), UCase("Province"), UCase("Servers")  'lasciare Servers
                        Continue For
                    Case UCase("Impostazioni"), UCase("Magazzino")
                        Continue For
                    Case UCase("Tabelle")
                        Continue For
                End Select

                strsql = "DELETE  FROM [" & tabella & "]"
                cmd = New OleDbCommand(strsql, Conn)
                Try
                    cmd.ExecuteNonQuery()
                    Application.DoEvents()
                Catch ex As Exception
                    ' An error is shown only on the last pass, and never for views.
                    If contapass = dt.Rows.Count - 1 And dt.Rows(i).Item(3) <> "VIEW" Then MsgBox("errore nella cancellazione della tabella " & tabella & ": " & ex.Message)
                End Try
            Next
            ProgressBar1.Value = ProgressBar1.Value + 1
        Next
        ProgressBar1.Visible = False

        Conn.Close()
        ' The form closes once every pass is done.
        Me.Close()

    End Sub

End Class
