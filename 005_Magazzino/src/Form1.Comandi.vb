' Handles the toolbar commands of the article form (new, list, save, delete, cancel, close) and
' moves data between the form's text boxes and an article object. When the form caption starts
' with "*", commands use CLS_RicercaModArticoliNero; otherwise they use CLS_RicercaModArticoli.
' Each command creates a fresh object with True, uses it, calls its close-connection method and
' sets the field back to Nothing. So ObjArticoli and ObjArticoliNero hold a live object only while
' a command runs. Lista loads a chosen article into the boxes and enables Save. Salva copies the
' boxes into a new object, calls Modifica with LST_ModificaArticolo, then clears and locks the
' form.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Partial Public Class Form1

    Inherits System.Windows.Forms.Form

    'dichiara l'oggetto articoli che gestisce i dati necessari per la ricerca ed il caricamento di un articolo in modifica

#Region "Costruttore"

    ''' <summary>
    ''' Copies every article text box into ObjArticoli, which must already be assigned because the
    ''' With block reads its members. Free-text fields are copied even when empty. Dates,
    ''' quantities, prices and codes are copied only when their box has text, so an empty box leaves
    ''' the value the object already held.
    ''' </summary>
    Private Sub ImpostaVariabiliOggetto()

        'effettua la scrittura delle variabili sull'oggetto
        With ObjArticoli

            .Capienza = TXT_Capienza.Text
            .CodiceBarre = TXT_CodiceBarre.Text
            If TXT_DataInserimento.Text <> "" Then .DataInserimento = TXT_DataInserimento.Text
            If TXT_DataScadenza.Text <> "" Then .DataScadenza = TXT_DataScadenza.Text
            If TXT_DataUltimaModifica.Text <> "" Then .DataUltimaModifica = TXT_DataUltimaModifica.Text
            .Descrizione = TXT_Descrizione.Text
            If TXT_Giacenza.Text <> "" Then .Giacenza = TXT_Giacenza.Text
            If TXT_Iva.Text <> "" Then .Iva = TXT_Iva.Text
            .NoteArticolo = TXT_Note.Text
            If TXT_peso.Text <> "" Then .Peso = TXT_peso.Text
            If TXT_PrezzoAcquisto.Text <> "" Then .PrezzoAcquisto = TXT_PrezzoAcquisto.Text
            If TXT_PrezzoVendita.Text <> "" Then .PrezzoVendita = TXT_PrezzoVendita.Text
            If txt_CodCategoriameceologica.Text <> "" Then .RcodCatmerceologica = txt_CodCategoriameceologica.Text
            If TXT_CodPosizMagazzino.Text <> "" Then .RcodPosizMagazzino = TXT_CodPosizMagazzino.Text
            If TXT_CodSottoCategoria.Text <> "" Then .RcodSottoCatMerceologica = TXT_CodSottoCategoria.Text
            If TXT_RicaricoBase.Text <> "" Then .RicaricoBase = TXT_RicaricoBase.Text
            If TXT_ScortaMinima.Text <> "" Then .ScortaMinima = TXT_ScortaMinima.Text
            .UnitaMisura = TXT_UnitaMisura.Text
            .CodiceArticolo = TXT_CodiceArticolo.Text
            If TXT_CodMagazzino.Text <> "" Then .RcodMagazzino = TXT_CodMagazzino.Text
        End With
    End Sub
    ''' <summary>
    ''' Writes only the fields of the bulk-change panel into ObjArticoli. For categories,
    ''' subcategories and the statistical grouping, the descriptive box decides whether the copy
    ''' happens, but the value taken is from the matching code box. The grouping code is stored in
    ''' RcodPosizMagazzino.
    ''' </summary>
    Private Sub ImpostaVariabiliOggettoXModifica()


        'effettua la scrittura delle variabili sull'oggetto
        With ObjArticoli

            If TXT_VarCategorie.Text <> "" Then .RcodCatmerceologica = TXT_VarCodCategorie.Text
            If TXT_VarSottoCategorie.Text <> "" Then .RcodSottoCatMerceologica = TXT_VarCodSottoCat.Text
            If TXT_VarRaggStatistico.Text <> "" Then .RcodPosizMagazzino = TXT_VarCodRagStat.Text
            If TXT_VarPrezzo.Text <> "" Then .PrezzoVendita = TXT_VarPrezzo.Text
            If TXT_VarGiacenza.Text <> "" Then .Giacenza = TXT_VarGiacenza.Text
            If TXT_VarScortaMinima.Text <> "" Then .ScortaMinima = TXT_VarScortaMinima.Text

        End With

    End Sub


    ''' <summary>
    ''' Same field-by-field copy as ImpostaVariabiliOggetto, but into ObjArticoliNero. Salva calls
    ''' it right after creating a new ObjArticoliNero, so fields skipped because their box is empty
    ''' keep whatever the constructor set.
    ''' </summary>
    Private Sub ImpostaVariabiliOggettoNero()


        'effettua la scrittura delle variabili sull'oggetto
        With ObjArticoliNero

            .Capienza = TXT_Capienza.Text
            .CodiceBarre = TXT_CodiceBarre.Text
            If TXT_DataInserimento.Text <> "" Then .DataInserimento = TXT_DataInserimento.Text
            If TXT_DataScadenza.Text <> "" Then .DataScadenza = TXT_DataScadenza.Text
            If TXT_DataUltimaModifica.Text <> "" Then .DataUltimaModifica = TXT_DataUltimaModifica.Text
            .Descrizione = TXT_Descrizione.Text
            If TXT_Giacenza.Text <> "" Then .Giacenza = TXT_Giacenza.Text
            If TXT_Iva.Text <> "" Then .Iva = TXT_Iva.Text
            .NoteArticolo = TXT_Note.Text
            If TXT_peso.Text <> "" Then .Peso = TXT_peso.Text
            If TXT_PrezzoAcquisto.Text <> "" Then .PrezzoAcquisto = TXT_PrezzoAcquisto.Text
            If TXT_PrezzoVendita.Text <> "" Then .PrezzoVendita = TXT_PrezzoVendita.Text
            If txt_CodCategoriameceologica.Text <> "" Then .RcodCatmerceologica = txt_CodCategoriameceologica.Text
            If TXT_CodPosizMagazzino.Text <> "" Then .RcodPosizMagazzino = TXT_CodPosizMagazzino.Text
            If TXT_CodSottoCategoria.Text <> "" Then .RcodSottoCatMerceologica = TXT_CodSottoCategoria.Text
            If TXT_RicaricoBase.Text <> "" Then .RicaricoBase = TXT_RicaricoBase.Text
            If TXT_ScortaMinima.Text <> "" Then .ScortaMinima = TXT_ScortaMinima.Text
            .UnitaMisura = TXT_UnitaMisura.Text
            .CodiceArticolo = TXT_CodiceArticolo.Text
            If TXT_CodMagazzino.Text <> "" Then .RcodMagazzino = TXT_CodMagazzino.Text
        End With
    End Sub

#End Region
#Region "Procedure Toolbar"

    ''' <summary>
    ''' Routes a toolbar click by the button's Tag. Most tags are matched against literal captions;
    ''' delete and new are matched against resource strings. A tag that matches no case does
    ''' nothing.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        Select Case e.Button.Tag
            Case "Salva F3"
                Salva()
            Case "Lista F4"
                Lista()
            Case My.Resources._FRM_RicercaModificaArticoli.Cancellafott
                Cancella()
            Case "Annulla F7"
                Annulla()
            Case "Esc"
                Me.Close()
            Case "Stampa F6"
                Stampa()
            Case My.Resources._FRM_RicercaModificaArticoli.NuovoFDue
                Nuovo()

        End Select


    End Sub

    ''' <summary>
    ''' Annulla must run before the ImpostaToolbar call below, because Annulla calls ImpostaToolbar
    ''' with salva False and would otherwise leave Save disabled. Annulla does not change Enabled,
    ''' so the boxes stay editable for the new entry.
    ''' </summary>
    Private Sub Nuovo()
        AbilitaCampi()
        Annulla()

        AbilitaCampi()
        ImpostaToolbar(False, True, True, False, True, True, False)
        ' Today's date goes into the box as text in the current culture's format, and
        ' ImpostaVariabiliOggetto later copies it back as the insertion date.
        TXT_DataInserimento.Text = Date.Today
        TXT_Descrizione.Focus()
    End Sub

    ''' <summary>
    ''' Makes the article boxes editable. TXT_Magazzino, TXT_CodMagazzino and TXT_CodiceArticolo are
    ''' not in this set and keep their current state.
    ''' </summary>
    Private Sub AbilitaCampi()
        TXT_Capienza.Enabled = True
        TXT_codArticolo.Enabled = True
        TXT_CodiceBarre.Enabled = True
        TXT_DataInserimento.Enabled = True
        TXT_DataScadenza.Enabled = True
        TXT_DataUltimaModifica.Enabled = True
        TXT_Descrizione.Enabled = True
        TXT_Giacenza.Enabled = True
        TXT_Iva.Enabled = True
        TXT_Note.Enabled = True
        TXT_peso.Enabled = True
        TXT_PrezzoAcquisto.Enabled = True
        TXT_PrezzoVendita.Enabled = True
        txt_CodCategoriameceologica.Enabled = True
        txt_CodCategoriameceologica.Enabled = True
        TXT_CodPosizMagazzino.Enabled = True
        TXT_CodSottoCategoria.Enabled = True
        TXT_CodPosizMagazzino.Enabled = True
        TXT_CodSottoCategoria.Enabled = True
        TXT_RicaricoBase.Enabled = True
        TXT_ScortaMinima.Enabled = True
        TXT_UnitaMisura.Enabled = True
    End Sub
    Private Sub Stampa()

    End Sub

    ''' <summary>
    ''' Locks the same set of boxes that AbilitaCampi unlocks; it is called after a save or delete
    ''' so the cleared form cannot be edited until Nuovo or Lista.
    ''' </summary>
    Private Sub DisabilitaCOntrolli()
        TXT_Capienza.Enabled = False
        TXT_codArticolo.Enabled = False
        TXT_CodiceBarre.Enabled = False
        TXT_DataInserimento.Enabled = False
        TXT_DataScadenza.Enabled = False
        TXT_DataUltimaModifica.Enabled = False
        TXT_Descrizione.Enabled = False
        TXT_Giacenza.Enabled = False
        TXT_Iva.Enabled = False
        TXT_Note.Enabled = False
        TXT_peso.Enabled = False
        TXT_PrezzoAcquisto.Enabled = False
        TXT_PrezzoVendita.Enabled = False
        txt_CodCategoriameceologica.Enabled = False
        txt_CodCategoriameceologica.Enabled = False
        TXT_CodPosizMagazzino.Enabled = False
        TXT_CodSottoCategoria.Enabled = False
        TXT_CodPosizMagazzino.Enabled = False
        TXT_CodSottoCategoria.Enabled = False
        TXT_RicaricoBase.Enabled = False
        TXT_ScortaMinima.Enabled = False
        TXT_UnitaMisura.Enabled = False
    End Sub

    ''' <summary>
    ''' Also handles CMD_Cancella.Click. It needs a code in TXT_codArticolo and a Yes answer. The
    ''' text is converted with CLng, so a non-numeric code such as "*15" raises a conversion error
    ''' before anything is deleted.
    ''' </summary>
    Private Sub Cancella() Handles CMD_Cancella.Click

        If TXT_codArticolo.Text = "" Then Exit Sub
        'chiede conferma per effettuare la cancellazione


        If MsgBox(My.Resources._FRM_RicercaModificaArticoli.CancellareLarticoloSelezionato, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Articoli") = MsgBoxResult.No Then
            Exit Sub
        End If


        ' A leading "*" in the caption selects CLS_RicercaModArticoliNero; any other first
        ' character selects CLS_RicercaModArticoli.
        If Mid(Me.Text, 1, 1) = "*" Then


            ObjArticoliNero = New CLS_RicercaModArticoliNero(True)


            ' The Finally closes the connection and releases the object even if the delete throws.
            ' With no Catch, the exception still leaves the method, and the reset and messages
            ' below are skipped.
            Try
                ObjArticoliNero.CancellaArticolo(CLng(TXT_codArticolo.Text))
            Finally
                ObjArticoliNero.ChiudiConnessione()
                ObjArticoliNero = Nothing
            End Try
        Else

            ObjArticoli = New CLS_RicercaModArticoli(True)

            Try
                ObjArticoli.CancellaArticolo(CLng(TXT_codArticolo.Text))
            Finally
                ObjArticoli.ChiudiCOnnessione()
                ObjArticoli = Nothing
            End Try
        End If


        ' Reached only when the delete returned normally. The form goes back to its idle state:
        ' Save disabled, boxes cleared and locked.
        ImpostaToolbar(True, False, True, False, True, True, False)
        Annulla()
        DisabilitaCOntrolli()

        If Err.Number = 0 Then
            MessageBox.Show(My.Resources._FRM_RicercaModificaArticoli.Articoloeliminatocorrettamente, "Articoli", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MsgBox(Err.Source & "  " & Err.Description)

        End If

    End Sub


    ''' <summary>
    ''' ObjArticoli is created in both modes because the chosen article is always loaded through it,
    ''' even when the list was filled by ObjArticoliNero. It is closed only at the end, after the
    ''' dialog and the load.
    ''' </summary>
    Private Sub Lista()

        Dim LST As New FRM_ListaArticoli

        ObjArticoli = New CLS_RicercaModArticoli(True)

        If Mid(Me.Text, 1, 1) = "*" Then
            ObjArticoliNero = New CLS_RicercaModArticoliNero(True)
            ObjArticoliNero.CaricaListaArticoliListView(LST.ListView1, LST)
            ObjArticoliNero.ChiudiConnessione()
            ObjArticoliNero = Nothing
        Else
            ObjArticoli.CaricaListaArticoliListView(LST.ListView1)
        End If

        LST.ShowDialog()

        If LST.DialogResult = Windows.Forms.DialogResult.OK Then


            ' A selection whose description starts with "*" is looked up with CercaArticoloNero
            ' after the stars are removed from its code, for example "*15" becomes "15".
            ' caricaVariabiliOggettoNero then reads the result from ObjArticoli.
            If Mid(LST.Descrizione_Selezionata, 1, 1) = "*" Then
                ObjArticoli.CercaArticoloNero("CodArticolo", "", Replace(LST.Codice_Selezionato, "*", ""))
                caricaVariabiliOggettoNero()
            Else

                ObjArticoli.CercaArticolo("CodArticolo", "", LST.Codice_Selezionato)
                TXT_codArticolo.Text = LST.Codice_Selezionato
                caricaVariabiliOggetto()
            End If

            AbilitaCampi()

            ' Overwrites the code box with the code as the list returned it, star included, after
            ' both branches.
            TXT_codArticolo.Text = LST.Codice_Selezionato

            ' salva True enables the Save button and its companion button, so the loaded article
            ' can be saved.
            ImpostaToolbar(False, True, True, True, True, True, True)

        End If
        ' Runs on both OK and Cancel, so the object created above is always closed before the
        ' method returns.
        ObjArticoli.ChiudiCOnnessione()
        ObjArticoli = Nothing
    End Sub


    ''' <summary>
    ''' Fills ListView1 with the supplies of the article in TXT_codArticolo, converted with CLng.
    ''' Resetting the caption to "Articoli" removes any leading "*", so later commands take the
    ''' CLS_RicercaModArticoli path.
    ''' </summary>
    Private Sub CaricaFornitureArticolo()
        Dim fornitureartico As CLS_Forniture

        fornitureartico = New CLS_Forniture
        fornitureartico.CaricaListaForniture(ListView1, Me, CLng(TXT_codArticolo.Text), 0, "")

        Me.Text = "Articoli"
        fornitureartico.ChiudiConnessione()
        fornitureartico = Nothing

    End Sub


    ''' <summary>
    ''' Empties every article box, including the three that AbilitaCampi does not touch, disables
    ''' Save and clears the three list views. It does not change Enabled, so callers lock or unlock
    ''' the boxes themselves.
    ''' </summary>
    Private Sub Annulla()


        Me.TXT_Capienza.Text = ""
        Me.TXT_codArticolo.Text = ""
        Me.TXT_CodiceBarre.Text = ""
        Me.TXT_DataInserimento.Text = ""
        Me.TXT_DataScadenza.Text = ""
        Me.TXT_DataUltimaModifica.Text = ""
        Me.TXT_Descrizione.Text = ""
        Me.TXT_Giacenza.Text = ""
        Me.TXT_Iva.Text = ""
        Me.TXT_Note.Text = ""
        Me.TXT_peso.Text = ""
        Me.TXT_PrezzoAcquisto.Text = ""
        Me.TXT_PrezzoVendita.Text = ""
        Me.txt_CodCategoriameceologica.Text = ""
        Me.txt_CodCategoriameceologica.Text = ""
        Me.TXT_CodPosizMagazzino.Text = ""
        Me.TXT_CodSottoCategoria.Text = ""
        Me.TXT_CodPosizMagazzino.Text = ""
        Me.TXT_CodSottoCategoria.Text = ""
        Me.TXT_RicaricoBase.Text = ""
        Me.TXT_ScortaMinima.Text = ""
        Me.TXT_UnitaMisura.Text = ""
        Me.TXT_Magazzino.Text = ""
        Me.TXT_CodMagazzino.Text = ""
        Me.TXT_CodiceArticolo.Text = ""
        ImpostaToolbar(True, False, True, False, True, True, False)

        ' LST_ModificaArticolo is the list Salva passes to Modifica. Salva calls Annulla only
        ' after Modifica, so the list is still filled when it is saved.
        LST_ModificaArticolo.Items.Clear()
        LST_SceltaArticolo.Items.Clear()
        ListView1.Items.Clear()


    End Sub

    ''' <summary>
    ''' Copies ObjArticoli into the boxes after a successful CercaArticolo; it also fills the
    ''' warehouse name, which ImpostaVariabiliOggetto never reads back.
    ''' </summary>
    Private Sub caricaVariabiliOggetto()
        With ObjArticoli
            Me.TXT_Capienza.Text = .Capienza
            Me.TXT_CodiceBarre.Text = .CodiceBarre
            Me.TXT_DataInserimento.Text = .DataInserimento
            Me.TXT_DataScadenza.Text = .DataScadenza
            Me.TXT_DataUltimaModifica.Text = .DataUltimaModifica
            Me.TXT_Descrizione.Text = .Descrizione
            Me.TXT_Giacenza.Text = .Giacenza
            Me.TXT_Iva.Text = .Iva
            Me.TXT_Note.Text = .NoteArticolo
            Me.TXT_peso.Text = .Peso
            Me.TXT_PrezzoAcquisto.Text = .PrezzoAcquisto
            Me.TXT_PrezzoVendita.Text = .PrezzoVendita
            Me.txt_CodCategoriameceologica.Text = .RcodCatmerceologica
            Me.TXT_CodPosizMagazzino.Text = .RcodPosizMagazzino
            Me.TXT_CodSottoCategoria.Text = .RcodSottoCatMerceologica
            Me.TXT_RicaricoBase.Text = .RicaricoBase
            Me.TXT_ScortaMinima.Text = .ScortaMinima
            Me.TXT_UnitaMisura.Text = .UnitaMisura
            Me.TXT_Magazzino.Text = .Magazzino
            Me.TXT_CodMagazzino.Text = .RcodMagazzino
            Me.TXT_CodiceArticolo.Text = .CodiceArticolo
        End With
        ' Replaces the loaded last-change date with today, so a later save that copies this box
        ' records the edit date.
        Me.TXT_DataUltimaModifica.Text = Date.Today
    End Sub

    ''' <summary>
    ''' Reads ObjArticoli, not ObjArticoliNero, because Lista runs CercaArticoloNero on ObjArticoli
    ''' and calls this right after.
    ''' </summary>
    Private Sub caricaVariabiliOggettoNero()
        With ObjArticoli
            Me.TXT_Capienza.Text = .Capienza
            Me.TXT_CodiceBarre.Text = .CodiceBarre
            Me.TXT_DataInserimento.Text = .DataInserimento
            Me.TXT_DataScadenza.Text = .DataScadenza
            Me.TXT_DataUltimaModifica.Text = .DataUltimaModifica
            Me.TXT_Descrizione.Text = .Descrizione
            Me.TXT_Giacenza.Text = .Giacenza
            Me.TXT_Iva.Text = .Iva
            Me.TXT_Note.Text = .NoteArticolo
            Me.TXT_peso.Text = .Peso
            Me.TXT_PrezzoAcquisto.Text = .PrezzoAcquisto
            Me.TXT_PrezzoVendita.Text = .PrezzoVendita
            Me.txt_CodCategoriameceologica.Text = .RcodCatmerceologica
            Me.TXT_CodPosizMagazzino.Text = .RcodPosizMagazzino
            Me.TXT_CodSottoCategoria.Text = .RcodSottoCatMerceologica
            Me.TXT_RicaricoBase.Text = .RicaricoBase
            Me.TXT_ScortaMinima.Text = .ScortaMinima
            Me.TXT_UnitaMisura.Text = .UnitaMisura
            Me.TXT_Magazzino.Text = .Magazzino
            Me.TXT_CodMagazzino.Text = .RcodMagazzino
            Me.TXT_CodiceArticolo.Text = .CodiceArticolo
        End With
        Me.TXT_DataUltimaModifica.Text = Date.Today
    End Sub

    ''' <summary>
    ''' Only buttons 0 (Salva) and 1 (the hidden Stampa) are driven, both by salva. The other
    ''' flags are accepted but change nothing here.
    ''' </summary>
    Private Sub ImpostaToolbar(ByVal Nuovo As Boolean, ByVal salva As Boolean, ByVal lista As Boolean, ByVal modifica As Boolean, ByVal stampa As Boolean, ByVal annula As Boolean, ByVal cancella As Boolean)
        Me.ToolBar1.Buttons(0).Enabled = salva
        Me.ToolBar1.Buttons(1).Enabled = salva
    End Sub

    ''' <summary>
    ''' The caption's leading "*" selects the full copy into a new ObjArticoliNero. Otherwise a new
    ''' ObjArticoli receives only the bulk-change fields, so every other property keeps what the
    ''' constructor set before Modifica runs.
    ''' </summary>
    Private Sub Salva()


        If Mid(Me.Text, 1, 1) = "*" Then

            ObjArticoliNero = New CLS_RicercaModArticoliNero(True)
            'effettua la scrittura delle variabili sull'oggetto
            ImpostaVariabiliOggettoNero()


            ObjArticoliNero.Modifica(LST_ModificaArticolo)
            ObjArticoliNero.ChiudiConnessione()
            ObjArticoliNero = Nothing

        Else

            ObjArticoli = New CLS_RicercaModArticoli(True)
            'effettua la scrittura delle variabili sull'oggetto
            ImpostaVariabiliOggettoXModifica()

            ObjArticoli.Modifica(LST_ModificaArticolo)
            ObjArticoli.ChiudiCOnnessione()
            ObjArticoli = Nothing
        End If

        ' Save is disabled first, then the boxes are locked and cleared. Because Annulla runs
        ' after Modifica, the saved values and LST_ModificaArticolo are gone once the message
        ' appears.
        ImpostaToolbar(True, False, True, False, True, True, False)
        DisabilitaCOntrolli()
        Annulla()

        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_RicercaModificaArticoli.ArticoloinseritoCorrettamente, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Articoli")
        End If

    End Sub


#End Region

End Class
