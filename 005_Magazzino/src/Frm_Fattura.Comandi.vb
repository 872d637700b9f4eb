Partial Public Class FRM_Fattura
    Inherits System.Windows.Forms.Form

#Region "Comandi"
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case e.Button.Tag
            Case "Nuovo F8"
                Pulisci()
            Case "Salva F9"
                SalvaStampa()
            Case "Stampa F10"
                Stampa()
            Case "Lista stampe F11"
                Lista_Stampe()
            Case "Cancella F12"
                CancellaStampa()
            Case "Help F1"
                Help()
            Case "Esc"
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Saves the header (inserted with the next number of its type when CodFattura is 0) and then
    ''' its rows. Returns False, saving nothing, when Controllo refuses the document.
    ''' </summary>
    Private Function SalvaStampa() As Boolean
        If Controllo() = False Then Return False
        If NuovoCliente = True Or TXT_CodCLiente.Text = "" Then Nuovo_Cliente()

        ObjStampe = New CLS_Stampe
        ValorizzaCampiOggetto()
        If CodFattura = 0 Then
            CodFattura = ObjStampe.InserisciFattura()
            Inscrittura = True
            TXT_NumPreventivo.Text = ObjStampe.Progressivo
            Inscrittura = False
        Else
            ObjStampe.ModificaDocumento(CodFattura)
        End If
        ObjStampe.ChiudiConnessione()
        ObjStampe = Nothing
        SalvaRighe()

        LBL_Messaggio.Text = My.Resources._FRM_Fattura.StampasalvataPointPointPoint
        LBL_Messaggio.Visible = True
        TimerMessaggio.Enabled = True
        Return True
    End Function

    ''' <summary>
    ''' Inserts the rows not yet stored and rewrites the others. For the types that move stock, the
    ''' change of quantity since the last save is unloaded from the warehouse, so saving twice does
    ''' not unload twice.
    ''' </summary>
    Private Sub SalvaRighe()
        Dim ObjRighe As New CLS_StampeRighe
        Dim Variazione As Long
        Inscrittura = True
        For i As Integer = 0 To DataGridView1.RowCount - 1
            If RigaVuota(i) Then Continue For
            With DataGridView1.Rows(i)
                ObjRighe.RCOdArticolo = Numero(.Cells(My.Resources._FRM_Fattura.DG_RCodarticolo).Value)
                ObjRighe.CodiceArticolo = "" & .Cells(My.Resources._FRM_Fattura.DG_Codarticolo).Value
                ObjRighe.Descrizione = "" & .Cells(My.Resources._FRM_Fattura.DG_Descrizione).Value
                ObjRighe.UnitaMisura = "" & .Cells(My.Resources._FRM_Fattura.DG_UnitaMisura).Value
                ObjRighe.Quantita = Numero(.Cells(My.Resources._FRM_Fattura.DG_Quantita).Value)
                ObjRighe.Prezzo = Numero(.Cells(My.Resources._FRM_Fattura.DG_Prezzo).Value)
                ObjRighe.Sconto1 = Numero(.Cells(My.Resources._FRM_Fattura.DG_ScontoUno).Value)
                ObjRighe.Sconto2 = Numero(.Cells(My.Resources._FRM_Fattura.DG_ScontoDue).Value)
                ObjRighe.IVa = Numero(.Cells(My.Resources._FRM_Fattura.DG_Iva).Value)
                ObjRighe.Imponibile = Numero(.Cells(My.Resources._FRM_Fattura.DG_Imponibile).Value)
                ObjRighe.Importo = Numero(.Cells(My.Resources._FRM_Fattura.DG_Importo).Value)
                ObjRighe.NumRIga = i + 1
                ObjRighe.DescTipologia = "" & .Cells(My.Resources._FRM_Fattura.DG_Tipologia).Value
                ObjRighe.RcodTipologia = ReturnCodTipologiaBYdesc(ObjRighe.DescTipologia)
                Variazione = CLng(ObjRighe.Quantita)
                If "" & .Cells(My.Resources._FRM_Fattura.DG_CodRIgaDOcumento).Value = "" Then
                    .Cells(My.Resources._FRM_Fattura.DG_CodRIgaDOcumento).Value = ObjRighe.InserisciRigheDocumento(CodFattura)
                Else
                    Variazione -= ObjRighe.RestituisciValoreDBQuantita(.Cells(My.Resources._FRM_Fattura.DG_CodRIgaDOcumento).Value)
                    ObjRighe.ModificaRigaDocumento(.Cells(My.Resources._FRM_Fattura.DG_CodRIgaDOcumento).Value)
                End If
                MuoviGiacenza(i, Variazione)
            End With
        Next
        Inscrittura = False
        ObjRighe.ChiudiConnessione()
        ObjRighe = Nothing
    End Sub

    ''' <summary>
    ''' Unloads Quantita of the row's article (a negative one gives it back) from the warehouse
    ''' chosen in Impostazioni, or else from the program's MagazzinoScaricare; only when the box
    ''' Scarica Magazzino is ticked (a quote unticks it).
    ''' </summary>
    Private Sub MuoviGiacenza(ByVal Riga As Integer, ByVal Quantita As Long)
        Dim CodArticolo As Long = Numero(DataGridView1.Rows(Riga).Cells(My.Resources._FRM_Fattura.DG_RCodarticolo).Value)
        If CK_ScaricaMagazzino.Checked = False Or CodArticolo = 0 Or Quantita = 0 Then Exit Sub
        If RcodMagazzinoScarico = 0 Then RcodMagazzinoScarico = MagazzinoScaricare
        Dim ObjG As New CLS_Giacenze
        ObjG.ScaricaGiacenza(CodArticolo, "" & DataGridView1.Rows(Riga).Cells(My.Resources._FRM_Fattura.DG_Descrizione).Value, RcodMagazzinoScarico, _
            ReturnCodTipologiaBYdesc("" & DataGridView1.Rows(Riga).Cells(My.Resources._FRM_Fattura.DG_Tipologia).Value), Quantita)
        ObjG.ChiudiConnessione()
        ObjG = Nothing
    End Sub

    ''' <summary>
    ''' A customer and at least one row with an article or a description are required; an empty
    ''' date is accepted.
    ''' </summary>
    Private Function Controllo() As Boolean
        If TXT_Nominativo.Text = "" Then
            MsgBox(My.Resources._FRM_Fattura.Attenzioneinserireilclienteperlastampa, MsgBoxStyle.Critical, Titolo)
            Return False
        End If
        Dim Righe As Integer
        For i As Integer = 0 To DataGridView1.RowCount - 1
            If RigaVuota(i) = False Then Righe += 1
        Next
        If Righe = 0 Then
            MsgBox(My.Resources._FRM_Fattura.Attenzioneinserirealmenounarticoloperilsalvataggiodellastampa, MsgBoxStyle.Critical, Titolo)
            Return False
        End If
        If TXT_Data.Text <> "" And IsDate(TXT_Data.Text) = False Then
            MsgBox(My.Resources._FRM_Fattura.AttenzioneladatanonEditipovalido, MsgBoxStyle.Critical, Titolo)
            Return False
        End If
        Return True
    End Function

    Private Function RigaVuota(ByVal Riga As Integer) As Boolean
        With DataGridView1.Rows(Riga)
            If .IsNewRow Then Return True
            Return "" & .Cells(My.Resources._FRM_Fattura.DG_Codarticolo).Value = "" And "" & .Cells(My.Resources._FRM_Fattura.DG_Descrizione).Value = ""
        End With
    End Function

    ''' <summary>
    ''' Saves the document, then shows it through the report screen with the company's logo, or
    ''' Stampe\BLANK.jpg when the company has none. Languages other than Italian get the HTML
    ''' print, whose template and labels FRM_Report translates.
    ''' </summary>
    Private Sub Stampa()
        If SalvaStampa() = False Then Exit Sub

        If nameCult <> "it-IT" Then
            Dim Report As New FRM_Report
            Report.Tipostampa = FRM_Report.sTipostampa.Fattura
            Report.CodStampa = CodFattura
            Report.ShowDialog()
            Exit Sub
        End If

        Dim Logo As String = Application.StartupPath & My.Resources._FRM_Fattura.StampeBLANKPointJPG
        If System.IO.File.Exists(Logo) = False Then
            MsgBox(My.Resources._FRM_Fattura.AttenzioneimmagineBLANKPointjpgmancantenelladirectorystampequestofileEindispensabileperlastampa, MsgBoxStyle.Critical, Titolo)
            Exit Sub
        End If
        Dim Azienda As New CLS_AnagraficaAzienda
        Azienda.Cerca()
        Dim LogoAzienda As String = Application.StartupPath & "\" & My.Resources._FRM_Fattura.Immagini & "\" & Azienda.Immagine_Logo
        If Azienda.Immagine_Logo & "" <> "" AndAlso System.IO.File.Exists(LogoAzienda) Then Logo = LogoAzienda
        Azienda.ChiudiCOnnessione()

        Dim FRM As New FRM_StampaRD
        FRM.CodFattura = CodFattura
        FRM.PATH_LOGO = Logo
        FRM.Tipostampa = TXT_TipoFattura.Text
        FRM.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reloads a saved document. A delivery note can instead become the invoice that refers to
    ''' it: a new document of type Fattura with its rows, which does not unload the stock again.
    ''' </summary>
    Private Sub Lista_Stampe()
        Dim Lista As New FRM_ListaStampe1
        Lista.VisualizzaLista_Stampe("")
        Lista.ShowDialog()
        If Lista.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub

        CaricaStampa(CLng(Lista.Codice_Selezionato))
        If Lista.Descrizione_Selezionata = My.Resources._FRM_Fattura.DPointdPointT Then
            If MsgBox(My.Resources._FRM_Fattura.VisualizzareilDPointdPointToStamparelaRelativaFattura, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Titolo) = MsgBoxResult.No Then
                TXT_CodDDT.Text = CodFattura
                TXT_Riferimento.Text = My.Resources._FRM_Fattura.RiferimentoaDPointdPointTdel & " " & TXT_Data.Text
                TXT_TipoFattura.Text = My.Resources._FRM_Fattura.Fattura
                CK_ScaricaMagazzino.Checked = False
                TXT_Data.Text = Date.Today
                CodFattura = 0
                For i As Integer = 0 To DataGridView1.RowCount - 1
                    DataGridView1.Rows(i).Cells(My.Resources._FRM_Fattura.DG_CodRIgaDOcumento).Value = Nothing
                Next
            End If
        End If
    End Sub

    Private Sub CaricaStampa(ByVal Codice As Long)
        Pulisci()
        Inscrittura = True
        ObjStampe = New CLS_Stampe
        ObjStampe.CercaStampa(Codice)
        With ObjStampe
            ObjAnagrafica = New CLS_Anagrafiche
            ObjAnagrafica.CercaAnagrafica("", "", 0, .RcodCliente)
            CaricaDatiCliente()
            ObjAnagrafica.ChiudiCOnnessione()
            ObjAnagrafica = Nothing

            TXT_TipoFattura.Text = .tipoStampa
            TXT_NumPreventivo.Text = .Progressivo
            TXT_Data.Text = .Data
            TXT_Riferimento.Text = .Riferimento
            TXT_Note.Text = .Note
            TXT_UsoInterno.Text = .UsoInterno
            TXT_SpeseSpedizione.Text = Testo(.SpeseSpedizione)
            TXT_Iva1.Text = .Iva1
            TXT_Iva2.Text = .Iva2
            TXT_Iva3.Text = .Iva3
            TXT_TotIva1.Text = Testo(.TotIva1)
            TXT_TotIva2.Text = Testo(.TOtIva2)
            TXT_PercSconto.Text = Testo(.PercSconto)
            CHK_Pagato.Checked = .Pagato
            CHK_Sospesa.Checked = .Sospesa
            TXT_Pagamento.Text = .Pagamento
            TXT_CodPagamento.Text = Testo(.RcodPagamento)
            TXT_Vettore.Text = .Vettore
            TXT_CodVettore.Text = Testo(.RcodVettore)
            TXT_Colli.Text = Testo(.Colli)
            TXT_AspettoEstBeni.Text = .AspettoEsterioreBeni
            TXT_Trasporto.Text = .TrasportoAmezzo
            TXT_CausaleTrasporto.Text = .CausaleTrasporto
            TXT_LuogoDestinazione.Text = .luogoDestinazione
            TXT_CodDDT.Text = Testo(.RcodDDT)
            OPB_InConto.Checked = .Saldo
            .ChiudiConnessione()
        End With
        ObjStampe = Nothing

        ObjRigheDocumento = New CLS_StampeRighe
        ObjRigheDocumento.CaricaDatagridRighe(Codice, DataGridView1)
        If ObjRigheDocumento.TipologiaMancante Then
            MsgBox(My.Resources._FRM_Fattura.AttenzioneEstatacancellataomodificataladescrizionediunatipologiaacuifacevariferimentounarticolonellastampaverrastampatalatipologiamaseverrAmodificatoildocumentolatipologiapuocambiare, MsgBoxStyle.Information, Titolo)
        End If
        ObjRigheDocumento.ChiudiConnessione()
        ObjRigheDocumento = Nothing
        Dim ObjTipologie As New CLS_TipologieRighe
        For i As Integer = 0 To DataGridView1.RowCount - 1
            Dim CodArticolo As Long = Numero(DataGridView1.Rows(i).Cells(My.Resources._FRM_Fattura.DG_RCodarticolo).Value)
            If CodArticolo <> 0 Then ObjTipologie.CaricaComboTipologieUsatePerArticolo(CodArticolo, DataGridView1.Rows(i).Cells(My.Resources._FRM_Fattura.DG_Tipologia))
        Next
        ObjTipologie.ChiudiConnessione()
        CodFattura = Codice
        Inscrittura = False
        AggiornaTOTFattura()
    End Sub

    ''' <summary>
    ''' After confirmation deletes the document and its rows, giving back the stock its rows took.
    ''' </summary>
    Private Sub CancellaStampa()
        If CodFattura = 0 Then Exit Sub
        If MsgBox(My.Resources._FRM_Fattura.EliminarelastampaCorrente, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Titolo) = MsgBoxResult.No Then Exit Sub
        Dim ObjRighe As New CLS_StampeRighe
        For i As Integer = 0 To DataGridView1.RowCount - 1
            Dim CodRiga As String = "" & DataGridView1.Rows(i).Cells(My.Resources._FRM_Fattura.DG_CodRIgaDOcumento).Value
            If CodRiga <> "" Then MuoviGiacenza(i, -ObjRighe.RestituisciValoreDBQuantita(CodRiga))
        Next
        ObjRighe.ChiudiConnessione()
        ObjStampe = New CLS_Stampe
        ObjStampe.EliminaFattura(CodFattura)
        ObjStampe.ChiudiConnessione()
        ObjStampe = Nothing
        MsgBox(My.Resources._FRM_Fattura.EliminazioneeffettuataCorrettamente, MsgBoxStyle.Information, Titolo)
        Pulisci()
    End Sub

    Private Sub Help()
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & My.Resources._FRM_Fattura.HelpAutocomposizioneStampaindexPointhtm)
    End Sub
