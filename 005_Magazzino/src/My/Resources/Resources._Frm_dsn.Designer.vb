Namespace My.Resources

    '''<summary>
    '''  Classe di risorse fortemente tipizzata, per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _Frm_dsn

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._Frm_dsn", GetType(_Frm_dsn).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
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

        Friend Shared ReadOnly Property cmysqlbinwinmysqladminPointexe() As String
            Get
                Return ResourceManager.GetString("cmysqlbinwinmysqladminPointexe", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Confermaattivazione() As String
            Get
                Return ResourceManager.GetString("Confermaattivazione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Coninterfacciaguidata() As String
            Get
                Return ResourceManager.GetString("Coninterfacciaguidata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CProgrammiZalnorelGestioneMagazzinoMagazzinoPointaccdb() As String
            Get
                Return ResourceManager.GetString("CProgrammiZalnorelGestioneMagazzinoMagazzinoPointaccdb", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreaDSN() As String
            Get
                Return ResourceManager.GetString("CreaDSN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreazioneDSNeConnessioneDatabase() As String
            Get
                Return ResourceManager.GetString("CreazioneDSNeConnessioneDatabase", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreazioneDSNfallita() As String
            Get
                Return ResourceManager.GetString("CreazioneDSNfallita", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreazioneDSNriuscitaconsuccessoriavviareilprogramma() As String
            Get
                Return ResourceManager.GetString("CreazioneDSNriuscitaconsuccessoriavviareilprogramma", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Databasepredefinito() As String
            Get
                Return ResourceManager.GetString("Databasepredefinito", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DATABASEUgual() As String
            Get
                Return ResourceManager.GetString("DATABASEUgual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property dbq() As String
            Get
                Return ResourceManager.GetString("dbq", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DBQUgual() As String
            Get
                Return ResourceManager.GetString("DBQUgual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONUgual() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONUgual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Descrizione() As String
            Get
                Return ResourceManager.GetString("Descrizione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DSNdisistema() As String
            Get
                Return ResourceManager.GetString("DSNdisistema", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DSNUgual() As String
            Get
                Return ResourceManager.GetString("DSNUgual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HOMEEnd() As String
            Get
                Return ResourceManager.GetString("HOMEEnd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Magazzino() As String
            Get
                Return ResourceManager.GetString("Magazzino", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property magazzinoPointaccdb() As String
            Get
                Return ResourceManager.GetString("magazzinoPointaccdb", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MagazzinoUno() As String
            Get
                Return ResourceManager.GetString("MagazzinoUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MicrosoftAccessDriverPointaccdb() As String
            Get
                Return ResourceManager.GetString("MicrosoftAccessDriverPointaccdb", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Nomedeldriver() As String
            Get
                Return ResourceManager.GetString("Nomedeldriver", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NomedelDSNdacreare() As String
            Get
                Return ResourceManager.GetString("NomedelDSNdacreare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NomeUtente() As String
            Get
                Return ResourceManager.GetString("NomeUtente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ParametriDSN() As String
            Get
                Return ResourceManager.GetString("ParametriDSN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Password() As String
            Get
                Return ResourceManager.GetString("Password", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PercorsoDB() As String
            Get
                Return ResourceManager.GetString("PercorsoDB", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PictureBoxUnoPointImage() As String
            Get
                Return ResourceManager.GetString("PictureBoxUnoPointImage", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Pointaccdb() As String
            Get
                Return ResourceManager.GetString("Pointaccdb", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PosizioneY() As String
            Get
                Return ResourceManager.GetString("PosizioneY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PWDUgual() As String
            Get
                Return ResourceManager.GetString("PWDUgual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Serviziodatabsenonattivato() As String
            Get
                Return ResourceManager.GetString("Serviziodatabsenonattivato", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SoftwareODBCODBCPointINIMagazzinoUno() As String
            Get
                Return ResourceManager.GetString("SoftwareODBCODBCPointINIMagazzinoUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UIDUgual() As String
            Get
                Return ResourceManager.GetString("UIDUgual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property vbupDueZersettCinq() As String
            Get
                Return ResourceManager.GetString("vbupDueZersettCinq", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
