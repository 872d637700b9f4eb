''' <summary>
''' Maintains one registry record (anagrafica) of CLS_Anagrafiche through a form of text boxes,
''' check boxes and a price-list combo, driven by a toolbar whose button Tag strings select the
''' action. Loading a record goes ListaAnagrafiche → FRM_Lista pick → CercaAnagrafica →
''' CaricaDatiOggetto (object to controls). Saving goes Controllo → ValorizzaDatiOggetto (controls
''' to object) → InserisciAnagrafica or Modifica. The shared state is CodiceCliente, where zero
''' means insert and non-zero means update or delete that code, and ObjAnagrafiche, which each
''' operation recreates, closes and sets to Nothing. Lookup buttons for document, city, province,
''' nationality and date open FRM_Lista or frm_Data modally and copy the chosen values back into the
''' boxes.
''' </summary>
Public Class FRM_Anagrafica
    '===================================================================
    'Oggetto di tipo Anagrafiche gestisce l'anagrafica
    '===================================================================

    Dim ObjAnagrafiche As New CLS_Anagrafiche
    ''' <summary>
    ''' Code of the record currently on screen. ListaAnagrafiche sets it, and Nuovo and Annulla
    ''' reset it to 0. Salva reads it to choose between insert (0) and update (non-zero), and
    ''' CancellaCliente deletes by it. It is Public, so code outside the form can also preset it.
    ''' </summary>
    Public CodiceCliente As Long

    ''' <summary>
    ''' The "..." button next to the identity document fields opens the document type picker.
    ''' </summary>
    Private Sub cmd_Documento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Documento.Click

        ListaDocumenti()

    End Sub

    ''' <summary>
    ''' Fills a FRM_Lista with the document types and shows it modally. On OK, the picked code goes
    ''' into TXT_CodDocumento and its description into TXT_Documento. The CLS_Documenti connection
    ''' is closed only after the dialog returns, whatever the user chose.
    ''' </summary>
    Private Sub ListaDocumenti()

        Dim _ObjListe As New FRM_Lista

        Dim _objDocumenti As New CLS_Documenti(True)
        _objDocumenti.CaricaListaDocumenti(_ObjListe.ListView1, _ObjListe)

        _ObjListe.ShowDialog()
        _objDocumenti.ChiudiConnessione()
        _objDocumenti = Nothing

        ' ShowDialog has already returned here, so DialogResult holds the user's final choice: OK
        ' for a pick, anything else to leave the boxes unchanged.
        If _ObjListe.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_CodDocumento.Text = _ObjListe.Codice_Selezionato
            TXT_Documento.Text = _ObjListe.Descrizione_Selezionata
        End If

    End Sub

    ''' <summary>
    ''' Dispatches on the button's Tag, compared as a string, not on its index or caption. A Tag
    ''' matching none of these cases does nothing. SettaToolBar decides which of these buttons can
    ''' be clicked at each moment.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case e.Button.Tag
            Case "Annulla"
                Annulla()

            Case "Esc"
                Me.Close()
            Case "Lista"
                ListaAnagrafiche()
            Case "Salva"
                Salva()
            Case "Nuovo"
                Nuovo()
            Case "Modifica"
                Modifica()
            Case "Cancella"
                CancellaCliente()
            Case "Stampa"
                Stampa()
        End Select

    End Sub

    Private Sub Stampa()

    End Sub

    ''' <summary>
    ''' Discards the edit in progress: clears and locks the fields and restores the idle toolbar
    ''' (New, List, Cancel, Print, Exit). It also zeroes CodiceCliente, so the next Save inserts
    ''' instead of updating the record that was being edited.
    ''' </summary>
    Private Sub Annulla()

        PulisciCampiForm()
        SettaToolBar(True, True, False, False, True, True, False, True)
        DisabilitaCampi()
        CodiceCliente = 0

    End Sub

    ''' <summary>
    ''' Writes the on-screen values over the record whose code is CodiceCliente. Salva reaches this
    ''' when CodiceCliente is non-zero, after the user has already confirmed. Controllo therefore
    ''' runs twice on that path, once in Salva and once here.
    ''' </summary>
    Private Sub Modifica()

        If Controllo() = False Then
            Exit Sub
        End If

        ' ValorizzaDatiOggetto writes into ObjAnagrafiche, which the previous operation left as
        ' Nothing, so a fresh instance must exist before the copy.
        ObjAnagrafiche = New CLS_Anagrafiche

        ValorizzaDatiOggetto()
        ObjAnagrafiche.Modifica(CodiceCliente)
        ObjAnagrafiche.ChiudiCOnnessione()
        ObjAnagrafiche = Nothing

        ' The toolbar and fields are reset before Err is inspected, so on both paths the form
        ' returns to its idle state and the edited values are gone from the screen.
        SettaToolBar(True, True, False, False, True, True, False, True)
        PulisciCampiForm()

        ' Err is the Visual Basic legacy error object. A non-zero Number shows its Description
        ' with Source as the caption. Otherwise the success message is shown and the fields are
        ' locked.
        If Err.Number <> 0 Then
            MsgBox(Err.Description, vbCritical, Err.Source)
        Else
            MessageBox.Show(My.Resources._FRM_Anagrafica.ClienteModificatoCorrettamente, My.Resources._FRM_Anagrafica.Anagrafiche, MessageBoxButtons.OK, MessageBoxIcon.Information)
            DisabilitaCampi()

        End If

    End Sub

    Private Sub Nuovo()

        ' A new record: Salva inserts it instead of updating the one last listed.
        CodiceCliente = 0
        ' Argument order is Nuovo, Lista, Salva, Modifica, Annulla, Stampa, Cancella, Esci. Here
        ' Save, Cancel, Print and Exit are enabled, while New, List and Delete are disabled until
        ' the record is saved or cancelled.
        SettaToolBar(False, False, True, False, True, True, False, True)
        PulisciCampiForm()
        AbilitaCambi()
        impostaStatusBar()
        TXT_Nominativo.Focus()

    End Sub

    ''' <summary>
    ''' The Save button handler. It asks for confirmation, validates with Controllo, then either
    ''' delegates to Modifica when a listed record is loaded (CodiceCliente non-zero) or inserts a
    ''' new record. Answering No, or failing validation, leaves the form and its fields untouched
    ''' for further editing.
    ''' </summary>
    Private Sub Salva()

        If MsgBox(My.Resources._FRM_Anagrafica.Salvareleimpostazioni, vbInformation + vbYesNo, My.Resources._FRM_Anagrafica.Anagrafiche) = vbNo Then
            Exit Sub
        End If

        If Controllo() = False Then
            Exit Sub
        End If

        ' For example, after picking code 15 from the list, CodiceCliente is 15 and the save
        ' becomes an update of record 15. After Nuovo or Annulla it is 0, and execution falls
        ' through to the insert below.
        If CodiceCliente <> 0 Then
            Modifica()
            Exit Sub
        End If

        ObjAnagrafiche = New CLS_Anagrafiche


        ValorizzaDatiOggetto()
        ObjAnagrafiche.InserisciAnagrafica()
        ObjAnagrafiche.ChiudiCOnnessione()
        ObjAnagrafiche = Nothing

        ' After a successful insert the form returns to idle. CodiceCliente stays 0 because the
        ' new record's code is not read back here.
        SettaToolBar(True, True, False, False, True, True, False, True)
        PulisciCampiForm()

        If Err.Number <> 0 Then
            MsgBox(Err.Description, vbCritical, Err.Source)
        Else
            MessageBox.Show(My.Resources._FRM_Anagrafica.ClienteInseritoCorrettamente, My.Resources._FRM_Anagrafica.Anagrafiche, MessageBoxButtons.OK, MessageBoxIcon.Information)
            DisabilitaCampi()

        End If

    End Sub

    ''' <summary>
    ''' Deletes the record identified by CodiceCliente after a Yes/No confirmation. No field
    ''' validation is done. The Delete button is enabled only by ListaAnagrafiche, so in normal use
    ''' a listed record is loaded when this runs.
    ''' </summary>
    Private Sub CancellaCliente()

        If MsgBox(My.Resources._FRM_Anagrafica.CancellareilClienteselezionato, vbInformation + vbYesNo, My.Resources._FRM_Anagrafica.Anagrafiche) = vbNo Then
            Exit Sub
        End If

        ObjAnagrafiche = New CLS_Anagrafiche

        ObjAnagrafiche.CancellaAnagrafica(CodiceCliente)
        ObjAnagrafiche.ChiudiCOnnessione()
        ObjAnagrafiche = Nothing

        SettaToolBar(True, True, False, False, True, True, False, True)
        impostaStatusBar()
        PulisciCampiForm()

        If Err.Number <> 0 Then
            MsgBox(Err.Description, vbCritical, Err.Source)
        Else
            MessageBox.Show(My.Resources._FRM_Anagrafica.ClientecancellatoCorrettamente, My.Resources._FRM_Anagrafica.Anagrafiche, MessageBoxButtons.OK, MessageBoxIcon.Information)
            DisabilitaCampi()
        End If

    End Sub

    ''' <summary>
    ''' Shows every registry record in FRM_Lista; the eight False arguments are passed through to
    ''' CaricaListaAnagrafiche. On OK, the fields are enabled, the chosen record is searched by code
    ''' and copied into the controls, and CodiceCliente is set so that a later Save updates rather
    ''' than inserts.
    ''' </summary>
    Private Sub ListaAnagrafiche()

        Dim _ObjListe As New FRM_Lista

        ObjAnagrafiche = New CLS_Anagrafiche

        ObjAnagrafiche.CaricaListaAnagrafiche(_ObjListe.ListView1, _ObjListe, False, False, False, False, False, False, False, False)
        _ObjListe.ShowDialog()

        If _ObjListe.DialogResult = Windows.Forms.DialogResult.OK Then

            AbilitaCambi()

            ' CercaAnagrafica fills ObjAnagrafiche's properties for the selected code, and
            ' CaricaDatiOggetto on the next line reads them. That is why the search must come
            ' first and ObjAnagrafiche must still be alive.
            ObjAnagrafiche.CercaAnagrafica(My.Resources._FRM_Anagrafica.CodAnagrafica, "", _ObjListe.Codice_Selezionato, 0)
            CaricaDatiOggetto()

            CodiceCliente = _ObjListe.Codice_Selezionato
            ' With a loaded record, Save, Modify, Cancel, Print, Delete and Exit are enabled and
            ' New is disabled.
            SettaToolBar(False, True, True, True, True, True, True, True)


        End If

        ' The connection is closed on both the OK and the cancelled path, because this sits
        ' outside the If.
        ObjAnagrafiche.ChiudiCOnnessione()
        ObjAnagrafiche = Nothing

    End Sub

    ''' <summary>
    ''' Copies every control into ObjAnagrafiche and needs a live instance. Optional values
    ''' (nationality code, discount, default VAT, price list) are assigned only when their box is
    ''' non-empty, and the VAT-exempt and natural-person flags only when checked. In those cases the
    ''' object keeps whatever value it already held instead of receiving an empty string or False.
    ''' </summary>
    Private Sub ValorizzaDatiOggetto()


        With ObjAnagrafiche

            .Cap = TXT_Cap.Text
            .CapNascita = TXT_CapNascita.Text
            .Cellulare = TXT_Cellulare.Text
            .Citta = TXT_Citta.Text
            .COd_Documento = TXT_CodDocumento.Text
            .codice_documento = TXT_CodiceDocumento.Text

            If TXT_CodNazionalita.Text <> "" Then
                .CodNazionalita = TXT_CodNazionalita.Text
            End If

            .DataNascita = TXT_DataNascita.Text
            .DescrizioneDocumento = TXT_Documento.Text
            .Email = TXT_EMail.Text
            .Fido = TXT_Fido.Text
            .Indirizzo = TXT_Indirizzo.Text
            .CittaNascita = TXT_LuogoNascita.Text
            .Nazionalita = TXT_Nazionalita.Text
            .Nominativo = TXT_Nominativo.Text
            .NoteAnagrafica = TXT_Note.Text
            .Provincia = TXT_Provincia.Text
            .ProvinciaNascita = TXT_provinciaNascita.Text

            ' Controllo has already rejected non-numeric discount text, so only empty or numeric
            ' text reaches this point; empty text skips the assignment.
            If TXT_Sconto.Text <> "" Then
                .Sconto = TXT_Sconto.Text
            End If

            .Telefono = TXT_Telefono.Text

            If TXT_CodNazionalita.Text <> "" Then
                .CodNazionalita = TXT_CodNazionalita.Text
            End If
            .CodFiscale = TXT_CodFiscale.Text
            .RigaNominativo = TXT_RigaNominativo.Text
            If TXT_IvaPredefinita.Text <> "" Then
                .IvaPredefinita = TXT_IvaPredefinita.Text
            End If
            ' Only a checked box is copied; an unchecked box leaves the EsenteIva property as it
            ' was on the new instance.
            If CHK_EsenteIVa.Checked = True Then
                .EsenteIva = CHK_EsenteIVa.Checked
            End If
            If CHK_PersonaFisica.Checked = True Then
                .PersonaFisica = CHK_PersonaFisica.Checked
            End If
            If CBB_Listino.Text <> "" Then
                .Listino = CBB_Listino.Text
            End If
            .Partiva = TXT_Partiva.Text
            .Descrizione2 = TXT_Descrizione2.Text
            .Username = TXT_Username.Text
            .Password = TXT_Password.Text
            ' The role check boxes are copied unconditionally, so each role is stored exactly as
            ' ticked.
            .Cliente = CHK_Cliente.Checked
            .Fornitore = CHK_FOrnitore.Checked
            .Mediatore = CHK_Mediatore.Checked
            .Personale = CHK_Personale.Checked
            .Trasportatore = CHK_Trasportatore.Checked
            .Vettore = CHK_Vettore.Checked
            .Agente = CHK_Agente.Checked

        End With

    End Sub

    ''' <summary>
    ''' Makes the editable text boxes and role check boxes available for input. Nuovo and a
    ''' successful list pick call it. DisabilitaCampi is its counterpart after a save, delete or
    ''' cancel.
    ''' </summary>
    Private Sub AbilitaCambi()

        TXT_Note.Enabled = True
        TXT_Cap.Enabled = True
        TXT_CapNascita.Enabled = True
        TXT_Cellulare.Enabled = True
        TXT_Citta.Enabled = True
        TXT_CodDocumento.Enabled = True
        TXT_CodiceDocumento.Enabled = True
        TXT_CodNazionalita.Enabled = True
        TXT_DataNascita.Enabled = True
        TXT_Documento.Enabled = True
        TXT_EMail.Enabled = True
        TXT_Fido.Enabled = True
        TXT_Indirizzo.Enabled = True
        TXT_LuogoNascita.Enabled = True
        TXT_Nazionalita.Enabled = True
        TXT_Nominativo.Enabled = True
        TXT_Note.Enabled = True
        TXT_Provincia.Enabled = True
        TXT_provinciaNascita.Enabled = True
        TXT_Sconto.Enabled = True
        TXT_Telefono.Enabled = True
        TXT_CodFiscale.Enabled = True
        TXT_RigaNominativo.Enabled = True

        TXT_Partiva.Enabled = True
        TXT_Descrizione2.Enabled = True
        TXT_Username.Enabled = True
        TXT_Password.Enabled = True
        TXT_IvaPredefinita.Enabled = True
        CHK_Cliente.Enabled = True
        CHK_FOrnitore.Enabled = True
        CHK_Mediatore.Enabled = True
        CHK_Personale.Enabled = True
        CHK_Trasportatore.Enabled = True
        CHK_Vettore.Enabled = True
        CHK_Agente.Enabled = True


    End Sub

    ''' <summary>
    ''' Locks the fields so the idle form cannot be edited until New or List is used again.
    ''' </summary>
    Private Sub DisabilitaCampi()

        TXT_Note.Enabled = False
        TXT_Cap.Enabled = False
        TXT_CapNascita.Enabled = False
        TXT_Cellulare.Enabled = False
        TXT_Citta.Enabled = False
        TXT_CodDocumento.Enabled = False
        TXT_CodiceDocumento.Enabled = False
        TXT_CodNazionalita.Enabled = False
        TXT_DataNascita.Enabled = False
        TXT_Documento.Enabled = False
        TXT_EMail.Enabled = False
        TXT_Fido.Enabled = False
        TXT_Indirizzo.Enabled = False
        TXT_LuogoNascita.Enabled = False
        TXT_Nazionalita.Enabled = False
        TXT_Nominativo.Enabled = False
        TXT_Note.Enabled = False
        TXT_Provincia.Enabled = False
        TXT_provinciaNascita.Enabled = False
        TXT_Sconto.Enabled = False
        TXT_Telefono.Enabled = False
        TXT_CodFiscale.Enabled = False
        TXT_RigaNominativo.Enabled = False

        TXT_Partiva.Enabled = False
        TXT_Descrizione2.Enabled = False
        TXT_Username.Enabled = False
        TXT_Password.Enabled = False
        CHK_Cliente.Enabled = False
        CHK_FOrnitore.Enabled = False
        CHK_Mediatore.Enabled = False
        CHK_Personale.Enabled = False
        CHK_Trasportatore.Enabled = False
        CHK_Vettore.Enabled = False
        CHK_Agente.Enabled = False

    End Sub

    ''' <summary>
    ''' Copies ObjAnagrafiche's properties into the controls after CercaAnagrafica. It also sets the
    ''' default VAT box's Enabled state to mirror the VAT-exempt flag.
    ''' </summary>
    Private Sub CaricaDatiOggetto()

        With ObjAnagrafiche

            TXT_Cap.Text = .Cap
            TXT_CapNascita.Text = .CapNascita
            TXT_Cellulare.Text = .Cellulare
            TXT_Citta.Text = .Citta
            TXT_CodDocumento.Text = .COd_Documento
            TXT_CodiceDocumento.Text = .codice_documento
            TXT_CodNazionalita.Text = .CodNazionalita
            TXT_DataNascita.Text = .DataNascita
            TXT_Documento.Text = .DescrizioneDocumento
            TXT_EMail.Text = .Email
            TXT_Fido.Text = .Fido
            TXT_Indirizzo.Text = .Indirizzo
            TXT_LuogoNascita.Text = .CittaNascita
            TXT_Nazionalita.Text = .Nazionalita
            TXT_Nominativo.Text = .Nominativo
            TXT_Note.Text = .NoteAnagrafica
            TXT_Provincia.Text = .Provincia
            TXT_provinciaNascita.Text = .ProvinciaNascita
            TXT_Sconto.Text = .Sconto
            TXT_Telefono.Text = .Telefono
            TXT_CodFiscale.Text = .CodFiscale
            TXT_RigaNominativo.Text = .RigaNominativo
            TXT_IvaPredefinita.Text = .IvaPredefinita
            ' Changing Checked here fires CHK_EsenteIVa_CheckedChanged. When the value goes from
            ' False to True, that handler overwrites TXT_IvaPredefinita with "0". For example, a
            ' record stored with VAT 22 and exempt True shows "0" after loading.
            CHK_EsenteIVa.Checked = .EsenteIva
            If CHK_EsenteIVa.Checked = True Then
                TXT_IvaPredefinita.Enabled = False
            Else
                TXT_IvaPredefinita.Enabled = True
            End If
            CHK_PersonaFisica.Checked = .PersonaFisica
            CBB_Listino.Text = (.Listino)
            TXT_Partiva.Text = .Partiva
            TXT_Descrizione2.Text = .Descrizione2
            TXT_Username.Text = .Username
            TXT_Password.Text = .Password
            CHK_Cliente.Checked = .Cliente
            CHK_FOrnitore.Checked = .Fornitore
            CHK_Mediatore.Checked = .Mediatore
            CHK_Personale.Checked = .Personale
            CHK_Trasportatore.Checked = .Trasportatore
            CHK_Vettore.Checked = .Vettore
            CHK_Agente.Checked = .Agente
        End With


    End Sub

    ''' <summary>
    ''' Empties every text box and clears most check boxes. Clearing CHK_EsenteIVa from True to
    ''' False fires its CheckedChanged handler, which re-enables the default VAT box.
    ''' </summary>
    Private Sub PulisciCampiForm()

        TXT_Note.Text = ""
        TXT_Cap.Text = ""
        TXT_CapNascita.Text = ""
        TXT_Cellulare.Text = ""
        TXT_Citta.Text = ""
        TXT_CodDocumento.Text = ""
        TXT_CodiceDocumento.Text = ""
        TXT_CodNazionalita.Text = ""
        TXT_DataNascita.Text = ""
        TXT_Documento.Text = ""
        TXT_EMail.Text = ""
        TXT_Fido.Text = ""
        TXT_Indirizzo.Text = ""
        TXT_LuogoNascita.Text = ""
        TXT_Nazionalita.Text = ""
        TXT_Nominativo.Text = ""
        TXT_Note.Text = ""
        TXT_Provincia.Text = ""
        TXT_provinciaNascita.Text = ""
        TXT_Sconto.Text = ""
        TXT_Telefono.Text = ""
        TXT_RigaNominativo.Text = ""
        TXT_CodFiscale.Text = ""
        TXT_IvaPredefinita.Text = ""
        CHK_EsenteIVa.Checked = False
        CHK_PersonaFisica.Checked = False

        TXT_Partiva.Text = ""
        TXT_Descrizione2.Text = ""
        TXT_Username.Text = ""
        TXT_Password.Text = ""
        CHK_FOrnitore.Checked = False
        CHK_Mediatore.Checked = False
        CHK_Personale.Checked = False
        CHK_Trasportatore.Checked = False
        CHK_Vettore.Checked = False
        CHK_Agente.Checked = False

    End Sub

    ''' <summary>
    ''' Maps the flags onto fixed toolbar indexes 0, 1, 3, 4, 5, 7 and 8; indexes 2 and 6 are not
    ''' touched. The Modifica argument is accepted but not applied to any button. Reordering the
    ''' toolbar's buttons in the designer requires changing these indexes.
    ''' </summary>
    Private Sub SettaToolBar(ByVal Nuovo As Boolean, ByVal Lista As Boolean, ByVal salva As Boolean, ByVal Modifica As Boolean, ByVal annulla As Boolean, ByVal stampa As Boolean, ByVal cancella As Boolean, ByVal ESCI As Boolean)

        ToolBar1.Buttons(0).Enabled = Nuovo
        ToolBar1.Buttons(1).Enabled = Lista
        ToolBar1.Buttons(3).Enabled = salva
        ToolBar1.Buttons(4).Enabled = annulla
        ToolBar1.Buttons(5).Enabled = stampa
        ToolBar1.Buttons(7).Enabled = cancella
        ToolBar1.Buttons(8).Enabled = ESCI


    End Sub

    ''' <summary>
    ''' Validates the form before any database write and stops at the first failure. It shows a
    ''' message, brings the offending control's tab into view where one is set, focuses the control
    ''' and selects its whole text for retyping. Required: a name and a price list. Optional but
    ''' checked: a numeric discount, a numeric default VAT and a valid birth date.
    ''' </summary>
    Private Function Controllo() As Boolean

        If TXT_Nominativo.Text = "" Then
            MsgBox(My.Resources._FRM_Anagrafica.AttenzioneinserireNominativo, vbCritical, My.Resources._FRM_Anagrafica.Anagrafiche)
            TXT_Nominativo.Focus()
            TXT_Nominativo.SelectionStart = 0
            TXT_Nominativo.SelectionLength = Len(TXT_Nominativo.Text)
            Return False
        End If

        '***** Verifico che i campi numerici non contengano lettere
        If Not IsNumeric(TXT_Sconto.Text) And TXT_Sconto.Text <> "" Then
            MsgBox(My.Resources._FRM_Anagrafica.Attenzioneinserirevalorenumerico, vbCritical, My.Resources._FRM_Anagrafica.Anagrafiche)
            ' The index switches TabControl1 to the page holding the failing control: 0 for
            ' discount, 1 for birth date, 2 for price list. The default VAT check below does not
            ' switch tabs.
            TabControl1.SelectedIndex = 0
            TXT_Sconto.Focus()
            TXT_Sconto.SelectionStart = 0
            TXT_Sconto.SelectionLength = Len(TXT_Sconto.Text)
            Return False
        End If


        ' Empty text passes. "22" passes, while "22%" fails because IsNumeric rejects the percent
        ' sign.
        If TXT_IvaPredefinita.Text <> "" And Not IsNumeric(TXT_IvaPredefinita.Text) Then
            MsgBox(My.Resources._FRM_Anagrafica.Attenzioneinserirevalorenumerico, vbCritical, My.Resources._FRM_Anagrafica.Anagrafiche)
            TXT_IvaPredefinita.Focus()
            TXT_IvaPredefinita.SelectionStart = 0
            TXT_IvaPredefinita.SelectionLength = Len(TXT_IvaPredefinita.Text)
            Return False
        End If


        ' IsDate uses the current culture, so the accepted date formats depend on the thread's
        ' culture.
        If Not IsDate(TXT_DataNascita.Text) And TXT_DataNascita.Text <> "" Then
            MsgBox(My.Resources._FRM_Anagrafica.AttenzioneinserireDataValida, vbCritical, My.Resources._FRM_Anagrafica.Anagrafiche)
            TabControl1.SelectedIndex = 1
            TXT_DataNascita.Focus()
            TXT_DataNascita.SelectionStart = 0
            TXT_DataNascita.SelectionLength = Len(TXT_DataNascita.Text)
            Return False
        End If


        If CBB_Listino.Text = "" Then
            MsgBox(My.Resources._FRM_Anagrafica.Attenzioneinserireillistinoprezzidaassociarealcliente, vbCritical, My.Resources._FRM_Anagrafica.Anagrafiche)
            TabControl1.SelectedIndex = 2
            CBB_Listino.SelectAll()
            Return False
        End If

        Return True


    End Function


    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Cellulare.TextChanged

    End Sub

    ''' <summary>
    ''' When the configured culture nameCult is not "it-IT", the UI culture is switched first so
    ''' that the My.Resources lookups in Traduci return localized captions. Then the form starts
    ''' idle: toolbar limited to New, List, Cancel, Print and Exit, with all fields locked.
    ''' </summary>
    Private Sub FRM_Anagrafiche_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If nameCult <> "it-IT" Then

            Dim _Cult As New System.Globalization.CultureInfo(nameCult)

            System.Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(nameCult)

            Call Traduci()

        End If

        SettaToolBar(True, True, False, False, True, True, False, True)
        DisabilitaCampi()
        impostaStatusBar()

    End Sub

    ''' <summary>
    ''' Writes this form's window handle, as text, to the file named by the logPointtxt resource.
    ''' File.CreateText overwrites any existing file of that name.
    ''' </summary>
    Private Sub ScriviHandle()

        Dim objScrittura As IO.StreamWriter
        objScrittura = IO.File.CreateText(My.Resources._FRM_Anagrafica.logPointtxt)
        objScrittura.WriteLine(Handle.ToString)
        objScrittura.Close()

    End Sub

    Private Sub impostaStatusBar()

    End Sub

    ''' <summary>
    ''' Opens the city list filtered by the current city text. On OK it fills the city from the
    ''' picked code, the postal code from the description and the province from DescrizioneSub1, in
    ''' one step.
    ''' </summary>
    Private Sub _Citta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Citta.Click

        Dim _ObjListe As New FRM_Lista

        Dim _objCitta As New CLS_Citta()
        _objCitta.CaricaListaCitta(_ObjListe.ListView1, _ObjListe, TXT_Citta.Text)

        _ObjListe.ShowDialog()
        _objCitta.ChiudiConnessione()
        _objCitta = Nothing

        If _ObjListe.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Citta.Text = _ObjListe.Codice_Selezionato
            TXT_Cap.Text = _ObjListe.Descrizione_Selezionata
            TXT_Provincia.Text = _ObjListe.DescrizioneSub1
        End If

    End Sub

    ''' <summary>
    ''' Lists the provinces, passing the current city text as the filter, and on OK writes only the
    ''' picked code into the province box.
    ''' </summary>
    Private Sub _Provincia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Provincia.Click

        Dim _ObjListe As New FRM_Lista

        Dim _objCitta As New CLS_Citta()

        _objCitta.CaricaListaprovincie(_ObjListe.ListView1, _ObjListe, TXT_Citta.Text)

        _ObjListe.ShowDialog()
        _objCitta.ChiudiConnessione()
        _objCitta = Nothing
        If _ObjListe.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Provincia.Text = _ObjListe.Codice_Selezionato
        End If

    End Sub

    ''' <summary>
    ''' Birth-city picker that fills birth city, birth postal code and birth province. Its filter is
    ''' TXT_Citta's text, the residence city, just as in the residence picker.
    ''' </summary>
    Private Sub _CittaNascita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_CittaNascita.Click

        Dim _ObjListe As New FRM_Lista

        Dim _objCitta As New CLS_Citta()
        _objCitta.CaricaListaCitta(_ObjListe.ListView1, _ObjListe, TXT_Citta.Text)

        _ObjListe.ShowDialog()
        _objCitta.ChiudiConnessione()
        _objCitta = Nothing
        If _ObjListe.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_LuogoNascita.Text = _ObjListe.Codice_Selezionato
            TXT_CapNascita.Text = _ObjListe.Descrizione_Selezionata
            TXT_provinciaNascita.Text = _ObjListe.DescrizioneSub1

        End If

    End Sub

    ''' <summary>
    ''' Province picker for the birth province, also filtered by the residence city text; on OK it
    ''' sets only TXT_provinciaNascita.
    ''' </summary>
    Private Sub _ProvinciaNascita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ProvinciaNascita.Click

        Dim _ObjListe As New FRM_Lista

        Dim _objCitta As New CLS_Citta()
        _objCitta.CaricaListaprovincie(_ObjListe.ListView1, _ObjListe, TXT_Citta.Text)

        _ObjListe.ShowDialog()
        _objCitta.ChiudiConnessione()
        _objCitta = Nothing
        If _ObjListe.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_provinciaNascita.Text = _ObjListe.Codice_Selezionato

        End If

    End Sub

    Private Sub _Nazionalita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Nazionalita.Click

        ListaNazionalita()

    End Sub

    ''' <summary>
    ''' Shows the nationalities in FRM_Lista. On OK, the description goes into TXT_Nazionalita and
    ''' the code into TXT_CodNazionalita, which ValorizzaDatiOggetto then stores as CodNazionalita.
    ''' The TXT_Nazionalita_Validated handler also calls this when typed text is rejected.
    ''' </summary>
    Private Sub ListaNazionalita()

        Dim _ObjListe As New FRM_Lista


        Dim _ObjNazionalita As New CLS_Nazionalita(True)
        _ObjNazionalita.CaricaListaNazionalita(_ObjListe.ListView1, _ObjListe)


        _ObjListe.ShowDialog()
        _ObjNazionalita.ChiudiConnessione()
        _ObjNazionalita = Nothing

        If _ObjListe.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Nazionalita.Text = _ObjListe.Descrizione_Selezionata
            TXT_CodNazionalita.Text = _ObjListe.Codice_Selezionato
        End If

    End Sub

    ''' <summary>
    ''' Turns the Up and Down arrows into focus moves by sending the keystroke string held in the
    ''' tab resource.
    ''' </summary>
    Private Sub FRM_Anagrafiche_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = e.KeyCode
        ' Keys modifier flags occupy the bits above &HFFFF, so integer division by &H10000
        ' isolates them. For example, Shift+Up is &H10000 + 38 and gives 1; Ctrl gives 2 and Alt
        ' gives 4.
        Dim Shift As Short = e.KeyData \ &H10000

        Select Case KeyCode
            Case vbKeyUp
                SendKeys.Send(My.Resources._FRM_Anagrafica.tab)
                KeyCode = 1
            Case vbKeyDown
                SendKeys.Send(My.Resources._FRM_Anagrafica.tab)
                KeyCode = 1
        End Select

    End Sub

    ''' <summary>
    ''' Enter (13) advances focus like Tab, and Escape (27) closes the form without asking,
    ''' discarding unsaved input.
    ''' </summary>
    Private Sub FRM_Anagrafiche_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

        Dim KeyAscii As Short = Asc(e.KeyChar)

        Select Case KeyAscii

            Case 13
                SendKeys.Send(My.Resources._FRM_Anagrafica.tab)
                KeyAscii = 0
                ' Marking the Enter keypress handled stops the character from reaching the focused
                ' control after the focus-move keystroke has been sent.
                e.Handled = True
            Case 27
                Me.Close()
        End Select


    End Sub

    Private Sub TXT_Documento_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Documento.TextChanged

    End Sub

    ''' <summary>
    ''' Runs when focus leaves the document description box. Empty text is accepted without a
    ''' lookup. Text that VerificaDocumento does not recognize brings a warning and then reopens the
    ''' document picker so the user can choose a valid type.
    ''' </summary>
    Private Sub TXT_Documento_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_Documento.Validated

        If TXT_Documento.Text = "" Then Exit Sub

        '*** verifico se il documento e' presente nella tabella documenti
        Dim _objDocumenti As New CLS_Documenti(True)
        If _objDocumenti.VerificaDocumento(TXT_Documento.Text) = False Then

            MessageBox.Show(My.Resources._FRM_Anagrafica.AttenzioneDocumentononvalido, My.Resources._FRM_Anagrafica.Anagrafiche, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            ListaDocumenti()

        End If

    End Sub

    Private Sub TXT_Nazionalita_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Nazionalita.TextChanged


    End Sub

    ''' <summary>
    ''' Checks typed nationality text when focus leaves the box. Text that is not found brings a
    ''' warning and the nationality picker. Found text is replaced by the value
    ''' RestituisciNazionalita returns, and the code box is filled from the object's CodNazionalita
    ''' after the lookup, keeping description and code consistent.
    ''' </summary>
    Private Sub TXT_Nazionalita_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_Nazionalita.Validated

        If TXT_Nazionalita.Text = "" Then Exit Sub

        Dim _objNazionalita As New CLS_Nazionalita(True)

        If _objNazionalita.VerificaNazionalita(TXT_Nazionalita.Text) = False Then

            MessageBox.Show(My.Resources._FRM_Anagrafica.AttenzioneNazionalitanonvalida, My.Resources._FRM_Anagrafica.Anagrafiche, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            ListaNazionalita()

        Else

            TXT_Nazionalita.Text = _objNazionalita.RestituisciNazionalita(TXT_Nazionalita.Text)
            TXT_CodNazionalita.Text = _objNazionalita.CodNazionalita

        End If


    End Sub

    ''' <summary>
    ''' Opens the frm_Data date picker modally and, on OK, copies its selected date into the birth
    ''' date box; Controllo checks it with IsDate at save time.
    ''' </summary>
    Private Sub _Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Data.Click

        Dim _ObjForm As New frm_Data

        _ObjForm.ShowDialog()

        If _ObjForm.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_DataNascita.Text = _ObjForm.in_DataSelezionata
        End If

    End Sub

    ''' <summary>
    ''' The same numeric check as TXT_Sconto_TextChanged_1, without tab switching. It runs on each
    ''' text change, and an empty box is accepted.
    ''' </summary>
    Private Sub TXT_Sconto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TXT_Sconto.Text = "" Then Exit Sub
        ' ****** Verifico che sia stato inserito un valore numerico
        If Not IsNumeric(TXT_Sconto.Text) Then
            MsgBox(My.Resources._FRM_Anagrafica.Attenzioneinserirevalorenumerico, vbCritical, My.Resources._FRM_Anagrafica.Anagrafiche)
            TXT_Sconto.Focus()
            TXT_Sconto.SelectionStart = 0
            TXT_Sconto.SelectionLength = Len(TXT_Sconto.Text)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Numeric discount check that also brings tab 0 into view before focusing the box; empty text
    ''' is accepted.
    ''' </summary>
    Private Sub TXT_Sconto_Validated(ByVal sender As Object, ByVal e As System.EventArgs)

        If TXT_Sconto.Text = "" Then Exit Sub
        ' ****** Verifico che sia stato inserito un valore numerico
        If Not IsNumeric(TXT_Sconto.Text) Then
            MsgBox(My.Resources._FRM_Anagrafica.Attenzioneinserirevalorenumerico, vbCritical, My.Resources._FRM_Anagrafica.Anagrafiche)
            TabControl1.SelectedIndex = 0
            TXT_Sconto.Focus()
            TXT_Sconto.SelectionStart = 0
            TXT_Sconto.SelectionLength = Len(TXT_Sconto.Text)
            Exit Sub
        End If


    End Sub

    Private Sub TXT_DataNascita_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_DataNascita.TextChanged

    End Sub

    ''' <summary>
    ''' Rechecks the birth date when focus leaves the box. Empty is allowed, while text IsDate
    ''' rejects brings tab 1 into view and selects the text for retyping.
    ''' </summary>
    Private Sub TXT_DataNascita_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_DataNascita.Validated

        If TXT_DataNascita.Text = "" Then Exit Sub
        ' ****** Verifico che sia stata inserita una data
        If Not IsDate(TXT_DataNascita.Text) Then
            MsgBox(My.Resources._FRM_Anagrafica.AttenzioneinserireDataValida, vbCritical, My.Resources._FRM_Anagrafica.Anagrafiche)
            TabControl1.SelectedIndex = 1
            TXT_DataNascita.Focus()
            TXT_DataNascita.SelectionStart = 0
            TXT_DataNascita.SelectionLength = Len(TXT_DataNascita.Text)
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Checks default VAT on every keystroke, so a non-numeric character shows the message as soon
    ''' as it is typed. For example, typing "2" passes, then "2x" fails and the whole text is
    ''' selected.
    ''' </summary>
    Private Sub TXT_IvaPredefinita_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_IvaPredefinita.TextChanged

        If TXT_IvaPredefinita.Text = "" Then Exit Sub
        ' ****** Verifico che sia stato inserito un valore numerico
        If Not IsNumeric(TXT_IvaPredefinita.Text) Then
            MsgBox(My.Resources._FRM_Anagrafica.Attenzioneinserirevalorenumerico, vbCritical, My.Resources._FRM_Anagrafica.Anagrafiche)
            TXT_IvaPredefinita.Focus()
            TXT_IvaPredefinita.SelectionStart = 0
            TXT_IvaPredefinita.SelectionLength = Len(TXT_IvaPredefinita.Text)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The discount check that is wired to TXT_Sconto. It runs on each change: "10" passes, "10a"
    ''' shows the message and selects the text.
    ''' </summary>
    Private Sub TXT_Sconto_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Sconto.TextChanged

        If TXT_Sconto.Text = "" Then Exit Sub
        ' ****** Verifico che sia stato inserito un valore numerico
        If Not IsNumeric(TXT_Sconto.Text) Then
            MsgBox(My.Resources._FRM_Anagrafica.Attenzioneinserirevalorenumerico, vbCritical, My.Resources._FRM_Anagrafica.Anagrafiche)
            TXT_Sconto.Focus()
            TXT_Sconto.SelectionStart = 0
            TXT_Sconto.SelectionLength = Len(TXT_Sconto.Text)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Ticking VAT-exempt locks the default VAT box and sets it to "0". That text change fires
    ''' TXT_IvaPredefinita_TextChanged, and "0" passes its numeric check silently. Unticking
    ''' re-enables the box but leaves the "0" in place.
    ''' </summary>
    Private Sub CHK_EsenteIVa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_EsenteIVa.CheckedChanged

        If CHK_EsenteIVa.Checked = True Then
            TXT_IvaPredefinita.Enabled = False
            TXT_IvaPredefinita.Text = "0"

        Else
            TXT_IvaPredefinita.Enabled = True

        End If


    End Sub

    ''' <summary>
    ''' Replaces the designer captions, help strings, toolbar texts and window title with values
    ''' from the _FRM_Anagrafica resources. The form Load handler calls this only when the UI
    ''' culture has been switched away from it-IT.
    ''' </summary>
    Private Sub Traduci()

        Label2.Text = My.Resources._FRM_Anagrafica.Nominativo
        Label3.Text = My.Resources._FRM_Anagrafica.Documento
        Label4.Text = My.Resources._FRM_Anagrafica.CodiceDocumento
        HelpProvider1.SetHelpString(TXT_Nominativo, My.Resources._FRM_Anagrafica.NomedelClienteoRagioneSocialedellaDitta)
        HelpProvider1.SetHelpString(TXT_Documento, My.Resources._FRM_Anagrafica.TipodiDocumentodiidentitaspingereilPulsantepervisualizzarelaLista)
        HelpProvider1.SetHelpString(TXT_CodiceDocumento, My.Resources._FRM_Anagrafica.CodicedelDocumentodiidentita)
        HelpProvider1.SetHelpString(TXT_CodFiscale, My.Resources._FRM_Anagrafica.inquestacasellapossibileinseriresiailcodicefiscalesialapartitaiva)
        HelpProvider1.SetHelpString(TXT_RigaNominativo, My.Resources._FRM_Anagrafica.Nelcasodiunadittaimmetterequiintestazione)
        HelpProvider1.SetHelpString(CBB_Listino, My.Resources._FRM_Anagrafica.Determinaillistinoprezzidaassociareaquestocliente)
        HelpProvider1.SetHelpString(CHK_Cliente, My.Resources._FRM_Anagrafica.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeicli)
        CHK_Cliente.Text = My.Resources._FRM_Anagrafica.Cliente
        HelpProvider1.SetHelpString(CHK_Trasportatore, My.Resources._FRM_Anagrafica.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeitra)
        CHK_Trasportatore.Text = My.Resources._FRM_Anagrafica.Trasportatore
        HelpProvider1.SetHelpString(CHK_FOrnitore, My.Resources._FRM_Anagrafica.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeifor)
        CHK_FOrnitore.Text = My.Resources._FRM_Anagrafica.Fornitore
        HelpProvider1.SetHelpString(TXT_Password, My.Resources._FRM_Anagrafica.Passwordperaccederealsitoweb)
        HelpProvider1.SetHelpString(TXT_Username, My.Resources._FRM_Anagrafica.Usernameperlaccessoalsitoweb)
        HelpProvider1.SetHelpString(CHK_Mediatore, My.Resources._FRM_Anagrafica.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeimed)
        CHK_Mediatore.Text = My.Resources._FRM_Anagrafica.Mediatore
        HelpProvider1.SetHelpString(CHK_Vettore, My.Resources._FRM_Anagrafica.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeivet)
        CHK_Vettore.Text = My.Resources._FRM_Anagrafica.Vettore
        HelpProvider1.SetHelpString(TXT_Partiva, My.Resources._FRM_Anagrafica.inquestacasellapossibileinseriresiailcodicefiscalesialapartitaiva)
        HelpProvider1.SetHelpString(TXT_Descrizione2, My.Resources._FRM_Anagrafica.inquestacasellapossibileinseriresiailcodicefiscalesialapartitaiva)
        HelpProvider1.SetHelpString(CHK_Personale, My.Resources._FRM_Anagrafica.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadelper)
        CHK_Personale.Text = My.Resources._FRM_Anagrafica.Personale
        HelpProvider1.SetHelpString(CHK_Agente, My.Resources._FRM_Anagrafica.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadegliA)
        CHK_Agente.Text = My.Resources._FRM_Anagrafica.Agente
        HelpProvider1.SetHelpString(CMD_Citta, My.Resources._FRM_Anagrafica.visualizzalalistadellecittAsalvateneldatabase)
        CMD_Citta.Text = My.Resources._FRM_Anagrafica.PointPointPoint
        HelpProvider1.SetHelpString(CMD_Provincia, My.Resources._FRM_Anagrafica.Visualizzalalistadelleprovinciecontenuteneldatabase)
        CMD_Provincia.Text = My.Resources._FRM_Anagrafica.PointPoint
        TabPage1.Text = My.Resources._FRM_Anagrafica.Recapiti
        Label12.Text = My.Resources._FRM_Anagrafica.Telefono
        Label11.Text = My.Resources._FRM_Anagrafica.Cellulare
        Label9.Text = My.Resources._FRM_Anagrafica.Provincia
        Label8.Text = My.Resources._FRM_Anagrafica.EMail
        Label7.Text = My.Resources._FRM_Anagrafica.CPointAPointPPoint
        Label6.Text = My.Resources._FRM_Anagrafica.Citta
        Label5.Text = My.Resources._FRM_Anagrafica.Indirizzo
        Label17.Text = My.Resources._FRM_Anagrafica.CodPointFisc
        TabPage3.Text = My.Resources._FRM_Anagrafica.Nascita
        CMD_CittaNascita.Text = My.Resources._FRM_Anagrafica.PointPointPoint
        CMD_ProvinciaNascita.Text = My.Resources._FRM_Anagrafica.PointPointPoint
        CMD_Data.Text = My.Resources._FRM_Anagrafica.PointPointPoint
        Label19.Text = My.Resources._FRM_Anagrafica.DataNascita
        GroupBox1.Text = My.Resources._FRM_Anagrafica.Sesso
        RadioButton2.Text = My.Resources._FRM_Anagrafica.Femminile
        RadioButton1.Text = My.Resources._FRM_Anagrafica.Maschile
        Label18.Text = My.Resources._FRM_Anagrafica.CPointAPointPPoint
        CMD_Nazionalita.Text = My.Resources._FRM_Anagrafica.PointPointPoint
        Label16.Text = My.Resources._FRM_Anagrafica.Provincia
        Label15.Text = My.Resources._FRM_Anagrafica.LuogoNascita
        Label14.Text = My.Resources._FRM_Anagrafica.Nazionalita
        TabPage4.Text = My.Resources._FRM_Anagrafica.AltriDati
        Label21.Text = My.Resources._FRM_Anagrafica.Listino
        Label20.Text = My.Resources._FRM_Anagrafica.IvaPredefinita
        Label13.Text = My.Resources._FRM_Anagrafica.Sconto
        CHK_EsenteIVa.Text = My.Resources._FRM_Anagrafica.EsenteIva
        CHK_PersonaFisica.Text = My.Resources._FRM_Anagrafica.PersonaFisica
        Label10.Text = My.Resources._FRM_Anagrafica.FidoCliente
        CMD_Documento.Text = My.Resources._FRM_Anagrafica.PointPointPoint
        TabPage5.Text = My.Resources._FRM_Anagrafica.Dettaglio
        Label22.Text = My.Resources._FRM_Anagrafica.Password
        Label23.Text = My.Resources._FRM_Anagrafica.Username
        TabPage2.Text = My.Resources._FRM_Anagrafica.Note
        ' Only the status bar font is rebuilt, with the family name taken from a resource, 8.25
        ' points, bold; the remaining lines assign texts.
        StatusBar1.Font = New Font(My.Resources._FRM_Anagrafica.MicrosoftSansSerif, 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ToolBarButton1.Text = My.Resources._FRM_Anagrafica.Nuovo
        ToolBarButton2.Text = My.Resources._FRM_Anagrafica.Lista
        ToolBarButton3.Text = My.Resources._FRM_Anagrafica.Salva
        ToolBarButton5.Text = My.Resources._FRM_Anagrafica.Annulla
        ToolBarButton6.Text = My.Resources._FRM_Anagrafica.Stampa
        ToolBarButton8.Text = My.Resources._FRM_Anagrafica.Cancella
        ToolBarButton7.Text = My.Resources._FRM_Anagrafica.Esc
        Label1.Text = My.Resources._FRM_Anagrafica.RigaNominativo
        Label24.Text = My.Resources._FRM_Anagrafica.PPointIva
        Label25.Text = My.Resources._FRM_Anagrafica.DescrizioneDue
        Me.Text = My.Resources._FRM_Anagrafica.GestioneAnagrafica
    End Sub

End Class
