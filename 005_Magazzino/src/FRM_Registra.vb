Imports System.globalization
Imports System.threading
''' <summary>
''' Registration form: it shows a string derived from the machine and accepts a registration string.
''' Callers read Registrato after the form closes to learn whether registration succeeded.
''' </summary>
Public Class FRM_Registra
    ''' <summary>
    ''' Set to True only in CMD_Registra_Click, after Controllo has passed and the key has been
    ''' saved.
    ''' </summary>
    Public Registrato As Boolean = False
    ''' <summary>
    ''' Filled on Load from Modulo_Registrazione.RestituisciSerialeDisco. Controllo and
    ''' CMD_Registra_Click both rely on it, so they are valid only after Load has run.
    ''' </summary>
    Dim serialedisco As String

    Const FILE_ATTRIBUTE_HidDEN = &H2
    Private Sub FRM_Registra_Lo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ci As System.Globalization.CultureInfo
        ' Any culture other than "it-IT" switches the thread's UI culture first, so that Traduci
        ' reads resource strings for that culture. For "it-IT" the designer texts stay as they
        ' are.
        If nameCult <> "it-IT" Then
            ci = New System.Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()

        End If
        serialedisco = Modulo_Registrazione.RestituisciSerialeDisco()
        ' The displayed string is the serial after two Encrypt passes. The accepted registration
        ' string is the same chain with one more pass (see Controllo).
        TXT_Stringa.Text = Modulo_Registrazione.Encrypt(Modulo_Registrazione.Encrypt(serialedisco))
        ' Treats the program as already registered when the stored FirstKey, run through Decrypt,
        ' equals the current serial. CMD_Registra_Click stores that key as one Encrypt pass of the
        ' serial.
        If serialedisco = Modulo_Registrazione.Decrypt(GetSetting(Application.ProductName, My.Resources._FRM_Registra.Startup, "FirstKey", "")) Then
            LBL_ProgrammaRegistrato.Visible = True
        End If
    End Sub

    Private Sub CMD_Registra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Registra.Click
        If Controllo() = False Then
            Exit Sub
        End If
        ' Persists the key under the product name and the Startup resource section, where the Load
        ' handler looks for it next time.
        SaveSetting(Application.ProductName, My.Resources._FRM_Registra.Startup, "FirstKey", Modulo_Registrazione.Encrypt(serialedisco))
        MsgBox("Programma registrato", MsgBoxStyle.Information, My.Resources._FRM_Registra.Registrazione)
        Registrato = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Shows a message and returns False when the field is empty or the text differs from the
    ''' expected string. Returns True otherwise.
    ''' </summary>
    Private Function Controllo() As Boolean
        If TXT_StringaRegistrazione.Text = "" Then
            MsgBox(My.Resources._FRM_Registra.Attenzioneinserireilcodicediregistrazione, MsgBoxStyle.Information, My.Resources._FRM_Registra.Registrazione)
            Return False
        End If
        ' Expected code is three Encrypt passes of the serial, compared as whole strings.
        If Modulo_Registrazione.Encrypt(Modulo_Registrazione.Encrypt(Modulo_Registrazione.Encrypt(serialedisco))) <> TXT_StringaRegistrazione.Text Then
            MsgBox(My.Resources._FRM_Registra.Attenzionecodiceerrato, MsgBoxStyle.Critical, My.Resources._FRM_Registra.Registrazione)
            Return False
        End If
        Return True
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Reapplies fonts, texts and help strings from the localized resources. It runs only after
    ''' CurrentUICulture has been changed in Load.
    ''' </summary>
    Private Sub Traduci()
        TXT_Stringa.Font = New System.Drawing.Font(My.Resources._FRM_Registra.MicrosoftSansSerif, 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(TXT_Stringa, My.Resources._FRM_Registra.Spedirelastringavisualizzatainmododaregistrareilproprioprodotto)
        Label1.Font = New System.Drawing.Font(My.Resources._FRM_Registra.MicrosoftSansSerif, 9.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label1.Text = My.Resources._FRM_Registra.StringadaRiferire
        Label2.Font = New System.Drawing.Font(My.Resources._FRM_Registra.MicrosoftSansSerif, 9.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label2.Text = My.Resources._FRM_Registra.Stringaperlaregistrazione
        TXT_StringaRegistrazione.Font = New System.Drawing.Font(My.Resources._FRM_Registra.MicrosoftSansSerif, 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(TXT_StringaRegistrazione, My.Resources._FRM_Registra.inserirequilastringaperlaregistrazioneottenutatramiteregistrazione)
        CMD_Registra.Font = New System.Drawing.Font(My.Resources._FRM_Registra.MicrosoftSansSerif, 9.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(CMD_Registra, My.Resources._FRM_Registra.Registrailprodotto)
        CMD_Registra.Text = My.Resources._FRM_Registra.Registra
        LBL_ProgrammaRegistrato.Font = New System.Drawing.Font(My.Resources._FRM_Registra.MicrosoftSansSerif, 15.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        LBL_ProgrammaRegistrato.Text = My.Resources._FRM_Registra.ProgrammaRegistrato
        Me.Text = My.Resources._FRM_Registra.Registra
    End Sub

End Class
