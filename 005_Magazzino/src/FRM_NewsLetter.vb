' A newsletter editor form whose toolbar formats rich text and loads or saves RTF, TXT and HTML
' files, and which sends the content as HTML email to each address in a MySQL table. Each toolbar
' click is routed by the button's Tag, then UpdateToolbar resyncs the pushed states from the
' current selection. Selection changes trigger the same refresh unless the control is updating
' itself. Sending calls Connect to open the shared connection, fills a DataTable from the
' newsletter table, and mails each row through an SmtpClient built from the server text box.
Imports MySql.Data.MySqlClient
Imports System.Globalization
Imports System.Threading
Imports System.IO

Public Class FRM_NewsLetter
    ''' <summary>
    ''' Shared by Connect and Invia. Invia closes it on every exit after a successful Connect, so
    ''' the next send can set the connection string and open it again.
    ''' </summary>
    Private ConMysql As New MySqlConnection

    Private Sub tb1_ButtonClick(ByVal sender As Object, ByVal e As _
 System.Windows.Forms.ToolBarButtonClickEventArgs) _
 Handles tb1.ButtonClick
        ' A Tag matching no Case does nothing here, but UpdateToolbar still runs below.
        Select Case e.Button.Tag.ToString()
            Case "Invia"
                Invia()

            Case "Nuovo"
                Me.richTextBox1.Clear()
            Case "Bold"
                If Me.richTextBox1.SelectionFont IsNot Nothing Then
                    ' Xor flips only the Bold bit and keeps the other styles, e.g. Bold+Italic Xor
                    ' Bold gives Italic. SelectionFont is Nothing when the selection mixes fonts,
                    ' so the toggle is skipped in that case.
                    Me.richTextBox1.SelectionFont = _
     New Font(richTextBox1.SelectionFont, _
     richTextBox1.SelectionFont.Style Xor FontStyle.Bold)
                End If

            Case "Italic"
                If Me.richTextBox1.SelectionFont IsNot Nothing Then
                    Me.richTextBox1.SelectionFont = _
     New Font(richTextBox1.SelectionFont, _
     richTextBox1.SelectionFont.Style Xor FontStyle.Italic)
                End If

            Case "Underline"
                If Me.richTextBox1.SelectionFont IsNot Nothing Then
                    Me.richTextBox1.SelectionFont = _
     New Font(richTextBox1.SelectionFont, _
     richTextBox1.SelectionFont.Style Xor FontStyle.Underline)
                End If

            Case "Strikeout"
                If Me.richTextBox1.SelectionFont IsNot Nothing Then
                    Me.richTextBox1.SelectionFont = _
     New Font(richTextBox1.SelectionFont, _
     richTextBox1.SelectionFont.Style Xor FontStyle.Strikeout)
                End If

            Case "Super"
                ' The button's Pushed state decides the action. Turning superscript on also clears
                ' subscript, so this path never sets both.
                If Me.tbbSuperScript.Pushed Then
                    Me.richTextBox1.SetSuperScript(True)
                    Me.richTextBox1.SetSubScript(False)
                Else
                    Me.richTextBox1.SetSuperScript(False)
                End If

            Case "Sub"
                If Me.tbbSubScript.Pushed Then
                    Me.richTextBox1.SetSubScript(True)
                    Me.richTextBox1.SetSuperScript(False)
                Else
                    Me.richTextBox1.SetSubScript(False)
                End If

            Case "Left"
                Me.richTextBox1.SelectionAlignment = _
     HorizontalAlignment.Left

            Case "Right"
                Me.richTextBox1.SelectionAlignment = _
     HorizontalAlignment.Right

            Case "Center"
                Me.richTextBox1.SelectionAlignment = _
     HorizontalAlignment.Center

            Case "Open"
                Try
                    ' The extension is lowercased so ".RTF" matches. Any other extension is
                    ' silently ignored.
                    If ofd1.ShowDialog() = DialogResult.OK AndAlso _
    ofd1.FileName.Length > 0 Then
                        Dim ext As String = _
        Path.GetExtension(ofd1.FileName).ToLower()
                        If ext = ".rtf" Then
                            Me.richTextBox1.LoadFile(ofd1.FileName, _
        RichTextBoxStreamType.RichText)
                        ElseIf ext = ".txt" Then
                            Me.richTextBox1.LoadFile(ofd1.FileName, _
        RichTextBoxStreamType.PlainText)
                        ElseIf ext = ".htm" OrElse ext = ".html" Then
                            Dim sr As StreamReader = _
         File.OpenText(ofd1.FileName)
                            Dim strText As String = sr.ReadToEnd()
                            sr.Close()
                            ' The file's whole text is handed to AddHTML, which converts the
                            ' markup into formatted content.
                            Me.richTextBox1.AddHTML(strText)
                        End If
                    End If
                Catch
                    MessageBox.Show("There was an error loading the file: " & _
    ofd1.FileName)
                End Try
            Case "Save"
                If sfd1.ShowDialog() = DialogResult.OK AndAlso _
    sfd1.FileName.Length > 0 Then
                    Dim ext As String = _
        Path.GetExtension(sfd1.FileName).ToLower()
                    ' The inner Try catches HTML export errors and the outer one catches RTF and
                    ' TXT save errors, so each shows the same message.
                    Try
                    If ext = ".rtf" Then
                        ' With no stream type given, SaveFile writes rich text.
                        Me.richTextBox1.SaveFile(sfd1.FileName)
                    ElseIf ext = ".txt" Then
                        Me.richTextBox1.SaveFile(sfd1.FileName, _
         RichTextBoxStreamType.PlainText)
                    ElseIf ext = ".htm" OrElse ext = ".html" Then
                        Try
                            Dim htmlOutput As String = _
           Me.richTextBox1.GetHTML(True, True)
                            If File.Exists(sfd1.FileName) Then
                                File.Delete(sfd1.FileName)
                            End If

                            Dim sw As StreamWriter = _
           File.CreateText(sfd1.FileName)
                            sw.Write(htmlOutput)
                            sw.Close()
                        Catch
                            MessageBox.Show(("There was an error saving the file: " _
              + sfd1.FileName))
                        End Try
                    End If
                    Catch
                        MessageBox.Show(("There was an error saving the file: " _
              + sfd1.FileName))
                    End Try
                End If
            Case "Font"
                ' When the selection mixes fonts, the dialog is seeded with the control's base
                ' font. On OK the whole control's font is then replaced.
                If Me.richTextBox1.SelectionFont IsNot Nothing Then
                    fontDialog1.Font = Me.richTextBox1.SelectionFont
                Else
                    fontDialog1.Font = Me.richTextBox1.Font
                End If
                If fontDialog1.ShowDialog() = DialogResult.OK Then
                    If Me.richTextBox1.SelectionFont IsNot Nothing Then
                        Me.richTextBox1.SelectionFont = fontDialog1.Font
                    Else
                        Me.richTextBox1.Font = fontDialog1.Font
                    End If
                End If

            Case "Color"
                Me.colorDialog1.Color = Me.richTextBox1.SelectionColor
                If Me.colorDialog1.ShowDialog() = DialogResult.OK Then
                    Me.richTextBox1.SelectionColor = colorDialog1.Color
                End If
        End Select

        ' Runs after every action so the toggle buttons reflect the formatting that was just
        ' applied.
        Me.UpdateToolbar()

    End Sub

    Private Sub richTextBox1_SelectionChanged(ByVal sender As Object, _
     ByVal e As System.EventArgs)
        ' Skips the refresh while the control reports InternalUpdating, so its own intermediate
        ' changes don't repaint the toolbar.
        If Not Me.richTextBox1.InternalUpdating Then
            Me.UpdateToolbar()
        End If
    End Sub 'richTextBox1_SelectionChanged


    ''' <summary>
    ''' Reads the base font when a mixed selection leaves SelectionFont Nothing, so the style
    ''' buttons show the control's default.
    ''' </summary>
    Public Sub UpdateToolbar()
        Dim font As Font
        If Me.richTextBox1.SelectionFont IsNot Nothing Then
            font = Me.richTextBox1.SelectionFont
        Else
            font = Me.richTextBox1.Font
        End If

        Me.tbbBold.Pushed = font.Bold
        Me.tbbItalic.Pushed = font.Italic
        Me.tbbUnderline.Pushed = font.Underline
        Me.tbbStrikeout.Pushed = font.Strikeout
        Me.tbbLeft.Pushed = _
         (Me.richTextBox1.SelectionAlignment = HorizontalAlignment.Left)
        Me.tbbCenter.Pushed = _
         (Me.richTextBox1.SelectionAlignment = HorizontalAlignment.Center)
        Me.tbbRight.Pushed = _
         (Me.richTextBox1.SelectionAlignment = HorizontalAlignment.Right)
        Me.tbbSuperScript.Pushed = _
         Me.richTextBox1.IsSuperScript()
        Me.tbbSubScript.Pushed = _
         Me.richTextBox1.IsSubScript()
    End Sub 'UpdateToolbar

    Private Function Connect() As Boolean

        Dim classeConnessioni = New CLS_Connessioni()
        ' The connection string is fetched outside the Try, so a failure there reaches the caller
        ' instead of the message box.
        Dim strCon = classeConnessioni.ConnMysql()
        classeConnessioni = Nothing

        Try

            'Create a MySqlConnection object based on the connection string
            ConMysql.ConnectionString = strCon

            'Open the connection
            ConMysql.Open()

            Return True
        Catch ex As Exception
            'Return the exception information in a MsgBox 
            MsgBox("Errore nella connessione al server")
            Return False
        End Try
    End Function

    Private Sub Invia()
        If Me.richTextBox1.Text = "" Then
            MsgBox("Attenzione digitare la newsletter da spedire", MsgBoxStyle.Critical, "newsLetter")
            Exit Sub
        End If

        If Not Connect() Then Exit Sub

        ' The HTML is built once and reused as the body of every message.
        Dim HTML As String = Me.richTextBox1.GetHTML(True, True)

        Dim mittente As String = "NewsLetter"
        ' All columns are read, but only "Mail" is used.
        Dim sql As String = "SELECT * FROM newsletter "
        Dim cmd As New MySqlCommand(sql, Me.ConMysql)
        Dim ds As New MySqlDataAdapter(cmd)
        Dim dt As New DataTable
        Try
            ds.Fill(dt)
        Catch ex As Exception
            MsgBox(ex.Message)
            ConMysql.Close()
            Exit Sub
        End Try

        Me.GRP_boxProgresso.Visible = True

        ' Maximum counts every row, including blank ones that are skipped without advancing the
        ' bar. With 10 rows and 2 blank addresses, for example, the bar ends at 8.
        Me.ProgressBar1.Maximum = dt.Rows.Count
        Me.ProgressBar1.Value = 0

        For i As Long = 0 To dt.Rows.Count - 1

            ' Concatenating with an empty string turns a null Mail value into empty text, so null
            ' and blank addresses are both skipped.
            If dt.Rows(i)("Mail") & "" = "" Then Continue For
            ' i is zero-based, so the first mail shows "Invio Mail: 0, di: 10" for 10 rows.
            Me.LBL_Inviomail.Text = "Invio Mail: " & i & ", di: " & dt.Rows.Count

            Try
            ' Arguments are sender, recipient, subject and body. The subject is always
            ' "NewsLetter" and the sender comes from TXT_Mittente. An invalid address throws here.
            Dim ImailMessage As New System.Net.Mail.MailMessage(Me.TXT_Mittente.Text, dt.Rows(i)("Mail") & "", mittente, HTML)
            ImailMessage.IsBodyHtml = True

            ' A new client is created for each recipient, with the host taken from the text box
            ' and the default port.
            Dim Smtpclient As New System.Net.Mail.SmtpClient(Me.TXT_Server.Text)

                Smtpclient.Send(ImailMessage)
            Catch ex As Exception
                MsgBox(ex.Message)
                ConMysql.Close()
                Exit Sub
            End Try

            Me.ProgressBar1.Value = Me.ProgressBar1.Value + 1
        Next

        Me.GRP_boxProgresso.Visible = False
        ConMysql.Close()

    End Sub

    Private Sub FRM_NewsLetter_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Italian needs no change. Any other culture name replaces the thread's UI culture before
        ' Traduci runs, and a name that .NET doesn't recognise throws here.
        If nameCult <> "it-IT" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
            Traduci()
        End If
    End Sub

    Private Sub Traduci()

    End Sub
End Class
