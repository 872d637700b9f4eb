Imports System.IO
Public Class FRM_Principale

    Private Sub FRM_Principale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Rimasti As Integer = Modulo_Registrazione.GetAvviiRismasti()

        With TreeView1.Nodes.Add(My.Resources._FRM_Principale.GestioneMagazzino).Nodes
            .Add("Archivi", My.Resources._FRM_Principale.Archivi)
            .Add("Magazzino", My.Resources._FRM_Principale.Magazzino)
            .Add("Contabilita", My.Resources._FRM_Principale.Contabilita)
            .Add("Web", My.Resources._FRM_Principale.Impostazioniweb)
            .Add("Sistema", My.Resources._FRM_Principale.Sistema)
            .Add("Help", My.Resources._FRM_Principale.Help)
        End With
        TreeView1.ExpandAll()

        LBL_Database.Text = My.Resources._FRM_Principale.Databasein & " " & Split(Split(strConn, "Data Source=")(1), ";")(0)
        LBL_Versione.Text = My.Resources._FRM_Principale.Versione & " " & My.Application.Info.Version.ToString
        If Registrato Then
            LBL_Avvii.Text = My.Resources._FRM_Principale.programmaregistrato
        Else
            LBL_Avvii.Text = My.Resources._FRM_Principale.Aviirimasti & " " & Rimasti
        End If
    End Sub

    ''' <summary>
    ''' Each section node is named after its loader: the node "Archivi" runs CaricaArchivi.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        If e.Node.Level = 1 Then CallByName(Me, "Carica" & e.Node.Name, CallType.Method)
    End Sub

    ''' <summary>
    ''' The Tag is the form to open, or the name of a program of the suite in the startup folder.
    ''' </summary>
    Private Sub AggiungiVoce(ByVal Voce As String, ByVal Descrizione As String, ByVal Schermata As Object)
        With ListView1.Items.Add(Voce)
            .SubItems.Add(Descrizione)
            .Tag = Schermata
        End With
    End Sub

    Private Sub ListView1_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.ItemActivate
        Dim Schermata As Object = ListView1.SelectedItems(0).Tag
        Dim Programma As String
        If Schermata Is GetType(FRM_Prove) Then
            ApriProva()
            Exit Sub
        End If
        If TypeOf Schermata Is Type Then
            CType(Activator.CreateInstance(Schermata), Form).Show(Me)
            Exit Sub
        End If
        ' The file name is matched without regard to case, as Windows does.
        Programma = Array.Find(Directory.GetFiles(Application.StartupPath), Function(f) String.Compare(Path.GetFileName(f), Schermata, True) = 0)
        If Programma <> "" Then
            Process.Start(Programma)
        Else
            MsgBox(My.Resources._FRM_Principale.Moduloaggiornamentinontrovato, MsgBoxStyle.Exclamation, Titolo)
        End If
    End Sub

    ''' <summary>
    ''' A trial opens from its list: the chosen row's text is its document code, its first sub-item its NumOrdine.
    ''' </summary>
    Private Sub ApriProva()
        Dim Lista As New FRM_Lista
        Dim ObjProve As New CLS_Prova
        ObjProve.CaricaListaProve(Lista.ListView1, Lista)
        ObjProve.ChiudiConnessione()
        If Lista.ShowDialog() = DialogResult.OK Then
            With New FRM_Prove
                .COdDocumento = Lista.Codice_Selezionato
                .NumOrdine = Lista.Descrizione_Selezionata
                .Show(Me)
            End With
        End If
    End Sub

    Public Sub CaricaArchivi()
        ListView1.Items.Clear()
        AggiungiVoce(My.Resources._FRM_Articoli.Articoli, My.Resources._FRM_Principale.gestiscegliarticolichesihannoadisposizionecompresodiimmagini, GetType(FRM_Articoli))
        AggiungiVoce(My.Resources._FRM_Principale.RicercaModificaArticoli, My.Resources._FRM_Principale.consentedimodificarepiuarticolicontemporaneamente, GetType(Form1))
        AggiungiVoce(My.Resources._FRM_Principale.Anagrafiche, My.Resources._FRM_Principale.gestisceleanagrafichediclientifornitoriPointPointecc, GetType(FRM_Anagrafica))
        AggiungiVoce(My.Resources._FRM_Principale.CategoriaMerceologica, My.Resources._FRM_Principale.gestiscelecategoriemerceologicheperdifferenziareiprodotticomeadesempiolemarche, GetType(FRM_CategoriaMerceologica))
        AggiungiVoce(My.Resources._FRM_Principale.SottoCategoriaMerceologica, My.Resources._FRM_Principale.gestiscelesottocategoriemerceologiche, GetType(FRM_SottoCategoriaMerceologica))
        AggiungiVoce(My.Resources._FRM_Principale.RigheCategorie, "", GetType(FRM_RigheSottocategoria))
        AggiungiVoce(My.Resources._FRM_Principale.Supercategorie, My.Resources._FRM_Principale.gestiscelesupercategorieesseverrannovisualizzatesolosulweb, GetType(FRM_Supercategorie))
        AggiungiVoce(My.Resources._FRM_Principale.Tipologie, My.Resources._FRM_Principale.gestiscelevarietipologiediarticolisipossonoinserireigusticomeicoloridisponibilisuccessivamentenelmoduloarticolisipotrAscegliereciascunarticolochetipologiepuoadottare, GetType(FRM_Tipologie))
        AggiungiVoce(My.Resources._FRM_Principale.ProdottiCorrelati, My.Resources._FRM_Principale.perogniarticoloconsentediassociarealtriarticoliessiverrannovisualizzatinelwebcomeconsiglio, GetType(FRM_ProdottiCorrelati))
        AggiungiVoce(My.Resources._FRM_Principale.Posizionemagazzino, My.Resources._FRM_Principale.gestisceleposizionidiunprodottonelmagazzino, GetType(FRM_PosizioneMagazzino))
        AggiungiVoce(My.Resources._FRM_Principale.Localita, My.Resources._FRM_Principale.gestiscelatabelladellelocalitA, GetType(FRM_Localita))
        AggiungiVoce(My.Resources._FRM_Principale.Nazioni, My.Resources._FRM_Principale.NazioniDesc, GetType(FRM_Nazioni))
        AggiungiVoce(My.Resources._FRM_Principale.ModalitAPagamento, My.Resources._FRM_Principale.gestiscelemodalitAdipagamentoannessoaltempo, GetType(FRM_ModalitaPagamento))
        AggiungiVoce(My.Resources._FRM_Principale.Qualifica, My.Resources._FRM_Principale.gestiscelequalifichedelpersonale, GetType(FRM_Qualifica))
        AggiungiVoce(My.Resources._FRM_Principale.Pedane, My.Resources._FRM_Principale.gestiscelepedane, GetType(FRM_ListaPedane))
    End Sub

    Public Sub CaricaMagazzino()
        ListView1.Items.Clear()
        AggiungiVoce(My.Resources._FRM_Principale.Carico, My.Resources._FRM_Principale.gestisceilcaricodiarticoliaumentandolagiacenza, GetType(FRM_Carico))
        AggiungiVoce(My.Resources._FRM_Principale.AutoComposizioneStampa, My.Resources._FRM_Principale.gestionefattureDDTepreventivi, GetType(FRM_Fattura))
        AggiungiVoce(My.Resources._FRM_Principale.Prove, My.Resources._FRM_Principale.gestisceleprovechevengonocedutiaiclienti, GetType(FRM_Prove))
        AggiungiVoce(My.Resources._FRM_Principale.VenditaPedane, My.Resources._FRM_Principale.gestiscelavenditadipedane, GetType(FRM_VenditaPedane))
        AggiungiVoce(My.Resources._FRM_Principale.VenditaDiretta, My.Resources._FRM_Principale.venditaalbancoessogestiscelavenditadiarticoli, GetType(FRM_ListaVendita))
        AggiungiVoce(My.Resources._FRM_Principale.OrdiniClienti, "", GetType(FRM_ListaOrdini))
        AggiungiVoce(My.Resources._FRM_Principale.Giacenze, My.Resources._FRM_Principale.consentediimpostareamanoperciascunarticolounnumerodigiacenzenoneffettivo, GetType(FRM_Giacenze))
        AggiungiVoce(My.Resources._FRM_Principale.TrasferimentoGiacenze, My.Resources._FRM_Principale.consenteditrasferireiprodottidaunmagazzinoadunaltro, GetType(FRM_TrasferimentoGiacenze))
        AggiungiVoce(My.Resources._FRM_Principale.ScontiePromozioni, My.Resources._FRM_Principale.impostaunperiododiscontosuunoopiUprodottiimpostandoprezzofissoosconto, GetType(FRM_ScontiEpromozioni))
    End Sub

    Public Sub CaricaContabilita()
        ListView1.Items.Clear()
        AggiungiVoce(My.Resources._FRM_Principale.DocumentidaPagare, My.Resources._FRM_Principale.visualizzalalistadeidocumentidapagare, GetType(FRM_ListaDocumentiPagare))
        AggiungiVoce(My.Resources._FRM_Principale.Stampe, My.Resources._FRM_Principale.generadiversestampesustatistichedivenditaegrafici, GetType(FRM_Stampe))
    End Sub

    Public Sub CaricaWeb()
        ListView1.Items.Clear()
        AggiungiVoce(My.Resources._FRM_Principale.ImpostazioniServer, My.Resources._FRM_Principale.Consentediimpostareusernamepasswordeindirizzodelserver, GetType(FRM_ImpostazioniServer))
        AggiungiVoce(My.Resources._FRM_Principale.Export, My.Resources._FRM_Principale.consentediesportareivariarticolietabellesulserverweb, GetType(FRM_EsportazioneDati))
        AggiungiVoce(My.Resources._FRM_Principale.News, My.Resources._FRM_Principale.gestiscelenews, GetType(FRM_News))
        AggiungiVoce(My.Resources._FRM_Principale.NewsLetter, My.Resources._FRM_Principale.gestiscelanewsletterconsentendodiinviareunamailatuttigliiscrittiodicostruirneuna, GetType(FRM_NewsLetter))
        AggiungiVoce(My.Resources._FRM_Principale.Faq, My.Resources._FRM_Principale.gestiscelefaqdelsitoweb, GetType(FRM_Faq))
        AggiungiVoce(My.Resources._FRM_Principale.Link, My.Resources._FRM_Principale.gestisceilinkositipartnerdelsitoweb, GetType(FRM_Link))
        AggiungiVoce(My.Resources._FRM_Principale.Sondaggi, My.Resources._FRM_Principale.gestisceisondaggi, GetType(FRM_Sondaggi))
    End Sub

    Public Sub CaricaSistema()
        ListView1.Items.Clear()
        AggiungiVoce(My.Resources._FRM_Principale.Impostazioni, My.Resources._FRM_Principale.gestiscelevariabiliinternedelgestionale, GetType(FRM_Impostazioni))
        AggiungiVoce(My.Resources._FRM_Principale.Sicurezza, My.Resources._FRM_Principale.gestisceleimpostazionidiaccesso, GetType(FRM_Sicurezza))
        AggiungiVoce(My.Resources._FRM_Principale.CompattaripristinaDatabase, My.Resources._FRM_Principale.consentedivelocizzareildatabaseerenderlopiUsicuro, GetType(FRM_CompattaDatabase))
        AggiungiVoce(My.Resources._FRM_Principale.SvuotaDatabase, My.Resources._FRM_Principale.Consentedisvuotareinteramenteildatabasecancellandoognirecord, GetType(FRM_SvuotaDatabase))
        AggiungiVoce(My.Resources._FRM_Principale.Nuovoannocontabile, My.Resources._FRM_Principale.creaunnuovodatabaseazzerandoimovimentipergestireimovimentidelnuovoannoincorso, GetType(FRM_AnnoCOntabile))
        AggiungiVoce(My.Resources._FRM_Principale.Trasferimentodatidatabaselocale, My.Resources._FRM_Principale.consenteditrasferiredatidaundatabasedibackupaquelloinuso, GetType(FRM_TrasferisciDati))
        AggiungiVoce(My.Resources._FRM_Principale.RipristinaGiacenze, My.Resources._FRM_Principale.consentediriportareallostatoeffettivolegiacenzeperciascunarticolo, GetType(FRM_RIpristinoGiacenze))
        AggiungiVoce(My.Resources._FRM_Principale.DSN, My.Resources._FRM_Principale.impostalalocazionedeldatabasechesivuoleutilizzare, My.Resources._FRM_Principale.dsnPointexe)
        AggiungiVoce(My.Resources._FRM_Principale.ControllaAggiornamenti, My.Resources._FRM_Principale.Consentediverificaresecisonoaggiornamentiadisposizioneperilprodottoediinstallarnelanuovaversione, My.Resources._FRM_Principale.AggiornamentiPointexe)
        AggiungiVoce(My.Resources._FRM_Principale.Registra, My.Resources._FRM_Principale.Consentediregistrareilprodotto, GetType(FRM_Registra))
    End Sub

    Public Sub CaricaHelp()
        ListView1.Items.Clear()
        AggiungiVoce(My.Resources._FRM_Principale.Versione, "", GetType(FRM_AboutBox1))
    End Sub

End Class