#End Region

#Region "Liste"
    Private Sub ListaAnagrafiche()
        Dim Finestra As New FRM_Lista
        ObjAnagrafica = New CLS_Anagrafiche
        ObjAnagrafica.CaricaListaAnagrafiche(Finestra.ListView1, Finestra, False, False, False, False, False, False, False, False)
        Finestra.ShowDialog()
        If Finestra.DialogResult = Windows.Forms.DialogResult.OK Then
            ObjAnagrafica.CercaAnagrafica("", "", 0, CLng(Finestra.Codice_Selezionato))
            CaricaDatiCliente()
        End If
        ObjAnagrafica.ChiudiCOnnessione()
        ObjAnagrafica = Nothing
    End Sub

    ''' <summary>
    ''' Copies the customer fields of the form into ObjAnagrafica for Nuovo_Cliente.
    ''' </summary>
    Private Sub ValorizzaDatiOggetto()
        With ObjAnagrafica
            .Nominativo = TXT_Nominativo.Text
            .Indirizzo = TXT_Indirizzo.Text
            .Cap = TXT_Cap.Text
            .Citta = TXT_Citta.Text
            .Telefono = TXT_Telefono.Text
            .Provincia = TXT_Provincia.Text
            .CodFiscale = TXT_PartitaIVA.Text
            .Cliente = True
        End With
    End Sub

    Private Sub ListaPagamenti()
        Dim ObjModPagamenti As New CLS_ModalitaPagamento(True)
        Dim ObjForm As New FRM_Lista
        ObjModPagamenti.CaricaListaModalitaPagamento(ObjForm.ListView1, ObjForm, "")
        ObjForm.ShowDialog()
        If ObjForm.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Pagamento.Text = ObjForm.Descrizione_Selezionata
            TXT_CodPagamento.Text = ObjForm.Codice_Selezionato
        End If
        ObjModPagamenti.ChiudiConnessione()
        ObjModPagamenti = Nothing
    End Sub

    ''' <summary>
    ''' Carriers are the Anagrafiche flagged Vettore.
    ''' </summary>
    Private Sub ListaVettori()
        Dim ObjVettori As New CLS_Anagrafiche
        Dim ObjForm As New FRM_Lista
        ObjVettori.CaricaListaAnagrafiche(ObjForm.ListView1, ObjForm, False, False, False, False, True)
        ObjVettori.ChiudiCOnnessione()
        ObjVettori = Nothing
        ObjForm.ShowDialog()
        If ObjForm.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Vettore.Text = ObjForm.Descrizione_Selezionata
            TXT_CodVettore.Text = ObjForm.Codice_Selezionato
        End If
    End Sub

    ''' <summary>
    ''' Fills row Riga from the article in ObjArticoli: the customer's listino (or the promotion's
    ''' fixed price), the discounts, and the VAT of the customer or of the article when prices are
    ''' shown with VAT; quantity 1. The row is stored by SalvaStampa.
    ''' </summary>
    Private Sub CaricaRigaArticoloDatagrid(ByVal Riga As Integer)
        If Riga = DataGridView1.RowCount - 1 Then DataGridView1.Rows.Add(1)
        Dim Prezzo, Iva As Double
        With ObjArticoli
            Select Case ListinoCliente
                Case 2 : Prezzo = .Listino2
                Case 3 : Prezzo = .Listino3
                Case 4 : Prezzo = .Listino4
                Case 5 : Prezzo = .Listino5
                Case 6 : Prezzo = .Listino6
                Case Else : Prezzo = .Listino1
            End Select
            If .PrezzoFisso <> 0 Then Prezzo = .PrezzoFisso
            If PrezziConIva = True And EsenteIva = False Then
                Iva = IIf(IvaCliente <> 0, IvaCliente, IIf(.Iva <> 0, .Iva, IvaPredefinita))
            End If

            Inscrittura = True
            With DataGridView1.Rows(Riga)
                .Cells(My.Resources._FRM_Fattura.DG_RCodarticolo).Value = ObjArticoli.CodArticolo
                .Cells(My.Resources._FRM_Fattura.DG_Codarticolo).Value = ObjArticoli.CodiceArticolo
                .Cells(My.Resources._FRM_Fattura.DG_Descrizione).Value = ObjArticoli.Descrizione
                .Cells(My.Resources._FRM_Fattura.DG_UnitaMisura).Value = ObjArticoli.UnitaMisura
                .Cells(My.Resources._FRM_Fattura.DG_Quantita).Value = 1
                .Cells(My.Resources._FRM_Fattura.DG_Prezzo).Value = Math.Round(Prezzo, 2)
                .Cells(My.Resources._FRM_Fattura.DG_ScontoUno).Value = ObjArticoli.Sconto1
                .Cells(My.Resources._FRM_Fattura.DG_ScontoDue).Value = ObjArticoli.Sconto2
                .Cells(My.Resources._FRM_Fattura.DG_Iva).Value = Iva

                Dim ComboTipologia As DataGridViewComboBoxCell = .Cells(My.Resources._FRM_Fattura.DG_Tipologia)
                Dim ObjTipologie As New CLS_TipologieRighe
                ObjTipologie.CaricaComboTipologieUsatePerArticolo(ObjArticoli.CodArticolo, ComboTipologia)
                ObjTipologie.ChiudiConnessione()
                ComboTipologia.Value = Nothing
                If ComboTipologia.Items.Count > 0 Then ComboTipologia.Value = ComboTipologia.Items(0).ToString
            End With
            CalcolaRiga(Riga)
            Inscrittura = False
        End With
        AggiornaTOTFattura()
    End Sub

    ''' <summary>
    ''' A code typed in the row is looked up as a barcode first, then as an article code.
    ''' </summary>
    Private Sub CercaArtDaCodiceBarre(ByVal Riga As Integer, ByVal Codice As String)
        If Codice = "" Then Exit Sub
        ObjArticoli = New CLS_Articoli
        ObjArticoli.CercaArticolo(My.Resources._FRM_Fattura.CodiceBarre, Codice, 0)
        If ObjArticoli.Descrizione = "" Then ObjArticoli.CercaArticolo(My.Resources._FRM_Fattura.CodiceArticolO, Codice, 0)
        If ObjArticoli.Descrizione = "" Then
            MsgBox(My.Resources._FRM_Fattura.Attenzionearticoloinesistenteononinserito, MsgBoxStyle.Critical, Titolo)
        Else
            CaricaRigaArticoloDatagrid(Riga)
        End If
        ObjArticoli.ChiudiCOnnessione()
        ObjArticoli = Nothing
    End Sub

    Private Function ReturnCodTipologiaBYdesc(ByVal DescTipologia As String) As Integer
        For i As Integer = 0 To DT_Tipologie.Rows.Count - 1
            If DescTipologia = DT_Tipologie.Rows(i)(My.Resources._FRM_Fattura.DescTipologia) & "" Then
                Return DT_Tipologie.Rows(i)(My.Resources._FRM_Fattura.CodTipologia)
            End If
        Next
    End Function
