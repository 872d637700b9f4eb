Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_TrasferimentoGiacenze
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_TrasferimentoGiacenze", GetType(_FRM_TrasferimentoGiacenze).Assembly)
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
        
        Friend Shared ReadOnly Property Amagazzino() As String
            Get
                Return ResourceManager.GetString("Amagazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ANDRcodTipologiaUgual() As String
            Get
                Return ResourceManager.GetString("ANDRcodTipologiaUgual", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Articolo() As String
            Get
                Return ResourceManager.GetString("Articolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneinserireilmagazzinoodidestinazione() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserireilmagazzinoodidestinazione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneinserireilmagazzinoodipartenza() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserireilmagazzinoodipartenza", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneinserirevalorenumericoperiltrasferimentodiquantitAnellarticolo() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserirevalorenumericoperiltrasferimentodiquantitAnellarticolo",  _
                        resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneinserirevalorenumericougualeominorealladisponibilitAdiquestomagazzinoperiltrasferimentonellarticolo() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserirevalorenumericougualeominorealladisponibilitAdiquestomagazzinope"& _ 
                        "riltrasferimentonellarticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzionesistacercandoditrasferirelegiacenzenellostessomagazzino() As String
            Get
                Return ResourceManager.GetString("Attenzionesistacercandoditrasferirelegiacenzenellostessomagazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodTipologia() As String
            Get
                Return ResourceManager.GetString("CodTipologia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property COL_Effettiva() As String
            Get
                Return ResourceManager.GetString("COL_Effettiva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property COl_QTA() As String
            Get
                Return ResourceManager.GetString("COl_QTA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property COl_Rcodarticolo() As String
            Get
                Return ResourceManager.GetString("COl_Rcodarticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property COl_RcodTipologia() As String
            Get
                Return ResourceManager.GetString("COl_RcodTipologia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DaMagazzino() As String
            Get
                Return ResourceManager.GetString("DaMagazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Descrizione() As String
            Get
                Return ResourceManager.GetString("Descrizione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescTipologia() As String
            Get
                Return ResourceManager.GetString("DescTipologia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esci() As String
            Get
                Return ResourceManager.GetString("Esci", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FROMArticoliINNERJOINGiacenzeLEFTJOINTipologieONGiacenzePointRcodTipologiaUgual() As String
            Get
                Return ResourceManager.GetString("FROMArticoliINNERJOINGiacenzeLEFTJOINTipologieONGiacenzePointRcodTipologiaUgual",  _
                        resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Giacenza() As String
            Get
                Return ResourceManager.GetString("Giacenza", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GiacenzeDelMagazzinoDiPartenza() As String
            Get
                Return ResourceManager.GetString("GiacenzeDelMagazzinoDiPartenza", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property giacenzePointRcodMagazzinoUgual() As String
            Get
                Return ResourceManager.GetString("giacenzePointRcodMagazzinoUgual", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property orderbyarticoliPointdescrizione() As String
            Get
                Return ResourceManager.GetString("orderbyarticoliPointdescrizione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Quantita() As String
            Get
                Return ResourceManager.GetString("Quantita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Rcodarticolo() As String
            Get
                Return ResourceManager.GetString("Rcodarticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Salva() As String
            Get
                Return ResourceManager.GetString("Salva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Tipologia() As String
            Get
                Return ResourceManager.GetString("Tipologia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TipologiePointCodTipologiaONArticoliPointCodArticoloUgualGiacenzePointRcodArticoloWHERE() As String
            Get
                Return ResourceManager.GetString("TipologiePointCodTipologiaONArticoliPointCodArticoloUgualGiacenzePointRcodArticol"& _ 
                        "oWHERE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Trasferimentoeffettuatoconsuccesso() As String
            Get
                Return ResourceManager.GetString("Trasferimentoeffettuatoconsuccesso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TrasferimentoGiacenze() As String
            Get
                Return ResourceManager.GetString("TrasferimentoGiacenze", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
