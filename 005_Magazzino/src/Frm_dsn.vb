' Registers an ODBC data source for the database file named in PathDB and, when it can, builds the
' shared connection string strConn. The OK handler first writes the path straight into a
' per-machine registry key. Only if that throws does it fall back to the ODBC installer calls,
' either opening the driver's wizard or passing a null-delimited attribute list for a system DSN.
' The wizard checkbox decides which controls can be edited, because the wizard collects those
' parameters itself. On load the form may switch UI culture and relabel its controls before it
' sets the default path.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports System.Threading
Imports Microsoft.Win32
Imports System.Globalization

Public Class Frm_dsn
    Inherits System.Windows.Forms.Form
	
    Private Sub PulsanteOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PulsanteOK.Click
        ' Code For Create DSN (With Local registry access)
        'Note: It doesn't work for system DSN!
        Try
            ' CreateSubKey opens the key if it already exists, so a second run overwrites dbq
            ' instead of failing. The handle from this first call is closed at once. Without write
            ' access to LocalMachine an exception is thrown here, which sends control to the
            ' installer fallback.
            Registry.LocalMachine.CreateSubKey("Software\ODBC\ODBC.INI\Magazzino1").Close()
            Dim subkey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\ODBC\ODBC.INI\Magazzino1")
            subkey.SetValue("dbq", PathDB.Text)
            ' Close Registry
            subkey.Close()
            ' strConn is assigned only on this registry path; the fallback below never sets it and
            ' tells the user to restart instead.
            strConn = Get_ConnectionString(PathDB.Text, PassDb)
        Catch ex As Exception
            ' Errore Creating DSN

            ' Code For Create DSN (Without Local registry access)
            'Note: It works also for system DSN!
            Dim sSql As String
            Dim rc As Integer
            If WizardCheck.CheckState = CheckState.Checked Then
                sSql = NomeDSN.Text
                ' The form's window handle is the wizard's parent, and the DSN name is passed as
                ' its only attribute.
                rc = SQLCreateDataSource(Handle.ToInt32, sSql) ' This function starts the Wizard
            Else
                ' Create the SQL string needed by the API function
                ' Note: - it's composed by a seire of key-value pairs and each one is ended by the ASCIIZ null (Chr$(0))
                sSql = My.Resources._Frm_dsn.DSNUgual & NomeDSN.Text & vbNullChar
                sSql = sSql & My.Resources._Frm_dsn.DBQUgual & PathDB.Text & vbNullChar
                sSql = sSql & My.Resources._Frm_dsn.DESCRIPTIONUgual & Descrizione.Text & vbNullChar
                sSql = sSql & My.Resources._Frm_dsn.UIDUgual & Utente.Text & vbNullChar
                sSql = sSql & My.Resources._Frm_dsn.PWDUgual & Password.Text & vbNullChar
                sSql = sSql & My.Resources._Frm_dsn.DATABASEUgual & DatabasePred.Text & vbNullChar
                ' Each pair already ends in one null; this second null ends the whole list, the
                ' double-null layout the installer API reads.
                sSql = sSql & vbNullChar

                ' If the system-DSN option is unchecked, rc keeps its default 0 and the failure
                ' branch below runs.
                If _TipoDSN_1.Checked = True Then
                    ' Create a system data source on the local machine
                    rc = SQLConfigDataSource(0, ODBC_ADD_SYS_DSN, NomeDriver.Text, sSql)
                End If
            End If

            ' Option Strict Off lets the Integer act as a Boolean: any nonzero result counts as
            ' success and 0 as failure.
            If rc Then
                Try
                    System.Windows.Forms.Application.DoEvents()
                    ' The DoEvents calls on either side let the form repaint before and after the
                    ' 3000 ms blocking pause.
                    System.Threading.Thread.Sleep(3000) ' for pause in second
                    System.Windows.Forms.Application.DoEvents()
                    MsgBox(My.Resources._Frm_dsn.CreazioneDSNriuscitaconsuccessoriavviareilprogramma, MsgBoxStyle.Information, My.Resources._Frm_dsn.CreaDSN)
                    Me.Close()
                Catch
                    ' Any exception in the success steps above shows this service message, and the
                    ' form still closes.
                    MessageBox.Show(My.Resources._Frm_dsn.Serviziodatabsenonattivato, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Close()
                End Try
            Else
                MsgBox(My.Resources._Frm_dsn.CreazioneDSNfallita, MsgBoxStyle.Critical, My.Resources._Frm_dsn.CreaDSN)
                ' Set only on failure, so a caller that shows the form modally can tell this
                ' outcome apart.
                DialogResult = System.Windows.Forms.DialogResult.No
                Me.Close()
            End If
            ' Skips the closing success message, which belongs only to the registry path. That
            ' path leaves the form open.
            Return
        End Try

        MsgBox(My.Resources._Frm_dsn.CreazioneDSNriuscitaconsuccessoriavviareilprogramma, MsgBoxStyle.Information, My.Resources._Frm_dsn.CreaDSN)

    End Sub

    Private Sub WizardCheck_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WizardCheck.CheckStateChanged
        Dim Check1 As Boolean
        ' True when the wizard is off, because only then are the manual parameters used.
        Check1 = WizardCheck.CheckState = System.Windows.Forms.CheckState.Unchecked
        ParametriFrame.Enabled = Check1
        NomeDriverLabel.Enabled = Check1
        NomeDriver.Enabled = Check1
        PathDBLabel.Enabled = Check1
        PathDB.Enabled = Check1
        DescrizioneLabel.Enabled = Check1
        Descrizione.Enabled = Check1
        UtenteLabel.Enabled = Check1
        Utente.Enabled = Check1
        PasswordLabel.Enabled = Check1
        Password.Enabled = Check1
        DatabasePredLabel.Enabled = Check1
        DatabasePred.Enabled = Check1
        ' NomeDSN is left enabled because both the wizard and the manual path read it.
        _TipoDSN_1.Enabled = Check1
    End Sub

    Private Sub PathDB_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PathDB.MouseUp
        ' Sends the key sequence stored in the HOMEEnd resource to the focused text box after each
        ' click.
        SendKeys.Send(My.Resources._Frm_dsn.HOMEEnd)
    End Sub

    Private Sub PathDB_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PathDB.KeyPress
        If (e.KeyChar = Chr(13)) Then
            ' The Enter key is consumed and focus moves to the OK button before the keys are sent.
            e.Handled = True
            PulsanteOK.Focus()
            SendKeys.Send(My.Resources._Frm_dsn.HOMEEnd)
        End If
    End Sub
    Private Sub PulsanteOK_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PulsanteOK.KeyPress
        ' Escape mirrors Enter, moving focus from the OK button back to the path box.
        If (e.KeyChar = CChar(Microsoft.VisualBasic.ChrW(27))) Then
            e.Handled = True
            PathDB.Focus()
            SendKeys.Send(My.Resources._Frm_dsn.HOMEEnd)
        End If
    End Sub

    Private Sub Frm_dsn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The designer texts are Italian, so relabelling is only needed for other cultures.
        If nameCult <> "it-IT" Then
            Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
            Traduci()
        End If

        PathDB.Select()
        ' This runs after Traduci, so the startup-path default replaces the path Traduci assigns.
        PathDB.Text = System.Windows.Forms.Application.StartupPath & My.Resources._Frm_dsn.magazzinoPointaccdb

    End Sub

    Private Sub CMD_Apri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Apri.Click
        ' If the dialog is cancelled, PathDB keeps its current value.
        On Error Resume Next
        OpenFileDialog1.FileName = My.Resources._Frm_dsn.Pointaccdb
        OpenFileDialog1.InitialDirectory = Application.StartupPath
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            PathDB.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Resource lookups here follow the CurrentUICulture set in Load, so every label is reloaded in
    ''' that culture.
    ''' </summary>
    Private Sub Traduci()
        PulsanteOK.Text = My.Resources._Frm_dsn.Confermaattivazione
        WizardCheck.Text = My.Resources._Frm_dsn.Coninterfacciaguidata
        ParametriFrame.Text = My.Resources._Frm_dsn.ParametriDSN
        NomeDriver.Text = My.Resources._Frm_dsn.MicrosoftAccessDriverPointaccdb
        _TipoDSN_1.Text = My.Resources._Frm_dsn.DSNdisistema
        DatabasePred.Text = My.Resources._Frm_dsn.Magazzino
        Descrizione.Text = My.Resources._Frm_dsn.Magazzino
        PathDB.Text = My.Resources._Frm_dsn.CProgrammiZalnorelGestioneMagazzinoMagazzinoPointaccdb
        NomeDriverLabel.Text = My.Resources._Frm_dsn.Nomedeldriver
        DatabasePredLabel.Text = My.Resources._Frm_dsn.Databasepredefinito
        PasswordLabel.Text = My.Resources._Frm_dsn.Password
        UtenteLabel.Text = My.Resources._Frm_dsn.NomeUtente
        DescrizioneLabel.Text = My.Resources._Frm_dsn.Descrizione
        PathDBLabel.Text = My.Resources._Frm_dsn.PercorsoDB
        NomeDSN.Text = My.Resources._Frm_dsn.MagazzinoUno
        NomeDSNLabel.Text = My.Resources._Frm_dsn.NomedelDSNdacreare
        CMD_Apri.Text = My.Resources._Frm_dsn.PointPointPoint
        Text = My.Resources._Frm_dsn.CreazioneDSNeConnessioneDatabase
    End Sub
End Class