#End Region

#Region "Totali"
    ''' <summary>
    ''' Importo of a row: quantity by price less the two discounts one after the other (10 and 5 on
    ''' 30 give 25,65); Imponibile is that amount and, when prices are shown with VAT, the row's VAT
    ''' is added to Importo.
    ''' </summary>
    Private Sub CalcolaRiga(ByVal Riga As Integer)
        With DataGridView1.Rows(Riga)
            Dim Importo As Double = Numero(.Cells(My.Resources._FRM_Fattura.DG_Quantita).Value) * Numero(.Cells(My.Resources._FRM_Fattura.DG_Prezzo).Value)
            Importo -= Importo * Numero(.Cells(My.Resources._FRM_Fattura.DG_ScontoUno).Value) / 100
            Importo -= Importo * Numero(.Cells(My.Resources._FRM_Fattura.DG_ScontoDue).Value) / 100
            .Cells(My.Resources._FRM_Fattura.DG_Imponibile).Value = Math.Round(Importo, 2)
            If PrezziConIva = True Then Importo += Importo * Numero(.Cells(My.Resources._FRM_Fattura.DG_Iva).Value) / 100
            .Cells(My.Resources._FRM_Fattura.DG_Importo).Value = Math.Round(Importo, 2)
        End With
    End Sub

    ''' <summary>
    ''' Totals of the rows; the discount % lowers the taxable amount. Without VAT in the rows, the VAT
    ''' is TXT_Iva3 % of the taxable amount (CalcolaTOTiva); with it, the VAT of the rows is split
    ''' by rate into the three Scorporo boxes. The total adds the two other VAT amounts and the
    ''' shipping costs.
    ''' </summary>
    Private Sub AggiornaTOTFattura()
        Dim TotImporto, TotImponibile, TotIva, Sconto, Perc As Double
        Dim Aliquote(2), Scorpori(2) As Double, NumAliquote As Integer
        For i As Integer = 0 To DataGridView1.RowCount - 1
            If DataGridView1.Rows(i).IsNewRow Then Continue For
            With DataGridView1.Rows(i)
                Dim Importo As Double = Numero(.Cells(My.Resources._FRM_Fattura.DG_Importo).Value)
                Dim Imponibile As Double = IIf(PrezziConIva, Numero(.Cells(My.Resources._FRM_Fattura.DG_Imponibile).Value), Importo)
                TotImporto += Importo
                TotImponibile += Imponibile
                If PrezziConIva = True Then
                    Dim Iva As Double = Numero(.Cells(My.Resources._FRM_Fattura.DG_Iva).Value)
                    Dim k As Integer = Array.IndexOf(Aliquote, Iva, 0, NumAliquote)
                    If k < 0 And NumAliquote < 3 Then k = NumAliquote : Aliquote(k) = Iva : NumAliquote += 1
                    If k >= 0 Then Scorpori(k) += Importo - Imponibile
                    TotIva += Importo - Imponibile
                End If
            End With
        Next
        Perc = Numero(TXT_PercSconto.Text)
        Sconto = TotImponibile * Perc / 100
        TXT_TotImporto.Text = FormatNumber(TotImporto, 2)
        TXT_Sconto.Text = FormatNumber(Sconto, 2)
        TXT_Imponibile.Text = FormatNumber(TotImponibile - Sconto, 2)

        Dim LBL() As Label = {LBL_ScorporoIva1, LBL_ScorporoIva2, LBL_ScorporoIva3}
        Dim TXT() As TextBox = {TXT_ScorporoIva1, TXT_ScorporoIva2, TXT_ScorporoIva3}
        For k As Integer = 0 To 2
            LBL(k).Text = IIf(k < NumAliquote, Aliquote(k), "")
            TXT(k).Text = IIf(k < NumAliquote, FormatNumber(Scorpori(k) * (100 - Perc) / 100, 2), "")
        Next
        If PrezziConIva = True Then
            Dim Scrittura As Boolean = Inscrittura
            Inscrittura = True
            TXT_Iva3.Text = IIf(NumAliquote = 1, Aliquote(0), "")
            Inscrittura = Scrittura
            TXT_TotIva.Text = FormatNumber(TotIva * (100 - Perc) / 100, 2)
        Else
            CalcolaTOTiva()
        End If

        TXT_TotaleFattura.Text = FormatNumber(TotImponibile - Sconto + Numero(TXT_TotIva.Text) + Numero(TXT_TotIva1.Text) + Numero(TXT_TotIva2.Text) + Numero(TXT_SpeseSpedizione.Text), 2)
    End Sub

    Private Function Numero(ByVal Valore As Object) As Double
        If IsNumeric(Valore) Then Return CDbl(Valore)
        Return 0
    End Function

    Private Function Testo(ByVal Valore As Double) As String
        Return IIf(Valore = 0, "", Valore)
    End Function

    ''' <summary>
    ''' Empty text is accepted; other text must be numeric, else it is selected for retyping.
    ''' </summary>
    Private Function ValoreNumerico(ByVal TXT As TextBox, ByVal Messaggio As String) As Boolean
        If TXT.Text = "" Or IsNumeric(TXT.Text) Then Return True
        MsgBox(Messaggio, MsgBoxStyle.Exclamation, Titolo)
        TXT.Focus()
        TXT.SelectionStart = 0
        TXT.SelectionLength = Len(TXT.Text)
        Return False
    End Function
#End Region

#Region "Eventi"
    Private Sub CMD_Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Data.Click
        Dim ObjData As New frm_Data
        ObjData.ShowDialog()
        If ObjData.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Data.Text = ObjData.in_DataSelezionata
        End If
    End Sub

    Private Sub CMD_Impostazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Impostazioni.Click
        Dim Impostazioni As New FRM_ImpostazioniFattura
        Impostazioni.ShowDialog()
        If Impostazioni.DialogResult = Windows.Forms.DialogResult.OK Then
            If Impostazioni.ProgressivoStampa <> 0 Then TXT_NumPreventivo.Text = Impostazioni.ProgressivoStampa
            If Impostazioni.RcodMagazzinoScarico <> 0 Then RcodMagazzinoScarico = Impostazioni.RcodMagazzinoScarico
        End If
    End Sub

    Private Sub CMD_ListaPagamneti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaPagamneti.Click
        ListaPagamenti()
    End Sub

    Private Sub CMD_ListaVettori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaVettori.Click
        ListaVettori()
    End Sub

    ''' <summary>
    ''' A paid document is paid on account or in full.
    ''' </summary>
    Private Sub CHK_Pagato_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_Pagato.CheckedChanged
        OPB_InConto.Visible = CHK_Pagato.Checked
        OPB_InSaldo.Visible = CHK_Pagato.Checked
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Column 0 is the DG_Seleziona button; RowIndex -1 is the header.
        If e.ColumnIndex = 0 And e.RowIndex > -1 Then ListaArticoli(e.RowIndex)
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' A code typed in the code column loads its article; a number typed in quantity, price,
    ''' discounts or VAT recomputes the row. Writes made by the form itself (Inscrittura) are
    ''' ignored.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        If Inscrittura = True Or e.RowIndex < 0 Then Exit Sub
        Dim Cella As DataGridViewCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Select Case DataGridView1.Columns(e.ColumnIndex).Name
            Case My.Resources._FRM_Fattura.DG_Codarticolo
                CercaArtDaCodiceBarre(e.RowIndex, "" & Cella.Value)
            Case My.Resources._FRM_Fattura.DG_Quantita, My.Resources._FRM_Fattura.DG_Prezzo, My.Resources._FRM_Fattura.DG_ScontoUno, My.Resources._FRM_Fattura.DG_ScontoDue, My.Resources._FRM_Fattura.DG_Iva
                Inscrittura = True
                If "" & Cella.Value <> "" And IsNumeric(Cella.Value) = False Then
                    MsgBox(My.Resources._FRM_Fattura.Attenzioneinseirevalorenumerico, MsgBoxStyle.Exclamation, Titolo)
                    Cella.Value = 0
                End If
                CalcolaRiga(e.RowIndex)
                Inscrittura = False
                AggiornaTOTFattura()
        End Select
    End Sub

    ''' <summary>
    ''' A stored row is deleted at once, giving its quantity back to the stock; the totals are
    ''' refreshed once the grid has removed it.
    ''' </summary>
    Private Sub DataGridView1_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles DataGridView1.UserDeletingRow
        Dim CodRiga As String = "" & e.Row.Cells(My.Resources._FRM_Fattura.DG_CodRIgaDOcumento).Value
        If CodRiga <> "" Then
            Dim ObjRighe As New CLS_StampeRighe
            MuoviGiacenza(e.Row.Index, -ObjRighe.RestituisciValoreDBQuantita(CodRiga))
            ObjRighe.EliminaRigacodRigaDocumento(CodRiga)
            ObjRighe.ChiudiConnessione()
        End If
        Me.BeginInvoke(New MethodInvoker(AddressOf AggiornaTOTFattura))
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click

    End Sub

    Private Sub TXT_Colli_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Colli.TextChanged
        If Inscrittura = True Then Exit Sub
        ValoreNumerico(TXT_Colli, My.Resources._FRM_Fattura.AttenzioneinserireValorenumericoPerColli)
    End Sub

    ''' <summary>
    ''' With VAT in the rows the VAT % follows the rows, and a document with several rates has
    ''' none.
    ''' </summary>
    Private Sub TXT_Iva3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Iva3.TextChanged
        If Inscrittura = True Then Exit Sub
        If PrezziConIva = True And LBL_ScorporoIva2.Text.Trim <> "" Then
            MsgBox(My.Resources._FRM_Fattura.Attenzionelafatturacontienearticoliconivadiverseperimpostareunaivagenericainimpotazionitoglierelaspuntausaivadiarticoli, MsgBoxStyle.Exclamation, Titolo)
            Exit Sub
        End If
        AggiornaTOTFattura()
    End Sub

    ''' <summary>
    ''' Clearing a name clears its hidden code.
    ''' </summary>
    Private Sub TXT_Nominativo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Nominativo.TextChanged
        If TXT_Nominativo.Text = "" Then TXT_CodCLiente.Text = ""
    End Sub

    Private Sub TXT_NumPreventivo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_NumPreventivo.TextChanged
        If Inscrittura = True Then Exit Sub
        ValoreNumerico(TXT_NumPreventivo, My.Resources._FRM_Fattura.Attenzioneinserirevalorenumericocomeprogressivo)
    End Sub

    Private Sub TXT_PercSconto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_PercSconto.TextChanged
        If Inscrittura = True Then Exit Sub
        If ValoreNumerico(TXT_PercSconto, My.Resources._FRM_Fattura.AttenzioneinserireValorenumericoPerSconto) Then AggiornaTOTFattura()
    End Sub

    Private Sub TXT_Vettore_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Vettore.TextChanged
        If TXT_Vettore.Text = "" Then TXT_CodVettore.Text = ""
    End Sub

    ''' <summary>
    ''' With Interval 1000 the saved message shows about one second.
    ''' </summary>
    Private Sub TimerMessaggio_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMessaggio.Tick
        LBL_Messaggio.Visible = False
        LBL_Messaggio.Text = ""
        TimerMessaggio.Enabled = False
    End Sub
#End Region

    Private Sub Traduci()
        Text = My.Resources._FRM_Fattura.Stampa
        GroupBox1.Text = My.Resources._FRM_Fattura.Cliente
        Label1.Text = My.Resources._FRM_Fattura.Nome
        Label2.Text = My.Resources._FRM_Fattura.Indirizzo
        Label3.Text = My.Resources._FRM_Fattura.CPointAPointPPoint
        Label4.Text = My.Resources._FRM_Fattura.NumPointTelPoint
        Label5.Text = My.Resources._FRM_Fattura.CPointfPointPPointIV
        Label6.Text = My.Resources._FRM_Fattura.Citta
        Label7.Text = My.Resources._FRM_Fattura.ProvPoint
        HelpProvider1.SetHelpString(TXT_Nominativo, My.Resources._FRM_Fattura.NomedelClientesesceltodallalistavieneinseritoilnomeedilcognome)
        HelpProvider1.SetHelpString(CMD_Cliente, My.Resources._FRM_Fattura.VisualizzalalistadeiAnagraficheinseritiscegliendounClienteicampicorri & My.Resources._FRM_Fattura.spondentiverrannovalorizzatiautomaticamente)
        HelpProvider1.SetHelpString(CMD_ListaPagamneti, My.Resources._FRM_Fattura.VisualizzalalistadeiAnagraficheinseritiscegliendounClienteicampicorri & My.Resources._FRM_Fattura.spondentiverrannovalorizzatiautomaticamente)
        HelpProvider1.SetHelpString(TXT_Pagamento, My.Resources._FRM_Fattura.NomedelClientesesceltodallalistavieneinseritoilnomeedilcognome)
        HelpProvider1.SetHelpString(TXT_Riferimento, My.Resources._FRM_Fattura.RiferimentodellaFatturasevienechiamatounDDTgiaemessocompareilrife & My.Resources._FRM_Fattura.rimentoalddtperlemanazionedellafattura)
        HelpProvider1.SetHelpString(TXT_Note, My.Resources._FRM_Fattura.RiferimentodellaFatturasevienechiamatounDDTgiaemessocompareilrife & My.Resources._FRM_Fattura.rimentoalddtperlemanazionedellafattura)
        HelpProvider1.SetHelpString(CMD_Data, My.Resources._FRM_Fattura.visualizzailcalendarioperlaselezionedelladata)
        HelpProvider1.SetHelpString(CHK_Pagato, My.Resources._FRM_Fattura.DeterminaselaFatturaEstatapagata)
        HelpProvider1.SetHelpString(CHK_Sospesa, My.Resources._FRM_Fattura.DeterminaselaFatturaEstataSospesa)
        HelpProvider1.SetHelpString(CK_ScaricaMagazzino, My.Resources._FRM_Fattura.NelcasosivogliamodificarelastampapiuvoltenelcasodifattureCumulativ & My.Resources._FRM_Fattura.edelmesepernoneffettuareerroridigiacenzatoglierelaspuntaperlosc & My.Resources._FRM_Fattura.arico)
        HelpProvider1.SetHelpString(TXT_TipoFattura, My.Resources._FRM_Fattura.tipodistampachedovrAessereeffettuata)
        HelpProvider1.SetHelpString(TXT_Colli, My.Resources._FRM_Fattura.numerocolli)
        HelpProvider1.SetHelpString(TXT_Vettore, My.Resources._FRM_Fattura.consentediselezionareunvettore)
        HelpProvider1.SetHelpString(CMD_ListaVettori, My.Resources._FRM_Fattura.consentediselezionareunvettore)
        HelpProvider1.SetHelpString(TXT_AspettoEstBeni, My.Resources._FRM_Fattura.aspettoesteriorebeni)
        HelpProvider1.SetHelpString(TXT_CausaleTrasporto, My.Resources._FRM_Fattura.descrizionedellacausaledeltrasporto)
        CMD_Cliente.Text = My.Resources._FRM_Fattura.PointPointPoint
        CMD_Data.Text = My.Resources._FRM_Fattura.PointPointPoint
        CMD_ListaPagamneti.Text = My.Resources._FRM_Fattura.PointPointPoint
        CMD_ListaVettori.Text = My.Resources._FRM_Fattura.PointPointPoint
        CMD_Impostazioni.Text = My.Resources._FRM_Fattura.Impostazioni

        Label8.Text = My.Resources._FRM_Fattura.Data
        Label9.Text = My.Resources._FRM_Fattura.Riferimento
        Label25.Text = My.Resources._FRM_Fattura.LuogoDestinazione
        GroupBox3.Text = My.Resources._FRM_Fattura.Pagamento
        Label26.Text = My.Resources._FRM_Fattura.Pagamento
        CHK_Pagato.Text = My.Resources._FRM_Fattura.Pagato
        CHK_Sospesa.Text = My.Resources._FRM_Fattura.Sospesa
        CK_ScaricaMagazzino.Text = My.Resources._FRM_Fattura.ScaricaMagazzino
        OPB_InConto.Text = My.Resources._FRM_Fattura.aConto
        OPB_InSaldo.Text = My.Resources._FRM_Fattura.inSaldo
        Label24.Text = My.Resources._FRM_Fattura.Numero
        TXT_TipoFattura.Items.Clear()
        TXT_TipoFattura.Items.AddRange(New Object() {My.Resources._FRM_Fattura.Preventivo, My.Resources._FRM_Fattura.Fattura, My.Resources._FRM_Fattura.DPointdPointT})
        TXT_TipoFattura.Text = My.Resources._FRM_Fattura.Preventivo

        GPB_Spedizione.Text = My.Resources._FRM_Fattura.Trasporto
        Label27.Text = My.Resources._FRM_Fattura.SpeseSpedizione
        Label23.Text = My.Resources._FRM_Fattura.Trasporto
        Label18.Text = My.Resources._FRM_Fattura.Vettore
        Label19.Text = My.Resources._FRM_Fattura.Colli
        Label22.Text = My.Resources._FRM_Fattura.aspettoesteriorebeni
        Label28.Text = My.Resources._FRM_Fattura.CausaleTrasporto
        Label20.Text = My.Resources._FRM_Fattura.Note
        Label16.Text = My.Resources._FRM_Fattura.UsoInterno
        LBL_TotImponibile.Text = My.Resources._FRM_Fattura.TotImponibileEuro
        Label14.Text = My.Resources._FRM_Fattura.TotImportoEuro
        Label17.Text = My.Resources._FRM_Fattura.Iva
        Label11.Text = My.Resources._FRM_Fattura.Sconto
        Label21.Text = My.Resources._FRM_Fattura.TotaleFatturaEuro
        GroupBox4.Text = My.Resources._FRM_Fattura.Iva
        LBL_Messaggio.Text = My.Resources._FRM_Fattura.messaggio

        ToolBarButton1.Text = My.Resources._FRM_Fattura.NuovoFott
        ToolBarButton1.ToolTipText = My.Resources._FRM_Fattura.Pulisceicampiepreparaperunnuovodocumento
        TBL_Salva.Text = My.Resources._FRM_Fattura.SalvaFnov
        ToolBarButton6.Text = My.Resources._FRM_Fattura.StampaFUnoZer
        ToolBarButton6.ToolTipText = My.Resources._FRM_Fattura.Visualizzalastampaconidatiinseriti
        ListaStampe.Text = My.Resources._FRM_Fattura.ListastampeFUnoUno
        ca.Text = My.Resources._FRM_Fattura.CancellaFUnoDue
        ToolBarButton2.Text = My.Resources._FRM_Fattura.HelpFUno
        ToolBarButton7.Text = My.Resources._FRM_Fattura.Esc
        ToolBarButton7.ToolTipText = My.Resources._FRM_Fattura.Escedallaschermatadistampa
        StatusBar1.Font = New System.Drawing.Font(My.Resources._FRM_Fattura.MicrosoftSansSerif, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StatusBarPanel2.Text = My.Resources._FRM_Fattura.FDueListaArticoliFtreListaAnagraficheFQuattrListaPagamentiFCinqListaVettori

        DG_Seleziona.HeaderText = My.Resources._FRM_Fattura.Seleziona
        DG_Seleziona.Text = My.Resources._FRM_Fattura.Seleziona
        DG_Seleziona.ToolTipText = My.Resources._FRM_Fattura.AggiuntiModificaarticolo
        DG_CodRIgaDOcumento.HeaderText = My.Resources._FRM_Fattura.CodRIgaDOcumento
        DG_RCodarticolo.HeaderText = My.Resources._FRM_Fattura.Codarticolo
        DG_Codarticolo.HeaderText = My.Resources._FRM_Fattura.Codice
        DG_Descrizione.HeaderText = My.Resources._FRM_Fattura.Descrizione
        DG_Tipologia.HeaderText = My.Resources._FRM_Fattura.Tipologia
        DG_UnitaMisura.HeaderText = My.Resources._FRM_Fattura.UPointMPoint
        DG_Quantita.HeaderText = My.Resources._FRM_Fattura.QPointta
        DG_Prezzo.HeaderText = My.Resources._FRM_Fattura.Prezzo
        DG_ScontoUno.HeaderText = My.Resources._FRM_Fattura.ScontoUno
        DG_ScontoDue.HeaderText = My.Resources._FRM_Fattura.ScontoDue
        DG_Iva.HeaderText = My.Resources._FRM_Fattura.Iva
        DG_Imponibile.HeaderText = My.Resources._FRM_Fattura.Imponibile
        DG_Importo.HeaderText = My.Resources._FRM_Fattura.Importo
    End Sub

End Class
