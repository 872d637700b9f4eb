' Edits one qualification record (description, hourly amount and notes) through toolbar buttons,
' each routed by its Tag string to a private action. Every database action creates a new
' CLS_Qualifiche, copies values from the text boxes into it with ImpostaVariabiliOggetto or back
' out with caricaVariabiliOggetto, runs one operation, closes the connection and clears
' ObjQualifica, so no object or connection survives between actions. ImpostaToolbar,
' AbilitaControlli and DisabilitaCOntrolli keep the buttons and fields in step with the current
' mode: new, editing or idle. The caller may set CodQualifica before the form loads to open that
' record directly.
Imports System.Globalization
Imports System.Threading
Public Class FRM_Qualifica
    '*************************************************************************************
    'SCOPO:Gestione Qualifiche
    'DATA:20-02-2004
    '*************************************************************************************

    Private ObjQualifica As CLS_Qualifiche
    ''' <summary>
    ''' Set by the caller before the form is shown; zero means no record to open, and it is read
    ''' only in the Load handler and CercaQualifica.
    ''' </summary>
    Public CodQualifica As Long

    Private Sub ImpostaVariabiliOggetto()
        '************************************************************
        'SCOPO: carica i controlli nell'oggetto Qualifiche
        'ACCEPT:  nulla
        'RETURN:  nulla
        'DATA:20-02-2004
        '************************************************************
        With ObjQualifica
            .Descrizione = TXT_Descrizione.Text
            ' A blank amount skips the assignment, so the object keeps whatever ImportoOra the
            ' freshly created instance holds; CDbl parses with the thread's current culture, and
            ' Controllo has already rejected non-numeric text.
            If TXT_ImportoOra.Text <> "" Then .ImportoOra = CDbl(TXT_ImportoOra.Text)
            .NoteQualifica = TXT_NoteQualifica.Text
        End With
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)

    End Sub
    Private Sub Stampa()
        '***********************************************************************************
        'SCOPO : Stampa Report
        'DATA. 20-02-2004
        '***********************************************************************************
        If TXT_CodQualifica.Text = "" Then
            'non è stato inserito un codice valido per la ricerca
            Exit Sub
        End If

    End Sub

    Private Sub Nuovo()
        '***********************************************************************************
        'SCOPO : predispone struttura per inserimento nuovo documento
        'DATA. 20-02-2004
        '***********************************************************************************
        '-------------------------------
        'resetta i controlli video
        '-------------------------------

        Call Annulla()

        ' Annulla has just cleared the code box and set the idle toolbar, so the call below must
        ' come after it to enable Salva; the empty code box is what later makes Salva insert
        ' rather than update.
        Call AbilitaControlli()

        '----------------------------
        'abilita toolbar Salva
        '----------------------------
        Call ImpostaToolbar(False, True, True, False, True, True, False)

    End Sub

    Private Sub Modifica()
        '************************************************************
        'SCOPO: modifica della Qualifiche
        'DATA. 20-02-2004
        '************************************************************
        Dim Testo As String
        If TXT_CodQualifica.Text = "" Then
            'documento non correttamente selezionato
            Exit Sub
        End If
        ' Modifica can be reached from Salva, which has already run Controllo, or straight from
        ' the Modifica button, so it validates again on its own.
        If Not Controllo() Then
            'errore di inserimento
            Exit Sub
        End If
        ObjQualifica = New CLS_Qualifiche(True)
        Call ImpostaVariabiliOggetto()
        ' The code goes in as the text box string, so the record updated is whichever code is
        ' currently displayed.
        Call ObjQualifica.Modifica(TXT_CodQualifica.Text)
        Call ObjQualifica.ChiudiConnessione()
        ObjQualifica = Nothing
        Call ImpostaToolbar(True, False, True, False, True, True, False)
        If Err.Number = 0 Then
            'la modifica della qualifica è avvenuta correttamente
            Testo = My.Resources._FRM_Qualifica.ModificaeseguitaCorrettamente
            Call MsgBox(Testo, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Qualifica")
        End If
        ' After an update the form returns to idle: fields empty and locked, and the idle toolbar
        ' set again by Annulla.
        Call Annulla()
        Call DisabilitaCOntrolli()
    End Sub
    Private Sub AbilitaControlli()
        TXT_Descrizione.Enabled = True
        TXT_ImportoOra.Enabled = True
        TXT_NoteQualifica.Enabled = True
        TXT_CodQualifica.Enabled = True
    End Sub
    Private Sub DisabilitaCOntrolli()
        TXT_Descrizione.Enabled = False
        TXT_ImportoOra.Enabled = False
        TXT_NoteQualifica.Enabled = False
        TXT_CodQualifica.Enabled = False
    End Sub

    Private Sub Cancella()
        '**************************************************
        'SCOPO. procedura di cancellazione della qualifica
        'DATA. 20-02-2004
        '**************************************************
        If TXT_CodQualifica.Text = "" Then
            Exit Sub
        End If
        ' Deletion runs as soon as a code is present, with no confirmation; afterwards only
        ' Annulla runs, so the fields stay enabled, unlike after Modifica.
        ObjQualifica = New CLS_Qualifiche(True)
        Call ObjQualifica.CancellaQualifica(TXT_CodQualifica.Text)
        Call ObjQualifica.ChiudiConnessione()
        ObjQualifica = Nothing
        Call ImpostaToolbar(True, False, True, False, True, True, False)
        If Err.Number = 0 Then 'la cancellazione è andata a buon fine
            Call MessageBox.Show(My.Resources._FRM_Qualifica.Qualificaeliminatacorrettamente, "Qualifica", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Call Annulla()
    End Sub
    Private Sub Lista()
        '****************************************************************
        'SCOPO: carica il form per la selezione di un dociumento nel database
        'ACCEPT:   nulla
        'RETURN: nulla
        'DATA: 20-02-2004
        '****************************************************************
        Dim ObjFrm As New FRM_Lista

        ' This single object stays open while the list dialog is shown, so a chosen row is loaded
        ' through the same connection; it is closed below whether or not a row was chosen.
        ObjQualifica = New CLS_Qualifiche(True)
        Call ObjQualifica.CaricalistaQualifica(ObjFrm.ListView1, ObjFrm, "")
        ObjFrm.ShowDialog()
        If ObjFrm.DialogResult = DialogResult.OK Then
            'è stato selezionato una Qualifiche
            Call Annulla()
            Call AbilitaControlli()
            ' The selected code is written to the text box first because CercaQualifica is given
            ' that text, and the filled code box makes a later Salva perform an update.
            TXT_CodQualifica.Text = ObjFrm.Codice_Selezionato
            Call ObjQualifica.CercaQualifica(TXT_CodQualifica.Text)
            Call caricaVariabiliOggetto()
            Call ImpostaToolbar(False, True, True, True, True, True, True)
        End If
        'ripristina connessione
        Call ObjQualifica.ChiudiConnessione()
        ObjQualifica = Nothing
    End Sub

    Private Sub Annulla()
        '****************************************************************
        'SCOPO: resetta il form
        'DATA: 20-02-2004
        '****************************************************************
        TXT_Descrizione.Text = ""
        TXT_ImportoOra.Text = ""
        TXT_NoteQualifica.Text = ""
        TXT_CodQualifica.Text = ""
        ' Idle toolbar: Nuovo, Stampa and Annulla enabled, Salva and Cancella disabled; the
        ' fields' Enabled state is left unchanged here.
        Call ImpostaToolbar(True, False, True, False, True, True, False)
    End Sub


    Private Sub caricaVariabiliOggetto()
        '****************************************************************
        'SCOPO: carica le variabili dell'oggetto ObjQualifica nel form
        'DATA: 20-02-2004
        '****************************************************************
        With ObjQualifica

            TXT_Descrizione.Text = .Descrizione
            ' ImportoOra is turned into text by implicit conversion using the current culture, the
            ' same culture CDbl reads it back with.
            TXT_ImportoOra.Text = .ImportoOra
            TXT_NoteQualifica.Text = .NoteQualifica
        End With
    End Sub

    ''' <summary>
    ''' Only buttons 0, 1, 3, 4 and 6 are set; the lista and modifica arguments are accepted but not
    ''' applied, so those buttons keep whatever state they already have.
    ''' </summary>
    Private Sub ImpostaToolbar(ByVal Nuovo As Boolean, ByVal salva As Boolean, ByVal lista As Boolean, ByVal modifica As Boolean, ByVal stampa As Boolean, ByVal annula As Boolean, ByVal cancella As Boolean)
        '********************************************************************************************************************
        'SCOPO: abilita i pulsanti della toolbar
        'DATA: 20-02-2004
        '********************************************************************************************************************
        ToolBar1.Buttons(0).Enabled = Nuovo
        ToolBar1.Buttons(1).Enabled = salva
        ToolBar1.Buttons(3).Enabled = stampa
        ToolBar1.Buttons(4).Enabled = annula
        ToolBar1.Buttons(6).Enabled = cancella


    End Sub

    Private Function Controllo() As Boolean
        '************************************************************************************
        'SCOPO. effettua un controllo di errori di inserimento. la funziona restituisce TRUE se tuttoè regolare
        'ACCEPT:   nulla
        'RETURN: true/false
        ' data:  20-02-2004
        '************************************************************************************
        Dim Testo As String
        ' Rules: description is required; hourly amount is optional but must be numeric. For
        ' example, "abc" shows the numeric warning and returns False, while an empty amount passes
        ' and is then skipped by ImpostaVariabiliOggetto.
        If TXT_Descrizione.Text = "" Then
            MsgBox(My.Resources._FRM_Qualifica.AttenzioneinserireDescrizioneQualifica, MsgBoxStyle.Critical, "Qualifiche")
            Return False
        ElseIf TXT_ImportoOra.Text <> "" And Not IsNumeric(TXT_ImportoOra.Text) Then
            MsgBox(My.Resources._FRM_Qualifica.AttenzioneinserireValoreNumericoperImportoOra, MsgBoxStyle.Critical, "Qualifiche")
            Return False
        End If

        Return True

    End Function

    Private Sub Salva()
        '**********************************************************
        'SCOPO: salva dati Qualifiche
        'DATA.  20-02-2004
        '**********************************************************
        Dim Testo As String
        Dim esito As MsgBoxResult
        If Not Controllo() Then
            'errore di inserimento
            Exit Sub
        End If
        ' A shown code means an existing record: Modifica updates it and shows its own message,
        ' then the form closes with DialogResult.OK, so the success message further down never
        ' runs on this path.
        If TXT_CodQualifica.Text <> "" Then
            Call Modifica()
            Me.DialogResult = DialogResult.OK
            Me.Close()
            Exit Sub
        Else

            ' Insert path: the new record's code is not read back into the form, and the fields
            ' are cleared and locked once it is saved.
            ObjQualifica = New CLS_Qualifiche(True)
            Call ImpostaVariabiliOggetto()
            Call ObjQualifica.InserisciQualifica()
            Call ObjQualifica.ChiudiConnessione()
            ObjQualifica = Nothing
            Call ImpostaToolbar(True, False, True, False, True, True, False)
            Call Annulla()
            Call DisabilitaCOntrolli()
        End If
        If Err.Number = 0 Then 'l'inserimento è andato a buon fine
            Call MessageBox.Show(My.Resources._FRM_Qualifica.QualificaInseritocorrettamente, "Qualifica", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If


    End Sub
    Private Sub FRM_Qualifica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' For any culture other than it-IT, only the UI culture is switched, so My.Resources
        ' returns the translated strings that Traduci applies; number parsing still follows the
        ' thread's CurrentCulture.
        If nameCult <> "it-IT" Then
            Dim objculture As New CultureInfo(nameCult)
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
            Call Traduci()
        End If

        ' A nonzero code opens that record, leaving the toolbar and the fields' Enabled state as
        ' they were; otherwise Nuovo, Salva, Lista, Stampa and Annulla start enabled with the
        ' fields locked.
        If CodQualifica <> 0 Then
            'carica qualifica 
            Call CercaQualifica()
        Else
            'annulla toolbar
            Call ImpostaToolbar(True, True, True, False, True, True, False)
            Call DisabilitaCOntrolli()
        End If
    End Sub
    Private Sub CercaQualifica()
        '******************************************************
        'scopo: cerca dati qualifica
        'data. 20-02-2004
        '******************************************************
        ObjQualifica = New CLS_Qualifiche(True)
        Call ObjQualifica.CercaQualifica(CodQualifica)
        Call caricaVariabiliOggetto()
        ' Writing the code back to the text box makes a later Salva take the update path and close
        ' the form.
        TXT_CodQualifica.Text = CodQualifica
        Call ObjQualifica.ChiudiConnessione()
        ObjQualifica = Nothing
    End Sub

    ''' <summary>
    ''' A button whose Tag matches none of these strings does nothing; Modifica saves the current
    ''' field values without closing the form, whereas Salva on an existing record closes it.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        '**************************************************************************************
        'SCOPO : gestione eventi toolbar principale di default
        'DATA: 20-02-2004
        '**************************************************************************************
        Select Case e.Button.Tag
            Case "Salva"
                Call Salva()
            Case "Lista"
                Call Lista()
            Case "Cancella"
                Call Cancella()
            Case "Modifica"
                Call Modifica()
            Case "Annulla"
                Call Annulla()
            Case "Esci"
                Me.Close()
            Case "Nuovo"
                Call Nuovo()
            Case "Stampa"
                Call Stampa()
        End Select
    End Sub
    ''' <summary>
    ''' Called only when the culture differs from it-IT; it overwrites the designer captions of
    ''' labels, toolbar buttons and the window title with resource strings.
    ''' </summary>
    Private Sub Traduci()
        'traduzione controlli 
        Label1.Text = My.Resources._FRM_Qualifica.Descrizione
        Label3.Text = My.Resources._FRM_Qualifica.ImportoOra
        Label5.Text = My.Resources._FRM_Qualifica.NoteQualifica
        ToolBarButton1.Text = My.Resources._FRM_Qualifica.Nuovo
        ToolBarButton2.Text = My.Resources._FRM_Qualifica.Salva
        ToolBarButton4.Text = My.Resources._FRM_Qualifica.Lista
        ToolBarButton5.Text = My.Resources._FRM_Qualifica.Modifica
        ToolBarButton6.Text = My.Resources._FRM_Qualifica.Stampa
        ToolBarButton7.Text = My.Resources._FRM_Qualifica.Annulla
        ToolBarButton9.Text = My.Resources._FRM_Qualifica.Cancella
        ToolBarButton10.Text = My.Resources._FRM_Qualifica.Esci
        'titolo
        Me.Text = My.Resources._FRM_Qualifica.Qualifiche

    End Sub


End Class
