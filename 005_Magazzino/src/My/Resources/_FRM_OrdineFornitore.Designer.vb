Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_OrdineFornitore
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_OrdineFornitore", GetType(_FRM_OrdineFornitore).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property Aggiungi() As String
            Get
                Return ResourceManager.GetString("Aggiungi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Annulla() As String
            Get
                Return ResourceManager.GetString("Annulla", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzionearticoloinesistenteononinserito() As String
            Get
                Return ResourceManager.GetString("Attenzionearticoloinesistenteononinserito", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneDatanonvalida() As String
            Get
                Return ResourceManager.GetString("AttenzioneDatanonvalida", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneDataValiditanonvalida() As String
            Get
                Return ResourceManager.GetString("AttenzioneDataValiditanonvalida", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneselezionareilFornitore() As String
            Get
                Return ResourceManager.GetString("AttenzioneselezionareilFornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttezioneinserireDescrizione() As String
            Get
                Return ResourceManager.GetString("AttezioneinserireDescrizione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttezioneinserireValoreNumerico() As String
            Get
                Return ResourceManager.GetString("AttezioneinserireValoreNumerico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttezioneperinserireunarticoloEnecessarioprimasalvarelastampa() As String
            Get
                Return ResourceManager.GetString("AttezioneperinserireunarticoloEnecessarioprimasalvarelastampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Citta() As String
            Get
                Return ResourceManager.GetString("Citta", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodAnagrafica() As String
            Get
                Return ResourceManager.GetString("CodAnagrafica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodArticolo() As String
            Get
                Return ResourceManager.GetString("CodArticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodiceArticolo() As String
            Get
                Return ResourceManager.GetString("CodiceArticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodiceBarre() As String
            Get
                Return ResourceManager.GetString("CodiceBarre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodPointArtPoint() As String
            Get
                Return ResourceManager.GetString("CodPointArtPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodPointBarre() As String
            Get
                Return ResourceManager.GetString("CodPointBarre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CPointAPointPPoint() As String
            Get
                Return ResourceManager.GetString("CPointAPointPPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CPointfPointPPointIV() As String
            Get
                Return ResourceManager.GetString("CPointfPointPPointIV", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Data() As String
            Get
                Return ResourceManager.GetString("Data", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Descrizione() As String
            Get
                Return ResourceManager.GetString("Descrizione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EliminarelastampaCorrente() As String
            Get
                Return ResourceManager.GetString("EliminarelastampaCorrente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EliminazioneeffettuataCorrettamente() As String
            Get
                Return ResourceManager.GetString("EliminazioneeffettuataCorrettamente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Errorenellaconnessioneallabasedati() As String
            Get
                Return ResourceManager.GetString("Errorenellaconnessioneallabasedati", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Escedallaschermatadistampa() As String
            Get
                Return ResourceManager.GetString("Escedallaschermatadistampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Fornitore() As String
            Get
                Return ResourceManager.GetString("Fornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Indirizzo() As String
            Get
                Return ResourceManager.GetString("Indirizzo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IniziareunNuovoOrdine() As String
            Get
                Return ResourceManager.GetString("IniziareunNuovoOrdine", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Listastampe() As String
            Get
                Return ResourceManager.GetString("Listastampe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property logPointtxt() As String
            Get
                Return ResourceManager.GetString("logPointtxt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LuogoDestinazione() As String
            Get
                Return ResourceManager.GetString("LuogoDestinazione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property messaggio() As String
            Get
                Return ResourceManager.GetString("messaggio", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MicrosoftSansSerif() As String
            Get
                Return ResourceManager.GetString("MicrosoftSansSerif", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Modifica() As String
            Get
                Return ResourceManager.GetString("Modifica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Nome() As String
            Get
                Return ResourceManager.GetString("Nome", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumPointTelPoint() As String
            Get
                Return ResourceManager.GetString("NumPointTelPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Nuovo() As String
            Get
                Return ResourceManager.GetString("Nuovo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OrdineFornitore() As String
            Get
                Return ResourceManager.GetString("OrdineFornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OrdineInseritoCorrettamente() As String
            Get
                Return ResourceManager.GetString("OrdineInseritoCorrettamente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OrdineNumero() As String
            Get
                Return ResourceManager.GetString("OrdineNumero", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Pagamento() As String
            Get
                Return ResourceManager.GetString("Pagamento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Prezzo() As String
            Get
                Return ResourceManager.GetString("Prezzo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProvPoint() As String
            Get
                Return ResourceManager.GetString("ProvPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Pulisceicampiepreparaperunnuovodocumento() As String
            Get
                Return ResourceManager.GetString("Pulisceicampiepreparaperunnuovodocumento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property QPointta() As String
            Get
                Return ResourceManager.GetString("QPointta", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Quantita() As String
            Get
                Return ResourceManager.GetString("Quantita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Salva() As String
            Get
                Return ResourceManager.GetString("Salva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stampa() As String
            Get
                Return ResourceManager.GetString("Stampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property StampasalvataPointPointPoint() As String
            Get
                Return ResourceManager.GetString("StampasalvataPointPointPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tab() As String
            Get
                Return ResourceManager.GetString("tab", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Trasporto() As String
            Get
                Return ResourceManager.GetString("Trasporto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UPointMPoint() As String
            Get
                Return ResourceManager.GetString("UPointMPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Validita() As String
            Get
                Return ResourceManager.GetString("Validita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Visualizzalastampaconidatiinseriti() As String
            Get
                Return ResourceManager.GetString("Visualizzalastampaconidatiinseriti", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
