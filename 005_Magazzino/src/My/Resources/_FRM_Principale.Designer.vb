Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_Principale
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Principale", GetType(_FRM_Principale).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property Accessonegatocontattarelamministratore() As String
            Get
                Return ResourceManager.GetString("Accessonegatocontattarelamministratore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Agenti() As String
            Get
                Return ResourceManager.GetString("Agenti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AggiornamentiPointexe() As String
            Get
                Return ResourceManager.GetString("AggiornamentiPointexe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AnagraficaAzienda() As String
            Get
                Return ResourceManager.GetString("AnagraficaAzienda", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Anagrafiche() As String
            Get
                Return ResourceManager.GetString("Anagrafiche", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Archivi() As String
            Get
                Return ResourceManager.GetString("Archivi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Arial() As String
            Get
                Return ResourceManager.GetString("Arial", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Articoli() As String
            Get
                Return ResourceManager.GetString("Articoli", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ArticoliWeb() As String
            Get
                Return ResourceManager.GetString("ArticoliWeb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzionebisognagestiredachemagazzinoscaricarelamercesuimpostazioni() As String
            Get
                Return ResourceManager.GetString("Attenzionebisognagestiredachemagazzinoscaricarelamercesuimpostazioni", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzionecisono() As String
            Get
                Return ResourceManager.GetString("Attenzionecisono", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneDSNerratoononCorrettamenteimpostato() As String
            Get
                Return ResourceManager.GetString("AttenzioneDSNerratoononCorrettamenteimpostato", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneDSNerratoononCorrettamenteimpostatoperselezionareildatabasedilavoroandaresulmenusistemaquindisudsneselezionareildatabase() As String
            Get
                Return ResourceManager.GetString("AttenzioneDSNerratoononCorrettamenteimpostatoperselezionareildatabasedilavoroandaresul" &
                        "menusistemaquindisudsneselezionareildatabase", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzionelespedizionifunzionanosoloinmodalitAconnessaadinternet() As String
            Get
                Return ResourceManager.GetString("AttenzionelespedizionifunzionanosoloinmodalitAconnessaadinternet", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzionelespedizionifunzionanosoloinmodalitAconnessaalsitoweb() As String
            Get
                Return ResourceManager.GetString("AttenzionelespedizionifunzionanosoloinmodalitAconnessaalsitoweb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzionenonEstatoimpostatoilmagazzinodacuiscaricareandaresuimpostazioniesalvareilmagazzino() As String
            Get
                Return ResourceManager.GetString("AttenzionenonEstatoimpostatoilmagazzinodacuiscaricareandaresuimpostazioniesalvareilmag" &
                        "azzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzionenonsiEconnessiadinternetperquestaopzione() As String
            Get
                Return ResourceManager.GetString("AttenzionenonsiEconnessiadinternetperquestaopzione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AutoComposizioneStampa() As String
            Get
                Return ResourceManager.GetString("AutoComposizioneStampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Aviirimasti() As String
            Get
                Return ResourceManager.GetString("Aviirimasti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BackUp() As String
            Get
                Return ResourceManager.GetString("BackUp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BackUpDatabase() As String
            Get
                Return ResourceManager.GetString("BackUpDatabase", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Banche() As String
            Get
                Return ResourceManager.GetString("Banche", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Carico() As String
            Get
                Return ResourceManager.GetString("Carico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CategoriaMerceologica() As String
            Get
                Return ResourceManager.GetString("CategoriaMerceologica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodiceBarre() As String
            Get
                Return ResourceManager.GetString("CodiceBarre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Codicibarre() As String
            Get
                Return ResourceManager.GetString("Codicibarre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodiciIVA() As String
            Get
                Return ResourceManager.GetString("CodiciIVA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CompattaripristinaDatabase() As String
            Get
                Return ResourceManager.GetString("CompattaripristinaDatabase", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property consentediassociareaciascunasupercategoriaunaopiUcategoriediprodottiquestaopzionesarApossibileusarlasolosulweb() As String
            Get
                Return ResourceManager.GetString("consentediassociareaciascunasupercategoriaunaopiUcategoriediprodottiquestaopzionesarApo" &
                        "ssibileusarlasolosulweb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property consentediesportareivariarticolietabellesulserverweb() As String
            Get
                Return ResourceManager.GetString("consentediesportareivariarticolietabellesulserverweb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property consentediimpostareamanoperciascunarticolounnumerodigiacenzenoneffettivo() As String
            Get
                Return ResourceManager.GetString("consentediimpostareamanoperciascunarticolounnumerodigiacenzenoneffettivo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Consentediimpostareusernamepasswordeindirizzodelserver() As String
            Get
                Return ResourceManager.GetString("Consentediimpostareusernamepasswordeindirizzodelserver", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property consentedimodificarepiuarticolicontemporaneamente() As String
            Get
                Return ResourceManager.GetString("consentedimodificarepiuarticolicontemporaneamente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Consentediregistrareilprodotto() As String
            Get
                Return ResourceManager.GetString("Consentediregistrareilprodotto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property consentediriportareallostatoeffettivolegiacenzeperciascunarticolo() As String
            Get
                Return ResourceManager.GetString("consentediriportareallostatoeffettivolegiacenzeperciascunarticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property consentediscaricareleordinazionidiutentichehannofattoacquistisulweb() As String
            Get
                Return ResourceManager.GetString("consentediscaricareleordinazionidiutentichehannofattoacquistisulweb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Consentedistampareicodiciabarresustampantediogniarticolo() As String
            Get
                Return ResourceManager.GetString("Consentedistampareicodiciabarresustampantediogniarticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Consentedisvuotareinteramenteildatabasecancellandoognirecord() As String
            Get
                Return ResourceManager.GetString("Consentedisvuotareinteramenteildatabasecancellandoognirecord", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property consenteditrasferiredatidaundatabasedibackupaquelloinuso() As String
            Get
                Return ResourceManager.GetString("consenteditrasferiredatidaundatabasedibackupaquelloinuso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property consenteditrasferireiprodottidaunmagazzinoadunaltro() As String
            Get
                Return ResourceManager.GetString("consenteditrasferireiprodottidaunmagazzinoadunaltro", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property consentedivelocizzareildatabaseerenderlopiUsicuro() As String
            Get
                Return ResourceManager.GetString("consentedivelocizzareildatabaseerenderlopiUsicuro", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Consentediverificaresecisonoaggiornamentiadisposizioneperilprodottoediinstallarnelanuovaversione() As String
            Get
                Return ResourceManager.GetString("Consentediverificaresecisonoaggiornamentiadisposizioneperilprodottoediinstallarnelanuov" &
                        "aversione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property consentedizippareunfilecomeildatabaseperiltrasportosufloppydisk() As String
            Get
                Return ResourceManager.GetString("consentedizippareunfilecomeildatabaseperiltrasportosufloppydisk", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Contabilita() As String
            Get
                Return ResourceManager.GetString("Contabilita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ControllaAggiornamenti() As String
            Get
                Return ResourceManager.GetString("ControllaAggiornamenti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ControlloAggiornamenti() As String
            Get
                Return ResourceManager.GetString("ControlloAggiornamenti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property creaunbackupdiriservadeldatabase() As String
            Get
                Return ResourceManager.GetString("creaunbackupdiriservadeldatabase", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property creaunnuovodatabaseazzerandoimovimentipergestireimovimentidelnuovoannoincorso() As String
            Get
                Return ResourceManager.GetString("creaunnuovodatabaseazzerandoimovimentipergestireimovimentidelnuovoannoincorso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property creaunnuovoordinedainviarealfornitore() As String
            Get
                Return ResourceManager.GetString("creaunnuovoordinedainviarealfornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Crediti() As String
            Get
                Return ResourceManager.GetString("Crediti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CWindowssystemtreDuecalcPointexe() As String
            Get
                Return ResourceManager.GetString("CWindowssystemtreDuecalcPointexe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Databasein() As String
            Get
                Return ResourceManager.GetString("Databasein", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property dbq() As String
            Get
                Return ResourceManager.GetString("dbq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DestinazioniAnagrafiche() As String
            Get
                Return ResourceManager.GetString("DestinazioniAnagrafiche", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DocumentidaPagare() As String
            Get
                Return ResourceManager.GetString("DocumentidaPagare", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DSN() As String
            Get
                Return ResourceManager.GetString("DSN", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property dsnPointexe() As String
            Get
                Return ResourceManager.GetString("dsnPointexe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EccedenzaPeso() As String
            Get
                Return ResourceManager.GetString("EccedenzaPeso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EccedenzapesoDesc() As String
            Get
                Return ResourceManager.GetString("EccedenzapesoDesc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Errorenellaconnessioneallabasedati() As String
            Get
                Return ResourceManager.GetString("Errorenellaconnessioneallabasedati", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property exe() As String
            Get
                Return ResourceManager.GetString("exe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Export() As String
            Get
                Return ResourceManager.GetString("Export", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Faq() As String
            Get
                Return ResourceManager.GetString("Faq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Formatoimmagini() As String
            Get
                Return ResourceManager.GetString("Formatoimmagini", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Funzionalita() As String
            Get
                Return ResourceManager.GetString("Funzionalita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property generadiversestampesustatistichedivenditaegrafici() As String
            Get
                Return ResourceManager.GetString("generadiversestampesustatistichedivenditaegrafici", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestionefattureDDTepreventivi() As String
            Get
                Return ResourceManager.GetString("gestionefattureDDTepreventivi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GestioneMagazzino() As String
            Get
                Return ResourceManager.GetString("GestioneMagazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscegliarticolichesihannoadisposizionecompresodiimmagini() As String
            Get
                Return ResourceManager.GetString("gestiscegliarticolichesihannoadisposizionecompresodiimmagini", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestisceicodiciiva() As String
            Get
                Return ResourceManager.GetString("gestisceicodiciiva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestisceicreditideiclienti() As String
            Get
                Return ResourceManager.GetString("gestisceicreditideiclienti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestisceilcaricodiarticoliaumentandolagiacenza() As String
            Get
                Return ResourceManager.GetString("gestisceilcaricodiarticoliaumentandolagiacenza", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestisceilinkositipartnerdelsitoweb() As String
            Get
                Return ResourceManager.GetString("gestisceilinkositipartnerdelsitoweb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestisceilistinideiclienti() As String
            Get
                Return ResourceManager.GetString("gestisceilistinideiclienti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestisceisondaggi() As String
            Get
                Return ResourceManager.GetString("gestisceisondaggi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestisceivariarticolichedovrannoessereuplodativersoilsitowebechino() As String
            Get
                Return ResourceManager.GetString("gestisceivariarticolichedovrannoessereuplodativersoilsitowebechino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestisceivarimagazzinichesihannoadisposizione() As String
            Get
                Return ResourceManager.GetString("gestisceivarimagazzinichesihannoadisposizione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelanagraficaaziendaelimmagineaziendaleessacomparirAnellestampeefatture() As String
            Get
                Return ResourceManager.GetString("gestiscelanagraficaaziendaelimmagineaziendaleessacomparirAnellestampeefatture", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelanewsletterconsentendodiinviareunamailatuttigliiscrittiodicostruirneuna() As String
            Get
                Return ResourceManager.GetString("gestiscelanewsletterconsentendodiinviareunamailatuttigliiscrittiodicostruirneuna", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelatabelladellebanche() As String
            Get
                Return ResourceManager.GetString("gestiscelatabelladellebanche", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelatabelladellelocalitA() As String
            Get
                Return ResourceManager.GetString("gestiscelatabelladellelocalitA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelatabelladelleprovincie() As String
            Get
                Return ResourceManager.GetString("gestiscelatabelladelleprovincie", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelavenditadipedane() As String
            Get
                Return ResourceManager.GetString("gestiscelavenditadipedane", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestisceleanagrafichediclientifornitoriPointPointecc() As String
            Get
                Return ResourceManager.GetString("gestisceleanagrafichediclientifornitoriPointPointecc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelecategoriemerceologicheperdifferenziareiprodotticomeadesempiolemarche() As String
            Get
                Return ResourceManager.GetString("gestiscelecategoriemerceologicheperdifferenziareiprodotticomeadesempiolemarche", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestisceledestinazioniprodottideiclienti() As String
            Get
                Return ResourceManager.GetString("gestisceledestinazioniprodottideiclienti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelefaqdelsitoweb() As String
            Get
                Return ResourceManager.GetString("gestiscelefaqdelsitoweb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestisceleimpostazionidiaccesso() As String
            Get
                Return ResourceManager.GetString("gestisceleimpostazionidiaccesso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelemodalitAdipagamentoannessoaltempo() As String
            Get
                Return ResourceManager.GetString("gestiscelemodalitAdipagamentoannessoaltempo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelenews() As String
            Get
                Return ResourceManager.GetString("gestiscelenews", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelepedane() As String
            Get
                Return ResourceManager.GetString("gestiscelepedane", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestisceleposizionidiunprodottonelmagazzino() As String
            Get
                Return ResourceManager.GetString("gestisceleposizionidiunprodottonelmagazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestisceleprovechevengonocedutiaiclienti() As String
            Get
                Return ResourceManager.GetString("gestisceleprovechevengonocedutiaiclienti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelequalifichedelpersonale() As String
            Get
                Return ResourceManager.GetString("gestiscelequalifichedelpersonale", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelesottocategoriemerceologiche() As String
            Get
                Return ResourceManager.GetString("gestiscelesottocategoriemerceologiche", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelestampedellacontabilitA() As String
            Get
                Return ResourceManager.GetString("gestiscelestampedellacontabilitA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelesupercategorieesseverrannovisualizzatesolosulweb() As String
            Get
                Return ResourceManager.GetString("gestiscelesupercategorieesseverrannovisualizzatesolosulweb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelevariabiliinternedelgestionale() As String
            Get
                Return ResourceManager.GetString("gestiscelevariabiliinternedelgestionale", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestiscelevarietipologiediarticolisipossonoinserireigusticomeicoloridisponibilisuccessivamentenelmoduloarticolisipotrAscegliereciascunarticolochetipologiepuoadottare() As String
            Get
                Return ResourceManager.GetString("gestiscelevarietipologiediarticolisipossonoinserireigusticomeicoloridisponibilisuccessiv" &
                        "amentenelmoduloarticolisipotrAscegliereciascunarticolochetipologiepuoadottare", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gestisceloscarico() As String
            Get
                Return ResourceManager.GetString("gestisceloscarico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Giacenze() As String
            Get
                Return ResourceManager.GetString("Giacenze", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Help() As String
            Get
                Return ResourceManager.GetString("Help", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property impostailformatoeladimensionedelleimmaginidegliarticolicheverrannouplodatisulserver() As String
            Get
                Return ResourceManager.GetString("impostailformatoeladimensionedelleimmaginidegliarticolicheverrannouplodatisulserver", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property impostalalocazionedeldatabasechesivuoleutilizzare() As String
            Get
                Return ResourceManager.GetString("impostalalocazionedeldatabasechesivuoleutilizzare", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property impostaunperiododiscontosuunoopiUprodottiimpostandoprezzofissoosconto() As String
            Get
                Return ResourceManager.GetString("impostaunperiododiscontosuunoopiUprodottiimpostandoprezzofissoosconto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Impostazioni() As String
            Get
                Return ResourceManager.GetString("Impostazioni", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ImpostazioniServer() As String
            Get
                Return ResourceManager.GetString("ImpostazioniServer", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Impostazionisitoweb() As String
            Get
                Return ResourceManager.GetString("Impostazionisitoweb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Impostazioniweb() As String
            Get
                Return ResourceManager.GetString("Impostazioniweb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Link() As String
            Get
                Return ResourceManager.GetString("Link", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Lisitni() As String
            Get
                Return ResourceManager.GetString("Lisitni", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ListiniCorrieri() As String
            Get
                Return ResourceManager.GetString("ListiniCorrieri", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ListiniCorrieriDesc() As String
            Get
                Return ResourceManager.GetString("ListiniCorrieriDesc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Localita() As String
            Get
                Return ResourceManager.GetString("Localita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property logPointtxt() As String
            Get
                Return ResourceManager.GetString("logPointtxt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Magazzini() As String
            Get
                Return ResourceManager.GetString("Magazzini", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Magazzino() As String
            Get
                Return ResourceManager.GetString("Magazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MenuStripUno() As String
            Get
                Return ResourceManager.GetString("MenuStripUno", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MicrosoftSansSerif() As String
            Get
                Return ResourceManager.GetString("MicrosoftSansSerif", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ModalitAPagamento() As String
            Get
                Return ResourceManager.GetString("ModalitAPagamento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Moduloaggiornamentinontrovato() As String
            Get
                Return ResourceManager.GetString("Moduloaggiornamentinontrovato", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Nazioni() As String
            Get
                Return ResourceManager.GetString("Nazioni", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NazioniCorrieri() As String
            Get
                Return ResourceManager.GetString("NazioniCorrieri", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NazioniCorrieriDesc() As String
            Get
                Return ResourceManager.GetString("NazioniCorrieriDesc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NazioniDesc() As String
            Get
                Return ResourceManager.GetString("NazioniDesc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property News() As String
            Get
                Return ResourceManager.GetString("News", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NewsLetter() As String
            Get
                Return ResourceManager.GetString("NewsLetter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Nuovoannocontabile() As String
            Get
                Return ResourceManager.GetString("Nuovoannocontabile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OrdineFornitore() As String
            Get
                Return ResourceManager.GetString("OrdineFornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OrdiniCliente() As String
            Get
                Return ResourceManager.GetString("OrdiniCliente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OrdiniClienti() As String
            Get
                Return ResourceManager.GetString("OrdiniClienti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OrdiniWeb() As String
            Get
                Return ResourceManager.GetString("OrdiniWeb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PagamentiNazioniCorrieri() As String
            Get
                Return ResourceManager.GetString("PagamentiNazioniCorrieri", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PagamentiNazioniCorrieriDesc() As String
            Get
                Return ResourceManager.GetString("PagamentiNazioniCorrieriDesc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Pedane() As String
            Get
                Return ResourceManager.GetString("Pedane", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property perogniarticoloconsentediassociarealtriarticoliessiverrannovisualizzatinelwebcomeconsiglio() As String
            Get
                Return ResourceManager.GetString("perogniarticoloconsentediassociarealtriarticoliessiverrannovisualizzatinelwebcomeconsigl" &
                        "io", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Posizionemagazzino() As String
            Get
                Return ResourceManager.GetString("Posizionemagazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProdottiCorrelati() As String
            Get
                Return ResourceManager.GetString("ProdottiCorrelati", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Programma() As String
            Get
                Return ResourceManager.GetString("Programma", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property programmaregistrato() As String
            Get
                Return ResourceManager.GetString("programmaregistrato", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Prove() As String
            Get
                Return ResourceManager.GetString("Prove", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Provincie() As String
            Get
                Return ResourceManager.GetString("Provincie", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Qualifica() As String
            Get
                Return ResourceManager.GetString("Qualifica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Registra() As String
            Get
                Return ResourceManager.GetString("Registra", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RicercaModificaArticoli() As String
            Get
                Return ResourceManager.GetString("RicercaModificaArticoli", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Ricerche() As String
            Get
                Return ResourceManager.GetString("Ricerche", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RigheCategorie() As String
            Get
                Return ResourceManager.GetString("RigheCategorie", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RipristinaGiacenze() As String
            Get
                Return ResourceManager.GetString("RipristinaGiacenze", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RipristinaGiacenzePointexe() As String
            Get
                Return ResourceManager.GetString("RipristinaGiacenzePointexe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SbloccaStampa() As String
            Get
                Return ResourceManager.GetString("SbloccaStampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SbloccaStampaPointexe() As String
            Get
                Return ResourceManager.GetString("SbloccaStampaPointexe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Scarico() As String
            Get
                Return ResourceManager.GetString("Scarico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ScontiePromozioni() As String
            Get
                Return ResourceManager.GetString("ScontiePromozioni", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Sicurezza() As String
            Get
                Return ResourceManager.GetString("Sicurezza", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Sistema() As String
            Get
                Return ResourceManager.GetString("Sistema", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SoftwareODBCODBCPointINIMagazzinoUno() As String
            Get
                Return ResourceManager.GetString("SoftwareODBCODBCPointINIMagazzinoUno", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Sondaggi() As String
            Get
                Return ResourceManager.GetString("Sondaggi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SottoCategoriaMercelogica() As String
            Get
                Return ResourceManager.GetString("SottoCategoriaMercelogica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SottoCategoriaMerceologica() As String
            Get
                Return ResourceManager.GetString("SottoCategoriaMerceologica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Spedizioni() As String
            Get
                Return ResourceManager.GetString("Spedizioni", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SpesePagamentoCorrieri() As String
            Get
                Return ResourceManager.GetString("SpesePagamentoCorrieri", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SpesePagamentoCorrieriDesc() As String
            Get
                Return ResourceManager.GetString("SpesePagamentoCorrieriDesc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stampe() As String
            Get
                Return ResourceManager.GetString("Stampe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property StampeContabilita() As String
            Get
                Return ResourceManager.GetString("StampeContabilita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stampeestatistiche() As String
            Get
                Return ResourceManager.GetString("Stampeestatistiche", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Supercategorie() As String
            Get
                Return ResourceManager.GetString("Supercategorie", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SvuotaDatabase() As String
            Get
                Return ResourceManager.GetString("SvuotaDatabase", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Tabelle() As String
            Get
                Return ResourceManager.GetString("Tabelle", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property thisPointIcon() As String
            Get
                Return ResourceManager.GetString("thisPointIcon", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ThunderRTSeiFormDC() As String
            Get
                Return ResourceManager.GetString("ThunderRTSeiFormDC", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Tipologie() As String
            Get
                Return ResourceManager.GetString("Tipologie", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Trasferimentodatidatabaselocale() As String
            Get
                Return ResourceManager.GetString("Trasferimentodatidatabaselocale", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Trasferimentodatidatabaselocali() As String
            Get
                Return ResourceManager.GetString("Trasferimentodatidatabaselocali", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TrasferimentoGiacenze() As String
            Get
                Return ResourceManager.GetString("TrasferimentoGiacenze", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property venditaalbancoessogestiscelavenditadiarticoli() As String
            Get
                Return ResourceManager.GetString("venditaalbancoessogestiscelavenditadiarticoli", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VenditaDiretta() As String
            Get
                Return ResourceManager.GetString("VenditaDiretta", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VenditaPedane() As String
            Get
                Return ResourceManager.GetString("VenditaPedane", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Versione() As String
            Get
                Return ResourceManager.GetString("Versione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Vettori() As String
            Get
                Return ResourceManager.GetString("Vettori", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property visualizzalalistadeidocumentidapagare() As String
            Get
                Return ResourceManager.GetString("visualizzalalistadeidocumentidapagare", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wwwPointmicrosoftPointcom() As String
            Get
                Return ResourceManager.GetString("wwwPointmicrosoftPointcom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Zippatore() As String
            Get
                Return ResourceManager.GetString("Zippatore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZoneCorrieri() As String
            Get
                Return ResourceManager.GetString("ZoneCorrieri", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZoneCorrieriDesc() As String
            Get
                Return ResourceManager.GetString("ZoneCorrieriDesc", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
