Imports System.Globalization
Imports System.IO
Imports System.Threading

Public Class FRM_Articoli
    '===================================================================
    'Oggetto di tipo Articoli: ricerca, salvataggio e cancellazione
    '===================================================================
    Private ObjArticoli As CLS_Articoli
    'vero mentre il codice riempie i campi (non e' l'utente a scrivere)
    Private Caricamento As Boolean

#Region "Toolbar"

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Comando(e.Button.Tag)
    End Sub

    Private Sub Comando(ByVal Tag As String)
        Select Case Tag
            Case "Nuovo F2"
                Nuovo()
            Case "Salva F3"
                Salva()
            Case "Lista F4"
                Lista()
            Case "Modifica F5"
                Modifica()
            Case "Stampa F6"
                Stampa()
            Case "Annulla F7"
                Annulla()
            Case "Cancella F8"
                Cancella()
            Case "Esc"
                Me.Close()
        End Select
    End Sub

    Private Sub FRM_Articoli_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim Pulsante As ToolBarButton = Nothing
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down
                SendKeys.Send(My.Resources._FRM_Articoli.tab)
            Case Keys.F2
                Pulsante = ToolBarButton1
            Case Keys.F3
                Pulsante = ToolBarButton2
            Case Keys.F4
                Pulsante = ToolBarButton4
            Case Keys.F5
                Pulsante = ToolBarButton5
            Case Keys.F6
                Pulsante = ToolBarButton6
            Case Keys.F7
                Pulsante = ToolBarButton8
            Case Keys.F8
                Pulsante = ToolBarButton10
            Case Keys.Escape
                Pulsante = ToolBarButton11
        End Select
        ' il tasto vale quanto il pulsante: niente se il pulsante e' spento
        If Not Pulsante Is Nothing AndAlso Pulsante.Enabled Then Comando(Pulsante.Tag)
    End Sub

    Public Sub Nuovo()
        Annulla()
        ImpostaCampi(True)
        ImpostaToolbar(False, True, True, False, True, True, False)
        TXT_DataInserimento.Text = Date.Today
        TXT_Descrizione.Focus()
    End Sub

    Private Sub Annulla()
        PulisciCampi()
        ImpostaCampi(False)
        AbilitaSchede(False)
        ImpostaToolbar(True, False, True, False, True, True, False)
    End Sub

    Private Sub Stampa()

    End Sub

    Private Sub Salva()
        ' un articolo caricato si modifica
        If TXT_codArticolo.Text <> "" Then
            Modifica()
            Exit Sub
        End If
        If Controllo() = False Then Exit Sub

        ObjArticoli = New CLS_Articoli
        ImpostaVariabiliOggetto()
        Dim CodArticolo As Long = ObjArticoli.InserisciArticolo()
        ObjArticoli.ChiudiCOnnessione()
        ObjArticoli = Nothing

        ' le tipologie assegnate prima del salvataggio
        For i As Integer = 0 To LST_TipologieAssegniate.Items.Count - 1
            AssegnaTipologia(CodArticolo, LST_TipologieAssegniate.Items(i).Text, i = 0)
        Next

        Annulla()
        MessageBox.Show(My.Resources._FRM_Articoli.ArticoloinseritoCorrettamente, My.Resources._FRM_Articoli.Articoli, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Modifica()
        If TXT_codArticolo.Text = "" Then Exit Sub
        If Controllo() = False Then Exit Sub
        If MsgBox(My.Resources._FRM_Articoli.ModificareLarticoloSelezionato, MsgBoxStyle.Information + MsgBoxStyle.YesNo, My.Resources._FRM_Articoli.Articoli) = MsgBoxResult.No Then Exit Sub

        ObjArticoli = New CLS_Articoli
        ImpostaVariabiliOggetto()
        ObjArticoli.Modifica(TXT_codArticolo.Text)
        ObjArticoli.ChiudiCOnnessione()
        ObjArticoli = Nothing

        Annulla()
        MessageBox.Show(My.Resources._FRM_Articoli.ModificaeseguitaCorrettamente, My.Resources._FRM_Articoli.Articoli, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Cancella()
        If TXT_codArticolo.Text = "" Then Exit Sub
        If MsgBox(My.Resources._FRM_Articoli.CancellareLarticoloSelezionato, MsgBoxStyle.Information + MsgBoxStyle.YesNo, My.Resources._FRM_Articoli.Articoli) = MsgBoxResult.No Then Exit Sub

        ObjArticoli = New CLS_Articoli
        ObjArticoli.CancellaArticolo(TXT_codArticolo.Text)
        ObjArticoli.ChiudiCOnnessione()
        ObjArticoli = Nothing

        Annulla()
        MessageBox.Show(My.Resources._FRM_Articoli.Articoloeliminatocorrettamente, My.Resources._FRM_Articoli.Articoli, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Lista()
        Dim FrmLista As New FRM_Lista
        ObjArticoli = New CLS_Articoli
        ' dopo Nuovo i campi scritti fanno da filtro della lista
        If TXT_codArticolo.Text = "" Then ImpostaVariabiliOggetto()
        ObjArticoli.CaricaListaArticoli(FrmLista.ListView1, FrmLista)
        FrmLista.ShowDialog()
        If FrmLista.DialogResult = Windows.Forms.DialogResult.OK Then CaricaArticolo(FrmLista.Codice_Selezionato)
        ObjArticoli.ChiudiCOnnessione()
        ObjArticoli = Nothing
    End Sub

    ''' <summary>
    ''' Loads the article through the open ObjArticoli. An article of the secondary archive
    ''' (code "*...") is only shown: it cannot be saved or deleted from here.
    ''' </summary>
    Private Sub CaricaArticolo(ByVal Codice As String)
        Annulla()
        If Mid(Codice, 1, 1) = "*" Then
            ObjArticoli.CercaArticoloNero("CodArticolo", "", Replace(Codice, "*", ""))
            CaricaDatiOggetto()
            Exit Sub
        End If
        ObjArticoli.CercaArticolo("CodArticolo", "", Codice)
        CaricaDatiOggetto()
        TXT_codArticolo.Text = Codice
        ImpostaCampi(True)
        ImpostaToolbar(False, True, True, True, True, True, True)
        CaricaSchede()
    End Sub

    Private Sub ImpostaToolbar(ByVal Nuovo As Boolean, ByVal Salva As Boolean, ByVal Lista As Boolean, ByVal Modifica As Boolean, ByVal Stampa As Boolean, ByVal Annulla As Boolean, ByVal Cancella As Boolean)
        ' gli indici contano i separatori (2 e 7)
        ToolBar1.Buttons(0).Enabled = Nuovo
        ToolBar1.Buttons(1).Enabled = Salva
        ToolBar1.Buttons(3).Enabled = Lista
        ToolBar1.Buttons(4).Enabled = Modifica
        ToolBar1.Buttons(5).Enabled = Stampa
        ToolBar1.Buttons(6).Enabled = Annulla
        ToolBar1.Buttons(8).Enabled = Cancella
    End Sub

#End Region

#Region "Campi"

    Private Sub ImpostaVariabiliOggetto()
        With ObjArticoli
            .Descrizione = TXT_Descrizione.Text
            .CodiceBarre = TXT_CodiceBarre.Text
            .CodiceArticolo = TXT_CodiceArticolo.Text
            .UnitaMisura = TXT_UnitaMisura.Text
            .Capienza = TXT_Capienza.Text
            .NoteArticolo = TXT_Note.Text
            .DataInserimento = TXT_DataInserimento.Text
            .DataUltimaModifica = TXT_DataUltimaModifica.Text
            .DataScadenza = TXT_DataScadenza.Text
            If TXT_peso.Text <> "" Then .Peso = TXT_peso.Text
            If txt_CodCategoriameceologica.Text <> "" Then .RcodCatmerceologica = txt_CodCategoriameceologica.Text
            If TXT_CodSottoCategoria.Text <> "" Then .RcodSottoCatMerceologica = TXT_CodSottoCategoria.Text
            If TXT_CodPosizMagazzino.Text <> "" Then .RcodPosizMagazzino = TXT_CodPosizMagazzino.Text
            If TXT_CodMagazzino.Text <> "" Then .RcodMagazzino = TXT_CodMagazzino.Text
            If TXT_PrezzoAcquisto.Text <> "" Then .PrezzoAcquisto = TXT_PrezzoAcquisto.Text
            If TXT_RicaricoBase.Text <> "" Then .RicaricoBase = TXT_RicaricoBase.Text
            If TXT_PrezzoVendita.Text <> "" Then .PrezzoVendita = TXT_PrezzoVendita.Text
            If TXT_Iva.Text <> "" Then .Iva = TXT_Iva.Text
            If TXT_Giacenza.Text <> "" Then .Giacenza = TXT_Giacenza.Text
            If TXT_ScortaMinima.Text <> "" Then .ScortaMinima = TXT_ScortaMinima.Text
            If TXT_Listino1.Text <> "" Then .Listino1 = TXT_Listino1.Text
            If TXT_Listino2.Text <> "" Then .Listino2 = TXT_Listino2.Text
            If TXT_Listino3.Text <> "" Then .Listino3 = TXT_Listino3.Text
            If TXT_Listino4.Text <> "" Then .Listino4 = TXT_Listino4.Text
            If TXT_Listino5.Text <> "" Then .Listino5 = TXT_Listino5.Text
            If TXT_Listino6.Text <> "" Then .Listino6 = TXT_Listino6.Text
            .Novita = CHK_Novita.Checked
            .Web = CHK_Web.Checked
        End With
    End Sub

    Private Sub CaricaDatiOggetto()
        Caricamento = True
        With ObjArticoli
            ' la descrizione prima del codice: svuotare la descrizione svuota il codice
            TXT_Descrizione.Text = .Descrizione
            TXT_CodiceBarre.Text = .CodiceBarre
            TXT_CodiceArticolo.Text = .CodiceArticolo
            TXT_UnitaMisura.Text = .UnitaMisura
            TXT_Capienza.Text = .Capienza
            TXT_peso.Text = .Peso
            TXT_Note.Text = .NoteArticolo
            TXT_CategoriaMerceologica.Text = .CategoriaMerceologica
            txt_CodCategoriameceologica.Text = .RcodCatmerceologica
            TXT_SottoCategoria.Text = .SottoCategoriaMerceologica
            TXT_CodSottoCategoria.Text = .RcodSottoCatMerceologica
            TXT_PosizMagazzino.Text = .PosizioneMagazzino
            TXT_CodPosizMagazzino.Text = .RcodPosizMagazzino
            TXT_Magazzino.Text = .Magazzino
            TXT_CodMagazzino.Text = .RcodMagazzino
            TXT_DataInserimento.Text = .DataInserimento
            TXT_DataScadenza.Text = .DataScadenza
            TXT_PrezzoAcquisto.Text = .PrezzoAcquisto
            TXT_RicaricoBase.Text = .RicaricoBase
            TXT_PrezzoVendita.Text = .PrezzoVendita
            TXT_Iva.Text = .Iva
            TXT_Giacenza.Text = .Giacenza
            TXT_ScortaMinima.Text = .ScortaMinima
            TXT_Listino1.Text = .Listino1
            TXT_Listino2.Text = .Listino2
            TXT_Listino3.Text = .Listino3
            TXT_Listino4.Text = .Listino4
            TXT_Listino5.Text = .Listino5
            TXT_Listino6.Text = .Listino6
            CHK_Novita.Checked = .Novita
            CHK_Web.Checked = .Web
        End With
        ' salvare l'articolo caricato ne registra la modifica con la data di oggi
        TXT_DataUltimaModifica.Text = Date.Today
        Caricamento = False
    End Sub

    Private Sub PulisciCampi()
        For Each Casella As TextBox In New TextBox() {TXT_Descrizione, TXT_CodiceArticolo, TXT_codArticolo, TXT_UnitaMisura, TXT_Capienza, TXT_peso, TXT_Note, _
                TXT_CategoriaMerceologica, TXT_SottoCategoria, TXT_PosizMagazzino, TXT_Magazzino, txt_CodCategoriameceologica, TXT_CodSottoCategoria, _
                TXT_CodPosizMagazzino, TXT_CodMagazzino, TXT_DataInserimento, TXT_DataScadenza, TXT_DataUltimaModifica, _
                TXT_PrezzoAcquisto, TXT_RicaricoBase, TXT_PrezzoVendita, TXT_Iva, TXT_Giacenza, TXT_ScortaMinima, _
                TXT_Listino6, TXT_Listino5, TXT_Listino4, TXT_Listino3, TXT_Listino2, TXT_Listino1}
            Casella.Text = ""
        Next
        TXT_CodiceBarre.Text = ""
        CHK_Novita.Checked = False
        CHK_Web.Checked = True
        LST_TipologieAssegniate.Items.Clear()
        ListView1.Items.Clear()
        LST_Giacenze.Items.Clear()
        LST_Immagini.Items.Clear()
        IMG_Articolo.ImageLocation = ""
    End Sub

    Private Sub ImpostaCampi(ByVal Stato As Boolean)
        TXT_Descrizione.Enabled = Stato
        TXT_CodiceBarre.Enabled = Stato
        TXT_CodiceArticolo.Enabled = Stato
        CMD_CodiceBarre.Enabled = Stato
        TabDatiPrincipali.Enabled = Stato
        TabAltriDati.Enabled = Stato
        TabListini.Enabled = Stato
        TAB_Tipologie.Enabled = Stato
        Tab_note.Enabled = Stato
    End Sub

    ''' <summary>
    ''' Forniture, Giacenze and Immagini work on a saved article only.
    ''' </summary>
    Private Sub AbilitaSchede(ByVal Stato As Boolean)
        TabForniture.Enabled = Stato
        TabGiacenze.Enabled = Stato
        Tab_Immagini.Enabled = Stato
    End Sub

    Private Sub CaricaSchede()
        Dim CodArticolo As Long = TXT_codArticolo.Text
        ' CaricaListaForniture scrive il titolo della form che riceve
        Dim TitoloForm As String = Me.Text
        Dim ObjForniture As New CLS_Forniture
        ObjForniture.CaricaListaForniture(ListView1, Me, CodArticolo, 0, "")
        ObjForniture.ChiudiConnessione()
        Me.Text = TitoloForm

        Dim ObjGiacenze As New CLS_Giacenze
        ObjGiacenze.CaricaListaGiacenze(LST_Giacenze, CodArticolo)
        ObjGiacenze.ChiudiConnessione()

        Dim ObjTipologie As New CLS_TipologieRighe
        ObjTipologie.CaricaListviewTipologieUsatePerArticolo(CodArticolo, LST_TipologieAssegniate)
        ObjTipologie.ChiudiConnessione()

        Caricamento = True
        Dim ObjImmagini As New CLS_ImmaginiArticoli
        ObjImmagini.CaricaListaImmaginiArticolo(LST_Immagini, CodArticolo)
        ObjImmagini.ChiudiConnessione()
        Caricamento = False
        IMG_Articolo.ImageLocation = ""

        AbilitaSchede(True)
    End Sub

    Private Function Controllo() As Boolean
        Dim Casella As TextBox

        If Trim(TXT_Descrizione.Text) = "" Then Return Errore(My.Resources._FRM_Articoli.AttenzioneInserireDescrizione, TXT_Descrizione)

        For Each Casella In New TextBox() {TXT_Listino1, TXT_Listino2, TXT_Listino3, TXT_Listino4, TXT_Listino5, TXT_Listino6}
            If Casella.Text <> "" And Not IsNumeric(Casella.Text) Then Return Errore(MessaggioListino(Casella), Casella)
        Next
        If TXT_Iva.Text <> "" And Not IsNumeric(TXT_Iva.Text) Then Return Errore(My.Resources._FRM_Articoli.AttenzionelivanonEditiponumerico, TXT_Iva)
        If TXT_ScortaMinima.Text <> "" And Not IsNumeric(TXT_ScortaMinima.Text) Then Return Errore(My.Resources._FRM_Articoli.AttenzioneinserirevaloreNumericoperlascortaminima, TXT_ScortaMinima)
        For Each Casella In New TextBox() {TXT_PrezzoAcquisto, TXT_RicaricoBase, TXT_PrezzoVendita, TXT_peso, TXT_Giacenza}
            If Casella.Text <> "" And Not IsNumeric(Casella.Text) Then Return Errore(My.Resources._FRM_Articoli.AttenzioneinserirevaloreNumerico, Casella)
        Next

        If TXT_DataScadenza.Text <> "" And Not IsDate(TXT_DataScadenza.Text) Then Return Errore(My.Resources._FRM_Articoli.AttenzioneinserireunadatavalidaperDataScadenza, TXT_DataScadenza)
        If TXT_DataInserimento.Text <> "" And Not IsDate(TXT_DataInserimento.Text) Then Return Errore(My.Resources._FRM_Articoli.AttenzioneinserireunadatavalidaperDataInserimento, TXT_DataInserimento)
        If TXT_DataUltimaModifica.Text <> "" And Not IsDate(TXT_DataUltimaModifica.Text) Then Return Errore(My.Resources._FRM_Articoli.AttenzioneinserireunadatavalidaperDataUltimaModifica, TXT_DataUltimaModifica)

        ' descrizione, codice e codice a barre non devono essere di un altro articolo
        Dim CodArticolo As Long = Val(TXT_codArticolo.Text)
        Dim ObjEsistenza As New CLS_Articoli
        Dim Doppio As Control = Nothing, Messaggio As String = ""
        If ObjEsistenza.EsistenzaArticolo("Descrizione", TXT_Descrizione.Text, 0, CodArticolo) Then
            Doppio = TXT_Descrizione
            Messaggio = My.Resources._FRM_Articoli.Attenzionegiaesisteunarticolocondescrizione
        ElseIf TXT_CodiceArticolo.Text <> "" AndAlso ObjEsistenza.EsistenzaArticolo("CodiceArticolo", TXT_CodiceArticolo.Text, 0, CodArticolo) Then
            Doppio = TXT_CodiceArticolo
            Messaggio = My.Resources._FRM_Articoli.AttenzionegiaesisteunarticoloconCodiceArticolo
        ElseIf TXT_CodiceBarre.Text <> "" AndAlso ObjEsistenza.EsistenzaArticolo("CodiceBarre", TXT_CodiceBarre.Text, 0, CodArticolo) Then
            Doppio = TXT_CodiceBarre
            Messaggio = My.Resources._FRM_Articoli.AttenzionegiaesisteunarticoloconCodiceBarre
        End If
        ObjEsistenza.ChiudiCOnnessione()
        If Not Doppio Is Nothing Then Return Errore(Messaggio, Doppio)

        Return True
    End Function

    ''' <summary>
    ''' Shows the message, brings up the tab holding the field and puts the cursor on it.
    ''' </summary>
    Private Function Errore(ByVal Messaggio As String, ByVal Casella As Control) As Boolean
        MsgBox(Messaggio, MsgBoxStyle.Critical, My.Resources._FRM_Articoli.Articoli)
        Dim Contenitore As Control = Casella.Parent
        Do Until Contenitore Is Nothing OrElse TypeOf Contenitore Is TabPage
            Contenitore = Contenitore.Parent
        Loop
        If Not Contenitore Is Nothing Then TabControl1.SelectedTab = Contenitore
        Casella.Focus()
        If TypeOf Casella Is TextBoxBase Then CType(Casella, TextBoxBase).SelectAll()
        Return False
    End Function

    Private Function MessaggioListino(ByVal Casella As TextBox) As String
        Select Case True
            Case Casella Is TXT_Listino1
                Return My.Resources._FRM_Articoli.AttenzioneillistinoUnononEditiponumerico
            Case Casella Is TXT_Listino2
                Return My.Resources._FRM_Articoli.AttenzioneillistinoDuenonEditiponumerico
            Case Casella Is TXT_Listino3
                Return My.Resources._FRM_Articoli.AttenzioneillistinotrenonEditiponumerico
            Case Casella Is TXT_Listino4
                Return My.Resources._FRM_Articoli.AttenzioneillistinoQuattrnonEditiponumerico
            Case Casella Is TXT_Listino5
                Return My.Resources._FRM_Articoli.AttenzioneillistinoCinqnonEditiponumerico
            Case Else
                Return My.Resources._FRM_Articoli.AttenzioneinserirevalorenumericoperillistinoSei
        End Select
    End Function

    ''' <summary>
    ''' The price lists are filled from the first to the last: each one opens when the ones before
    ''' it hold a value.
    ''' </summary>
    Private Sub AbilitaListini()
        Dim Listini() As TextBox = {TXT_Listino1, TXT_Listino2, TXT_Listino3, TXT_Listino4, TXT_Listino5, TXT_Listino6}
        Dim Pieni As Boolean = True
        For i As Integer = 1 To 5
            Pieni = Pieni And Listini(i - 1).Text <> ""
            Listini(i).Enabled = Pieni
        Next
    End Sub

    Private Sub TXT_Listino_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Listino1.TextChanged, TXT_Listino2.TextChanged, TXT_Listino3.TextChanged, TXT_Listino4.TextChanged, TXT_Listino5.TextChanged, TXT_Listino6.TextChanged
        Dim Casella As TextBox = sender
        AbilitaListini()
        If Casella.Text <> "" And Not IsNumeric(Casella.Text) Then
            MsgBox(IIf(Casella Is TXT_Listino6, My.Resources._FRM_Articoli.AttenzioneillistinoSeinonEditiponumerico, MessaggioListino(Casella)), MsgBoxStyle.Critical, My.Resources._FRM_Articoli.Articoli)
            Casella.Focus()
            Casella.SelectAll()
        End If
    End Sub

    Private Sub TXT_Numero_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Giacenza.TextChanged, TXT_PrezzoAcquisto.TextChanged, TXT_PrezzoVendita.TextChanged, TXT_RicaricoBase.TextChanged, TXT_ScortaMinima.TextChanged
        Dim Casella As TextBox = sender
        If Casella.Text = "" Then Exit Sub
        If Not IsNumeric(Casella.Text) Then
            MsgBox(IIf(Casella Is TXT_ScortaMinima, My.Resources._FRM_Articoli.AttenzioneinserirevaloreNumericoperlascortaminima, My.Resources._FRM_Articoli.AttenzioneinserirevaloreNumerico), MsgBoxStyle.Critical, My.Resources._FRM_Articoli.Articoli)
            Casella.Focus()
            Casella.SelectAll()
            Exit Sub
        End If
        ' il prezzo di vendita comprende il ricarico base sul prezzo di acquisto
        If (Casella Is TXT_PrezzoAcquisto Or Casella Is TXT_RicaricoBase) And Not Caricamento And IsNumeric(TXT_PrezzoAcquisto.Text) Then
            Dim Ricarico As Double = IIf(IsNumeric(TXT_RicaricoBase.Text), TXT_RicaricoBase.Text, 0)
            TXT_PrezzoVendita.Text = Math.Round(CDbl(TXT_PrezzoAcquisto.Text) * (1 + Ricarico / 100), 2)
        End If
    End Sub

    Private Sub TXT_Data_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_DataInserimento.TextChanged, TXT_DataScadenza.TextChanged, TXT_DataUltimaModifica.TextChanged
        Dim Casella As TextBox = sender
        ' la data si controlla quando e' scritta per intero (gg/mm/aaaa)
        If Len(Casella.Text) < 10 OrElse IsDate(Casella.Text) Then Exit Sub
        MsgBox(My.Resources._FRM_Articoli.AttenzioneDatanonValida, MsgBoxStyle.Critical, My.Resources._FRM_Articoli.Articoli)
        Casella.Focus()
        Casella.SelectAll()
    End Sub

    Private Sub TXT_Descrizione_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Descrizione.TextChanged
        StatusBarPanel1.Text = TXT_Descrizione.Text
    End Sub

    ' il codice nascosto si imposta solo dalla lista: svuotata la descrizione si svuota anche lui
    Private Sub TXT_CategoriaMerceologica_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_CategoriaMerceologica.TextChanged
        If TXT_CategoriaMerceologica.Text = "" Then txt_CodCategoriameceologica.Text = ""
    End Sub

    Private Sub TXT_SottoCategoria_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_SottoCategoria.TextChanged
        If TXT_SottoCategoria.Text = "" Then TXT_CodSottoCategoria.Text = ""
    End Sub

    Private Sub TXT_Magazzino_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Magazzino.TextChanged
        If TXT_Magazzino.Text = "" Then TXT_CodMagazzino.Text = ""
    End Sub

    Private Sub TXT_PosizMagazzino_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_PosizMagazzino.TextChanged
        If TXT_PosizMagazzino.Text = "" Then TXT_CodPosizMagazzino.Text = ""
    End Sub

#End Region

#Region "Liste di scelta"

    Friend Shared Sub Scegli(ByVal FrmLista As FRM_Lista, ByVal Descrizione As TextBox, ByVal Codice As TextBox)
        FrmLista.ShowDialog()
        If FrmLista.DialogResult = Windows.Forms.DialogResult.OK Then
            Descrizione.Text = FrmLista.Descrizione_Selezionata
            Codice.Text = FrmLista.Codice_Selezionato
        End If
    End Sub

    Private Sub CMD_ListaMagazzini_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaMagazzini.Click
        Dim ObjMagazzino As New CLS_Magazzino(True)
        Dim FrmLista As New FRM_Lista
        ObjMagazzino.CaricalistaMagazzino(FrmLista.ListView1, FrmLista, "")
        ObjMagazzino.ChiudiConnessione()
        Scegli(FrmLista, TXT_Magazzino, TXT_CodMagazzino)
    End Sub

    Private Sub CMDPosizioneMagazzino_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMDPosizioneMagazzino.Click
        Dim ObjPosizione As New CLS_PosizioneMagazzino(True)
        Dim FrmLista As New FRM_Lista
        ObjPosizione.CaricaListaPosizioniMagazzino(FrmLista.ListView1, FrmLista, "")
        ObjPosizione.ChiudiConnessione()
        Scegli(FrmLista, TXT_PosizMagazzino, TXT_CodPosizMagazzino)
    End Sub

    Private Sub CMD_CategoriaMerceologica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_CategoriaMerceologica.Click
        Dim ObjCategoria As New CLS_Categoriamerceologica
        Dim FrmLista As New FRM_Lista
        ObjCategoria.CaricaListaCategoriaMerceologica(FrmLista.ListView1, FrmLista, "")
        ObjCategoria.ChiudiConnessione()
        Scegli(FrmLista, TXT_CategoriaMerceologica, txt_CodCategoriameceologica)
    End Sub

    Private Sub CMD_SottoCategoria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_SottoCategoria.Click
        Dim ObjSottoCategoria As New CLS_SottoCategoriaMerceologica(True)
        Dim FrmLista As New FRM_Lista
        ObjSottoCategoria.CaricaListaSottoCategoriaMerceologica(FrmLista.ListView1, FrmLista, "")
        ObjSottoCategoria.ChiudiConnessione()
        Scegli(FrmLista, TXT_SottoCategoria, TXT_CodSottoCategoria)
    End Sub

    Friend Shared Sub ScegliData(ByVal Casella As TextBox)
        Dim ObjData As New frm_Data
        ObjData.ShowDialog()
        If ObjData.DialogResult = Windows.Forms.DialogResult.OK Then Casella.Text = ObjData.in_DataSelezionata
    End Sub

    Private Sub CMDDataScadenza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMDDataScadenza.Click
        ScegliData(TXT_DataScadenza)
    End Sub

    Private Sub CMD_DataInserimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DataInserimento.Click
        ScegliData(TXT_DataInserimento)
    End Sub

    Private Sub CMD_DataUltimaModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DataUltimaModifica.Click
        ScegliData(TXT_DataUltimaModifica)
    End Sub

    ''' <summary>
    ''' Finds the article by the code its supplier gives it (Forniture.Codice, typed in
    ''' TXT_CodiceArticolo; empty lists every supply) and loads it.
    ''' </summary>
    Private Sub CMD_CercaCodice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_CercaCodice.Click
        Dim ObjForniture As New CLS_Forniture
        Dim FrmLista As New FRM_Lista
        ObjForniture.CercaArtPerForniture(FrmLista.ListView1, FrmLista, 0, 0, TXT_CodiceArticolo.Text)
        ObjForniture.ChiudiConnessione()
        FrmLista.ShowDialog()
        If FrmLista.DialogResult = Windows.Forms.DialogResult.OK Then
            ObjArticoli = New CLS_Articoli
            CaricaArticolo(FrmLista.Codice_Selezionato)
            ObjArticoli.ChiudiCOnnessione()
            ObjArticoli = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Makes an EAN 13 code not held by any article: "2" (internal use), the count of the barcodes
    ''' already given as serial, and the check digit.
    ''' </summary>
    Private Sub CMD_CodiceBarre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_CodiceBarre.Click
        Dim ObjArticolo As New CLS_Articoli
        Dim Numero As Long = ObjArticolo.RestituisciCountCOdiciBarre()
        Dim Codice As String
        Do
            Codice = "2" & Format(Numero, "00000000000")
            Dim Somma As Integer = 0
            For i As Integer = 1 To 12
                Somma += Val(Mid(Codice, i, 1)) * IIf(i Mod 2 = 0, 3, 1)
            Next
            Codice &= (10 - Somma Mod 10) Mod 10
            Numero += 1
        Loop While ObjArticolo.EsistenzaArticolo("CodiceBarre", Codice)
        ObjArticolo.ChiudiCOnnessione()
        TXT_CodiceBarre.Text = Codice
    End Sub

#End Region

#Region "Tipologie"

    ''' <summary>
    ''' Links the tipologia to the article. The first one takes over the article's stock rows that
    ''' have no tipologia; every further one gets new stock rows in each warehouse.
    ''' </summary>
    Private Sub AssegnaTipologia(ByVal CodArticolo As Long, ByVal CodTipologia As Long, ByVal Prima As Boolean)
        Dim ObjRighe As New CLS_TipologieRighe
        ObjRighe.Rcodarticolo = CodArticolo
        ObjRighe.RcodTipologia = CodTipologia
        ObjRighe.Inserisci()
        ObjRighe.ChiudiConnessione()

        Dim ObjArticolo As New CLS_Articoli
        If Prima Then
            ObjArticolo.ModificaRigaGiacenzeperTipologia(CodArticolo, CodTipologia)
        Else
            ObjArticolo.InserisciRigaGiacenze(CodArticolo, CodTipologia)
        End If
        ObjArticolo.ChiudiCOnnessione()
    End Sub

    Private Sub CMD_ADDTipologia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ADDTipologia.Click
        If LST_TipologieEsistenti.SelectedItems.Count = 0 Then Exit Sub
        Dim Scelta As ListViewItem = LST_TipologieEsistenti.SelectedItems(0)
        For Each Voce As ListViewItem In LST_TipologieAssegniate.Items
            If Voce.Text = Scelta.Text Then
                MsgBox(My.Resources._FRM_Articoli.AttenzionetipologiagiAassegniataperquestoarticolo, MsgBoxStyle.Exclamation, My.Resources._FRM_Articoli.Articoli)
                Exit Sub
            End If
        Next
        ' per un articolo nuovo la scelta si registra con il salvataggio
        If TXT_codArticolo.Text = "" Then
            LST_TipologieAssegniate.Items.Add(CType(Scelta.Clone(), ListViewItem))
        Else
            AssegnaTipologia(TXT_codArticolo.Text, Scelta.Text, LST_TipologieAssegniate.Items.Count = 0)
            CaricaSchede()
        End If
    End Sub

    Private Sub CMD_DelTipologia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DelTipologia.Click
        If LST_TipologieAssegniate.SelectedItems.Count = 0 Then Exit Sub
        Dim Scelta As ListViewItem = LST_TipologieAssegniate.SelectedItems(0)
        If TXT_codArticolo.Text = "" Then
            Scelta.Remove()
            Exit Sub
        End If
        Dim ObjRighe As New CLS_TipologieRighe
        ObjRighe.Cancella(Scelta.Text, TXT_codArticolo.Text)
        ObjRighe.ChiudiConnessione()
        ' tolta l'ultima tipologia le giacenze restano senza tipologia
        If LST_TipologieAssegniate.Items.Count = 1 Then
            Dim ObjArticolo As New CLS_Articoli
            ObjArticolo.ModificaRigaGiacenzeperTipologia(TXT_codArticolo.Text, 0)
            ObjArticolo.ChiudiCOnnessione()
        End If
        CaricaSchede()
    End Sub

#End Region

#Region "Forniture"

    Private Sub ToolBar_Fornitori_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar_Fornitori.ButtonClick
        If GestisciForniture(e.Button.Tag, TXT_codArticolo.Text, ListView1, TXT_PrezzoAcquisto.Text, TXT_Iva.Text, My.Resources._FRM_Articoli.Articoli) Then CaricaSchede()
    End Sub

    ''' <summary>
    ''' The supplies toolbar of an article, shared with Form1: True when the supplies may have changed.
    ''' </summary>
    Friend Shared Function GestisciForniture(ByVal Tag As String, ByVal CodArticolo As String, ByVal Lista As ListView, ByVal PrezzoAcquisto As String, ByVal Iva As String, ByVal Titolo As String) As Boolean
        If CodArticolo = "" Then Return False
        If Tag <> "Nuovo" And Lista.SelectedItems.Count = 0 Then Return False
        Dim ObjForniture As New CLS_Forniture
        Select Case Tag
            Case "Nuovo"
                ' il fornitore scelto, con il prezzo di acquisto e l'iva dell'articolo
                Dim CodFornitore As Long = ScegliFornitore()
                If CodFornitore <> 0 Then
                    If IsNumeric(PrezzoAcquisto) Then ObjForniture.Prezzo = PrezzoAcquisto
                    If IsNumeric(Iva) Then ObjForniture.IVa = Iva
                    ObjForniture.InserisciComeFornitoreDiArticolo(CodFornitore, CodArticolo)
                End If
            Case "Modifica"
                ' la fornitura selezionata passa al fornitore scelto
                Dim CodFornitore As Long = ScegliFornitore()
                If CodFornitore <> 0 Then
                    ObjForniture.CercaForunitura(Lista.SelectedItems(0).Text)
                    ObjForniture.ModificaFornitura(CodArticolo, CodFornitore, Lista.SelectedItems(0).Text)
                End If
            Case "Cancella"
                ObjForniture.CancellaFornitura(Lista.SelectedItems(0).Text)
                MessageBox.Show(My.Resources._FRM_Articoli.FornituraCancellataCorrettamente, Titolo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Select
        ObjForniture.ChiudiConnessione()
        Return True
    End Function

    Private Shared Function ScegliFornitore() As Long
        Dim ObjAnagrafiche As New CLS_Anagrafiche
        Dim FrmLista As New FRM_Lista
        ObjAnagrafiche.CaricaListaAnagrafiche(FrmLista.ListView1, FrmLista, True)
        ObjAnagrafiche.ChiudiCOnnessione()
        FrmLista.ShowDialog()
        If FrmLista.DialogResult = Windows.Forms.DialogResult.OK Then Return FrmLista.Codice_Selezionato
        Return 0
    End Function

#End Region

#Region "Immagini"

    Private Sub TBL_Immagini_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles TBL_Immagini.ButtonClick
        If TXT_codArticolo.Text = "" Then Exit Sub
        Select Case e.Button.Tag
            Case "Nuovo"
                NuovaImmagine()
            Case "Cancella"
                If LST_Immagini.SelectedItems.Count = 0 Then Exit Sub
                Dim ObjImmagini As New CLS_ImmaginiArticoli
                ObjImmagini.CancellaImmagine(LST_Immagini.SelectedItems(0).Text)
                ObjImmagini.ChiudiConnessione()
                CaricaSchede()
                MessageBox.Show(My.Resources._FRM_Articoli.ImmagineCancellataCorrettamente, My.Resources._FRM_Articoli.Articoli, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Select
    End Sub

    ''' <summary>
    ''' Copies the chosen picture into ImgArt\[article code]\ as the large image and as the small
    ''' one ("mini_" + name), each as wide as FormatoImmagini says (0: as it is).
    ''' </summary>
    Private Sub NuovaImmagine()
        Dim Frm As New FRM_OpenFileDialogImg
        Frm.filePath = Application.StartupPath
        Frm.ShowDialog()
        If Frm.fileName = "" Then Exit Sub

        Dim Cartella As String = DirectoryImmagini & TXT_codArticolo.Text & "\"
        Dim Nome As String = My.Computer.FileSystem.GetName(Frm.fileName)
        If Not Directory.Exists(Cartella) Then Directory.CreateDirectory(Cartella)

        Dim ObjFormato As New CLS_FormatoImmagini
        ObjFormato.Cerca()
        ObjFormato.ChiudiConnessione()
        SalvaImmagine(Frm.fileName, Cartella & Nome, ObjFormato.DimensioniMaxi)
        SalvaImmagine(Frm.fileName, Cartella & "mini_" & Nome, ObjFormato.DimensioniMiniatura)

        Dim ObjImmagini As New CLS_ImmaginiArticoli
        ObjImmagini.RcodArticolo = TXT_codArticolo.Text
        ObjImmagini.immagineMaxi = Nome
        ObjImmagini.ImmagineMini = "mini_" & Nome
        ObjImmagini.DataInserimento = Now
        ObjImmagini.InserisciImmagine()
        ObjImmagini.ChiudiConnessione()
        CaricaSchede()
    End Sub

    Private Sub SalvaImmagine(ByVal Origine As String, ByVal Destinazione As String, ByVal Larghezza As Integer)
        ' Read and written through System.IO, which maps the "\" paths on Mono; System.Drawing's file calls do not.
        Using Lettura As Stream = File.OpenRead(Origine), Immagine As Image = Image.FromStream(Lettura)
            If Larghezza <= 0 Then Larghezza = Immagine.Width
            Using Nuova As New Bitmap(Immagine, Larghezza, Math.Max(1, CInt(Immagine.Height * Larghezza / Immagine.Width))), Scrittura As Stream = File.Create(Destinazione)
                Nuova.Save(Scrittura, Immagine.RawFormat)
            End Using
        End Using
    End Sub

    Private Sub LST_Immagini_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LST_Immagini.SelectedIndexChanged
        If LST_Immagini.SelectedItems.Count = 0 Then Exit Sub
        IMG_Articolo.ImageLocation = DirectoryImmagini & TXT_codArticolo.Text & "\" & LST_Immagini.SelectedItems(0).SubItems(1).Text
    End Sub

    ''' <summary>
    ''' The ticked picture is the one the website shows in its lists: one per article.
    ''' </summary>
    Private Sub LST_Immagini_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles LST_Immagini.ItemChecked
        If Caricamento Then Exit Sub
        Dim ObjImmagini As New CLS_ImmaginiArticoli
        ObjImmagini.ImpostaImmagineLista(TXT_codArticolo.Text, e.Item.Text, e.Item.Checked)
        ObjImmagini.ChiudiConnessione()
        Caricamento = True
        For Each Voce As ListViewItem In LST_Immagini.Items
            If Not Voce Is e.Item Then Voce.Checked = False
        Next
        Caricamento = False
    End Sub

    Private Sub IMG_Articolo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMG_Articolo.Click
        If IMG_Articolo.ImageLocation = "" Then Exit Sub
        Dim Anteprima As New FRM_immagineAnteprima
        Anteprima.IMG_Immagine.ImageLocation = IMG_Articolo.ImageLocation
        Anteprima.ShowDialog()
    End Sub

#End Region

    Private Sub FRM_Articoli_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If nameCult <> "it-IT" Then
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
            Traduci()
        End If
        ScriviHandle()

        ' il codice a barre si registra con le sole cifre, come lo legge il lettore
        TXT_CodiceBarre.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals
        ' il magazzino si sceglie quando ce n'e' piu' d'uno
        Dim ObjMagazzino As New CLS_Magazzino(True)
        Dim PiuMagazzini As Boolean = ObjMagazzino.NumeroMagazzini() > 1
        ObjMagazzino.ChiudiConnessione()
        Label4.Visible = PiuMagazzini
        TXT_Magazzino.Visible = PiuMagazzini
        CMD_ListaMagazzini.Visible = PiuMagazzini

        Dim ObjTipologie As New CLS_Tipologie
        ObjTipologie.CaricaListaNoForm(LST_TipologieEsistenti)
        ObjTipologie.ChiudiConnessione()

        Annulla()
    End Sub

    Private Sub ScriviHandle()
        Dim sw As StreamWriter = File.CreateText(My.Resources._FRM_Articoli.logPointtxt)
        sw.WriteLine(Me.Handle.ToString)
        sw.Close()
    End Sub

    Private Sub Traduci()
        ToolBarButton1.Text = My.Resources._FRM_Articoli.NuovoFDue
        ToolBarButton1.ToolTipText = My.Resources._FRM_Articoli.preparaperunnuovoinserimentoounanuovaricerca
        ToolBarButton2.Text = My.Resources._FRM_Articoli.SalvaFtre
        ToolBarButton4.Text = My.Resources._FRM_Articoli.ListaFQuattr
        ToolBarButton4.ToolTipText = My.Resources._FRM_Articoli.Visualizzalalistainbasealleimpostazioniinserite
        ToolBarButton5.Text = My.Resources._FRM_Articoli.ModificaFCinq
        ToolBarButton6.Text = My.Resources._FRM_Articoli.StampaFSei
        ToolBarButton8.Text = My.Resources._FRM_Articoli.AnnullaFsett
        ToolBarButton10.Text = My.Resources._FRM_Articoli.CancellaFott
        ToolBarButton11.Text = My.Resources._FRM_Articoli.Esc

        Label1.Text = My.Resources._FRM_Articoli.Descrizione
        Label2.Text = My.Resources._FRM_Articoli.Codicebarre
        Label3.Text = My.Resources._FRM_Articoli.eanUnotre
        Label11.Text = My.Resources._FRM_Articoli.CodiceArticolo
        CMD_CodiceBarre.Text = My.Resources._FRM_Articoli.Crea
        CMD_CercaCodice.Text = My.Resources._FRM_Articoli.CercaTraFOrnitori
        HelpProvider1.SetHelpString(CMD_CodiceBarre, My.Resources._FRM_Articoli.CerauncodibeaBarreunivocoperquestoarticoloinformatoeanUnotre)
        HelpProvider1.SetHelpString(CMD_CercaCodice, My.Resources._FRM_Articoli.CerauncodibeaBarreunivocoperquestoarticoloinformatoeanUnotre)

        TabDatiPrincipali.Text = My.Resources._FRM_Articoli.DatiPrincipali
        For Each Pulsante As Button In New Button() {CMD_ListaMagazzini, CMDPosizioneMagazzino, CMDDataScadenza, CMD_SottoCategoria, CMD_CategoriaMerceologica, CMD_UnitaMisura, CMD_DataUltimaModifica, CMD_DataInserimento, CMD_Iva}
            Pulsante.Text = My.Resources._FRM_Articoli.PointPointPoint
        Next
        Label4.Text = My.Resources._FRM_Articoli.Magazzino
        HelpProvider1.SetHelpString(TXT_Magazzino, My.Resources._FRM_Articoli.InserireilMagazzinoincuiDepositarelamerce)
        Label21.Text = My.Resources._FRM_Articoli.PosizioneMagazzino
        HelpProvider1.SetHelpString(TXT_PosizMagazzino, My.Resources._FRM_Articoli.IndicaLaposizioneallinternodelmagazzino)
        Label18.Text = My.Resources._FRM_Articoli.DataScadenza
        LBL_Capienza.Text = My.Resources._FRM_Articoli.Capienza
        Label16.Text = My.Resources._FRM_Articoli.Peso
        HelpProvider1.SetHelpString(CMD_UnitaMisura, My.Resources._FRM_Articoli.permettediselezionarelunitadimisuraperquestoarticolo)
        HelpProvider1.SetHelpString(TXT_UnitaMisura, My.Resources._FRM_Articoli.permettediimpostarelunitadimisuraperquestoarticolo)
        Label6.Text = My.Resources._FRM_Articoli.UnitaMisura
        HelpProvider1.SetHelpString(TXT_SottoCategoria, My.Resources._FRM_Articoli.IndicailtipodiarticolopentoleVITIOTTONE)
        Label8.Text = My.Resources._FRM_Articoli.SottoCategoria
        HelpProvider1.SetHelpString(TXT_CategoriaMerceologica, My.Resources._FRM_Articoli.RappresentailRepartodiappartenenzaFerramentacasalinghi)
        Label7.Text = My.Resources._FRM_Articoli.CategoriaMerceologica

        TabAltriDati.Text = My.Resources._FRM_Articoli.AltriDati
        CHK_Web.Text = My.Resources._FRM_Articoli.Web
        HelpProvider1.SetHelpString(CHK_Web, My.Resources._FRM_Articoli.Impostalostatodellarticolosedeveesserevisualizzatonelweb)
        CHK_Novita.Text = My.Resources._FRM_Articoli.NovitA
        HelpProvider1.SetHelpString(CHK_Novita, My.Resources._FRM_Articoli.impostalarticolocomeunanovitAnelsitowebconsentedivisualizzarelascri & My.Resources._FRM_Articoli.ttaNovitA)
        Label20.Text = My.Resources._FRM_Articoli.ScortaMinima
        Label19.Text = My.Resources._FRM_Articoli.Giacenza
        Label5.Text = My.Resources._FRM_Articoli.Iva
        HelpProvider1.SetHelpString(TXT_PrezzoVendita, My.Resources._FRM_Articoli.Prezzodivenditadellarticolocomprensivodiricaricobase)
        Label15.Text = My.Resources._FRM_Articoli.PrezzoVendita
        HelpProvider1.SetHelpString(TXT_PrezzoAcquisto, My.Resources._FRM_Articoli.Prezzodiacquistodellarticolo)
        Label14.Text = My.Resources._FRM_Articoli.PrezzoAcquisto
        HelpProvider1.SetHelpString(TXT_RicaricoBase, My.Resources._FRM_Articoli.percentualediguadagniochesivuoleimpostaresudiesso)
        Label12.Text = My.Resources._FRM_Articoli.RicaricoBase
        Label10.Text = My.Resources._FRM_Articoli.DataUltimaModifica
        Label9.Text = My.Resources._FRM_Articoli.DataInserimento

        TabForniture.Text = My.Resources._FRM_Articoli.Forniture
        TabGiacenze.Text = My.Resources._FRM_Articoli.Giacenze
        Tab_Immagini.Text = My.Resources._FRM_Articoli.Immagini
        Label27.Text = My.Resources._FRM_Articoli.Schedaattivasolosuselezionedellarticolo
        Label28.Text = My.Resources._FRM_Articoli.Schedaattivasolosuselezionedellarticolo
        Label29.Text = My.Resources._FRM_Articoli.Schedaattivasolosuselezionedellarticolo
        For Each Pulsante As ToolBarButton In New ToolBarButton() {TblBarButton7, ToolBarButtorn7}
            Pulsante.Text = My.Resources._FRM_Articoli.Nuovo
        Next
        TblBarButton13.Text = My.Resources._FRM_Articoli.Modifica
        ToolBarButton13.Text = My.Resources._FRM_Articoli.Modifica
        TbBarButton12.Text = My.Resources._FRM_Articoli.Cancella
        ToolBarButton12.Text = My.Resources._FRM_Articoli.Cancella
        HelpProvider1.SetHelpString(ListView1, My.Resources._FRM_Articoli.Listadeifornitoridellarticoloselezionato)
        HelpProvider1.SetHelpString(LST_Giacenze, My.Resources._FRM_Articoli.Listadeifornitoridellarticoloselezionato)
        HelpProvider1.SetHelpString(LST_Immagini, My.Resources._FRM_Articoli.ListadelleimmaginidellarticoloselezionatoimpostandoquestalistaEpossibil & My.Resources._FRM_Articoli.eimpostaregliarticolidellecommerceconlerelativeimmagini)
        ColImmArtcodimmagine.Text = My.Resources._FRM_Articoli.UsacomeimmagineListanelWeb
        ColumnHeader1.Text = My.Resources._FRM_Articoli.ImgMaxi
        ColumnHeader2.Text = My.Resources._FRM_Articoli.IMGmini

        TabListini.Text = My.Resources._FRM_Articoli.Listini
        Label30.Text = My.Resources._FRM_Articoli.impostareilistinidalprimoallultimo
        Label13.Text = My.Resources._FRM_Articoli.ListinoUno
        Label22.Text = My.Resources._FRM_Articoli.ListinoDue
        Label24.Text = My.Resources._FRM_Articoli.Listinotre
        Label23.Text = My.Resources._FRM_Articoli.ListinoQuattr
        Label26.Text = My.Resources._FRM_Articoli.ListinoCinq
        Label25.Text = My.Resources._FRM_Articoli.ListinoSei
        For Each Casella As TextBox In New TextBox() {TXT_Listino1, TXT_Listino2, TXT_Listino3, TXT_Listino4, TXT_Listino5, TXT_Listino6}
            HelpProvider1.SetHelpString(Casella, My.Resources._FRM_Articoli.prezzodivenditainbaseallistinodelclientepredefinitoUno)
        Next

        TAB_Tipologie.Text = My.Resources._FRM_Articoli.Tipologie
        Label31.Text = My.Resources._FRM_Articoli.Tipologieesistenti
        Label32.Text = My.Resources._FRM_Articoli.Tipologieassegnateaquestoarticolo
        HelpProvider1.SetHelpString(LST_TipologieEsistenti, My.Resources._FRM_Articoli.Tipologieesistenti)
        HelpProvider1.SetHelpString(LST_TipologieAssegniate, My.Resources._FRM_Articoli.Tipologieassociateaquestoarticolo)
        HelpProvider1.SetHelpString(CMD_ADDTipologia, My.Resources._FRM_Articoli.Aggiungeunatipologiaaquestoarticolo)
        HelpProvider1.SetHelpString(CMD_DelTipologia, My.Resources._FRM_Articoli.rimuovelatipologiaassociataallarticolo)
        ColumnHeader4.Text = My.Resources._FRM_Articoli.Tipologia
        ColumnHeader6.Text = My.Resources._FRM_Articoli.Tipologia

        Tab_note.Text = My.Resources._FRM_Articoli.Note
        Me.Text = My.Resources._FRM_Articoli.Articoli
    End Sub

End Class
