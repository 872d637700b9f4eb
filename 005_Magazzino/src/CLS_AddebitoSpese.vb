' Keeps an "AddebitaSpese" flag in tabella_generale, shown as checkboxes in a ListView, on one
' OleDb connection that the constructor opens and ChiudiConnessione closes. CaricaLista fills the
' list from the rows whose tipologia starts with "po". Modifica writes every item's checked state
' back, keyed on the same two columns.
Imports System
Public Class CLS_AddebitoSpese

    Dim ConOledb As New System.Data.OleDb.OleDbConnection

    Function Modifica(ByVal lst As ListView, ByVal progress As ProgressBar) As String
        Dim sqlC As String
        Dim i As Integer
        Dim controllo As String
        Dim strSql As String
        ' The extra step keeps Value, which reaches at most Count - 1, inside the range.
        progress.Maximum = lst.Items.Count + 1
        Dim n As Integer = 0
        For i = n To lst.Items.Count - 1
            ' The flag is stored as the text "1" or "0", the same value that CaricaLista tests
            ' when it sets the checkbox.
            If lst.Items(i).Checked Then
                controllo = "1"
            Else
                controllo = "0"
            End If
            'update
            sqlC = "update tabella_generale set AddebitaSpese=? where Tipologia = ? and descrizione= ?"

            ' OleDb binds "?" placeholders by position, so the three values must be added in the
            ' order the SQL uses them. Item text is the tipologia and SubItems(1) is the
            ' description, as CaricaLista lays them out.
            Dim cmd2 As New System.Data.OleDb.OleDbCommand(sqlC, ConOledb)
            cmd2.Parameters.AddWithValue("?", controllo)
            cmd2.Parameters.AddWithValue("?", lst.Items(i).Text)
            cmd2.Parameters.AddWithValue("?", lst.Items(i).SubItems(1).Text)
            Try
                cmd2.ExecuteNonQuery()

            Catch ex As Exception
                ' The first failing update ends the loop and returns the error text, so the items
                ' after it are not written.
                strSql = ex.Message
                Return strSql

            End Try
            progress.Value = i

        Next i
        progress.Value = 0
        ' strSql is only assigned in the Catch, so a run with no errors returns Nothing.
        Return strSql
    End Function

    Sub CaricaLista(ByVal lst As ListView)
        Dim rs As System.Data.OleDb.OleDbDataReader
        Dim It As ListViewItem
        Dim cmd As New System.Data.OleDb.OleDbCommand
        Dim i As Integer
        lst.Items.Clear()
        lst.Columns.Clear()


        lst.Columns.Add("tipologia", 120, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione", 220, HorizontalAlignment.Left)


        Dim strSQL As String = "SELECT * FROM `tabella_generale` where left(tipologia,2)='po' order by descrizione"
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strSQL
        cmd.Connection = Me.ConOledb
        rs = cmd.ExecuteReader()
        lst.Visible = False
        ' i follows the index of the item just added, so that its subitem and checkbox go on the
        ' right row.
        Do While rs.Read
            lst.Items.Add(rs("tipologia") & "")
            lst.Items(i).SubItems.Add(rs("Descrizione") & "")

            If rs("AddebitaSpese") & "" = "1" Then
                lst.Items(i).Checked = True
            End If
            i = i + 1
        Loop
        lst.Visible = True
        rs.Close()
    End Sub

    Public Sub New()
        ConOledb.ConnectionString = strConn
        'Apro la connessione
        ConOledb.Open()
    End Sub

    Public Sub ChiudiConnessione()
        ConOledb.Close()

    End Sub


End Class
