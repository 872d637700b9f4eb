' Windows Forms dialog that registers an ODBC data source, either by opening the ODBC setup wizard
' for a given name or by building a null-separated attribute list from the form fields and calling
' SQLConfigDataSource for a system DSN. The wizard check box decides which of the two paths OK
' takes and enables the manual fields only when it is cleared. The OK handler reports success or
' failure and always closes the form. Keyboard, mouse and load handlers move focus between the
' database path box and the OK button and select the path text with simulated keystrokes.
Option Strict Off
Option Explicit On
Public Class Frm_dsn

    ''' <summary>
    ''' Windows Forms and the open-file dialog need a single-threaded apartment on the UI thread.
    ''' </summary>
    <System.STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Frm_dsn())
    End Sub

    Private Sub PulsanteOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PulsanteOK.Click
        Dim STRDataSource As String
        Dim LNGReturn As Integer
        If WizardCheck.CheckState = System.Windows.Forms.CheckState.Checked Then
            STRDataSource = NomeDSN.Text
            ' The form handle is passed as the parent window of the wizard, which starts with the
            ' typed DSN name.
            LNGReturn = SQLCreateDataSource(Me.Handle.ToInt32, STRDataSource)
        Else
            'Creazione della stringa corretta da passare al metodo SQLConfig:
            STRDataSource = "DSN=" & NomeDSN.Text & Chr(0)
            STRDataSource = STRDataSource & "DBQ=" & PathDB.Text & Chr(0)
            STRDataSource = STRDataSource & "DESCRIPTION=" & Descrizione.Text & Chr(0)
            STRDataSource = STRDataSource & "UID=" & Utente.Text & Chr(0)
            STRDataSource = STRDataSource & "PWD=" & Password.Text & Chr(0)
            STRDataSource = STRDataSource & "DATABASE=" & DatabasePred.Text & Chr(0)
            ' The extra Chr(0) ends the list with a double null, as the attribute list format
            ' requires, e.g. "DSN=x\0DBQ=c:\a.mdb\0...DATABASE=\0\0".
            STRDataSource = STRDataSource & Chr(0)
            ' If this option is not checked, no call is made and LNGReturn stays 0, so the failure
            ' message is shown.
            If _TipoDSN_1.Checked = True Then
                ' A parent window of 0 makes the call run without showing any setup dialog.
                LNGReturn = SQLConfigDataSource(0, ODBC_ADD_SYS_DSN, NomeDriver.Text, STRDataSource)
            End If
        End If
        ' Any nonzero return value counts as True, i.e. success.
        If LNGReturn Then
            Try
                ' Pending messages are processed and the UI thread then sleeps about four seconds
                ' in total before the success message appears.
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(3000)
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1000)
                MsgBox("Creazione DSN riuscita con successo, riavviare il programma!", MsgBoxStyle.Information, "Crea DSN")
                Me.Close()
            Catch
                ' Any exception raised while waiting or showing the message ends up here.
                MessageBox.Show("Servizio databse non attivato", "Hotel Manager", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
                Me.Close()
            End Try
        Else
            MsgBox("Creazione DSN fallita!", MsgBoxStyle.Critical, "Crea DSN")
            Me.Close()
        End If
    End Sub

    Private Sub WizardCheck_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WizardCheck.CheckStateChanged
        Dim Indice As Boolean
        Indice = WizardCheck.CheckState = System.Windows.Forms.CheckState.Unchecked
        ' Indice is True only when the wizard is off, so the manual parameter fields can be edited
        ' only in that mode.
        If WizardCheck.Checked = True Then
            Indice = False
        Else
            Indice = True
        End If
        ' Each label and field enabled here has its value read by PulsanteOK_Click in manual mode.
        ParametriFrame.Enabled = Indice
        NomeDriverLabel.Enabled = Indice
        NomeDriver.Enabled = Indice
        PathDBLabel.Enabled = Indice
        PathDB.Enabled = Indice
        DescrizioneLabel.Enabled = Indice
        Descrizione.Enabled = Indice
        UtenteLabel.Enabled = Indice
        Utente.Enabled = Indice
        PasswordLabel.Enabled = Indice
        Password.Enabled = Indice
        DatabasePredLabel.Enabled = Indice
        DatabasePred.Enabled = Indice
        _TipoDSN_1.Enabled = Indice
    End Sub

    ''' <summary>
    ''' Home followed by Shift+End selects the text from the start to the end of the line.
    ''' </summary>
    Private Sub PathDB_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PathDB.MouseUp
        'Seleziona tutto il testo
        '-----------------------------------------------
        SendKeys.Send("{HOME}+{End}")
        '-----------------------------------------------
    End Sub

    Private Sub PathDB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PathDB.KeyPress
        'e.KeyChar = 13 indica il tasto invio
        '------------------------------------
        If e.KeyChar = Chr(13) Then ' Se è stato premuto INVIO...
            ' Marking the key as handled stops the Enter key from reaching the text box.
            e.Handled = True ' la sequenza di tasti non viene  trasmessa
            PulsanteOK.Focus() ' porta il focus sul pulsante  OK
            '-----------------------------------------------
            SendKeys.Send("{HOME}+{End}") 'Seleziona tutto il testo
            '-----------------------------------------------
        End If
    End Sub

    Private Sub PulsanteOK_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PulsanteOK.KeyPress
        'e.KeyChar = 27 indica il tasto Esc
        '----------------------------------
        If e.KeyChar = Chr(27) Then ' Se è stato premuto ESC...
            ' Esc on OK sends the user back to the path box with its text selected, so it can be
            ' retyped.
            e.Handled = True ' la sequenza di tasti non viene  trasmessa
            PathDB.Focus() ' porta il focus sulla textbox
            SendKeys.Send("{HOME}+{End}") 'Seleziona tutto il testo
        End If
    End Sub

    Private Sub Frm_dsn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Seleziona tutto il testo all'apertura del form
        '-----------------------------------------------
        PathDB.Select()
        ' The keystrokes go to the focused control, so PathDB must be selected first.
        SendKeys.Send("{HOME}+{End}")
        '-----------------------------------------------
    End Sub

    Private Sub CMD_Apri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Apri.Click
        ' The file name pattern limits the listed entries to .mdb files, and browsing starts in
        ' the application folder.
        OpenFileDialog1.FileName = "*.mdb"
        OpenFileDialog1.InitialDirectory = System.Windows.Forms.Application.StartupPath
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The path is replaced only when the user confirms the dialog.
            PathDB.Text = OpenFileDialog1.FileName
        End If
    End Sub
End Class
