<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_EsportazioneDati
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_EsportazioneDati))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.Anagrafiche = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.CMD_RIprendi = New System.Windows.Forms.Button
        Me.CMD_Sospendi = New System.Windows.Forms.Button
        Me.CMD_Ferma = New System.Windows.Forms.Button
        Me.CMD_DaDataUltimaModifica = New System.Windows.Forms.Button
        Me.CMD_DataCreazione = New System.Windows.Forms.Button
        Me.CHK_Agente = New System.Windows.Forms.CheckBox
        Me.CHK_Personale = New System.Windows.Forms.CheckBox
        Me.CHK_Vettore = New System.Windows.Forms.CheckBox
        Me.CHK_Mediatore = New System.Windows.Forms.CheckBox
        Me.CHK_FOrnitore = New System.Windows.Forms.CheckBox
        Me.CHK_Trasportatore = New System.Windows.Forms.CheckBox
        Me.CHK_Cliente = New System.Windows.Forms.CheckBox
        Me.CHK_EccedenzaPeso = New System.Windows.Forms.CheckBox
        Me.CHK_NazioniCorrieri = New System.Windows.Forms.CheckBox
        Me.CHK_SpesePagamCorrieri = New System.Windows.Forms.CheckBox
        Me.CHK_ListiniCorrieri = New System.Windows.Forms.CheckBox
        Me.CHK_PagamNazioniCorrieri = New System.Windows.Forms.CheckBox
        Me.CHK_AddebitoSpese = New System.Windows.Forms.CheckBox
        Me.CHK_ZoneCorrieri = New System.Windows.Forms.CheckBox
        Me.CHK_Categorie = New System.Windows.Forms.CheckBox
        Me.CHK_SuperCategorie = New System.Windows.Forms.CheckBox
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.CHK_Articoli = New System.Windows.Forms.CheckBox
        Me.CHK_banche = New System.Windows.Forms.CheckBox
        Me.CHK_SottoCategorie = New System.Windows.Forms.CheckBox
        Me.CHK_ScontiPromozioni = New System.Windows.Forms.CheckBox
        Me.CHK_ModalitaPagamento = New System.Windows.Forms.CheckBox
        Me.CHK_Magazzini = New System.Windows.Forms.CheckBox
        Me.CHK_Giacenze = New System.Windows.Forms.CheckBox
        Me.LBL_Stato = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.TXT_DaDataUltimaModifica = New System.Windows.Forms.TextBox
        Me.CHK_DataCreazione = New System.Windows.Forms.CheckBox
        Me.CHK_DaDataUltimaModifica = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TXT_DataCreazione = New System.Windows.Forms.TextBox
        Me.grp = New System.Windows.Forms.GroupBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.CHK_Immagini = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CHK_Impostazioni = New System.Windows.Forms.CheckBox
        Me.CHK_Tipologie = New System.Windows.Forms.CheckBox
        Me.CHK_paginaLavorazione = New System.Windows.Forms.CheckBox
        Me.CHK_Provincia = New System.Windows.Forms.CheckBox
        Me.CHK_Citta = New System.Windows.Forms.CheckBox
        Me.CHK_Nazioni = New System.Windows.Forms.CheckBox
        Me.TXT_Citta = New System.Windows.Forms.TextBox
        Me.TXT_Articoli = New System.Windows.Forms.TextBox
        Me.TXT_Banche = New System.Windows.Forms.TextBox
        Me.TXT_Giacenze = New System.Windows.Forms.TextBox
        Me.TXT_Impostazioni = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TXT_Nazioni = New System.Windows.Forms.TextBox
        Me.TXT_Provincia = New System.Windows.Forms.TextBox
        Me.TXT_ScontiPromozioni = New System.Windows.Forms.TextBox
        Me.TXT_ModalitaPagamenti = New System.Windows.Forms.TextBox
        Me.TXT_Immagini = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Worker = New System.ComponentModel.BackgroundWorker
        CType(Me.Anagrafiche, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.grp.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar1.Location = New System.Drawing.Point(0, 492)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Anagrafiche, Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(485, 24)
        Me.StatusBar1.TabIndex = 16
        '
        'Anagrafiche
        '
        Me.Anagrafiche.Name = "Anagrafiche"
        Me.Anagrafiche.Width = 200
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 263
        '
        'CMD_RIprendi
        '
        Me.CMD_RIprendi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HelpProvider1.SetHelpString(Me.CMD_RIprendi, "Riprende l'operazione sospesa")
        Me.CMD_RIprendi.Location = New System.Drawing.Point(172, 457)
        Me.CMD_RIprendi.Name = "CMD_RIprendi"
        Me.HelpProvider1.SetShowHelp(Me.CMD_RIprendi, True)
        Me.CMD_RIprendi.Size = New System.Drawing.Size(64, 24)
        Me.CMD_RIprendi.TabIndex = 40
        Me.CMD_RIprendi.Text = "Riprendi"
        Me.CMD_RIprendi.Visible = False
        '
        'CMD_Sospendi
        '
        Me.CMD_Sospendi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HelpProvider1.SetHelpString(Me.CMD_Sospendi, "sospende l'operazione in corso")
        Me.CMD_Sospendi.Location = New System.Drawing.Point(90, 457)
        Me.CMD_Sospendi.Name = "CMD_Sospendi"
        Me.HelpProvider1.SetShowHelp(Me.CMD_Sospendi, True)
        Me.CMD_Sospendi.Size = New System.Drawing.Size(64, 24)
        Me.CMD_Sospendi.TabIndex = 39
        Me.CMD_Sospendi.Text = "Sospendi"
        Me.CMD_Sospendi.Visible = False
        '
        'CMD_Ferma
        '
        Me.CMD_Ferma.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HelpProvider1.SetHelpString(Me.CMD_Ferma, "Ferma l'operazione in corso")
        Me.CMD_Ferma.Location = New System.Drawing.Point(2, 457)
        Me.CMD_Ferma.Name = "CMD_Ferma"
        Me.HelpProvider1.SetShowHelp(Me.CMD_Ferma, True)
        Me.CMD_Ferma.Size = New System.Drawing.Size(72, 24)
        Me.CMD_Ferma.TabIndex = 38
        Me.CMD_Ferma.Text = "Ferma"
        Me.CMD_Ferma.Visible = False
        '
        'CMD_DaDataUltimaModifica
        '
        Me.CMD_DaDataUltimaModifica.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_DaDataUltimaModifica.Enabled = False
        Me.CMD_DaDataUltimaModifica.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMD_DaDataUltimaModifica.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CMD_DaDataUltimaModifica, "visualizza il calendario per la selezione della data")
        Me.CMD_DaDataUltimaModifica.Location = New System.Drawing.Point(104, 40)
        Me.CMD_DaDataUltimaModifica.Name = "CMD_DaDataUltimaModifica"
        Me.HelpProvider1.SetShowHelp(Me.CMD_DaDataUltimaModifica, True)
        Me.CMD_DaDataUltimaModifica.Size = New System.Drawing.Size(24, 16)
        Me.CMD_DaDataUltimaModifica.TabIndex = 36
        Me.CMD_DaDataUltimaModifica.Text = "..."
        Me.CMD_DaDataUltimaModifica.UseVisualStyleBackColor = False
        '
        'CMD_DataCreazione
        '
        Me.CMD_DataCreazione.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_DataCreazione.Enabled = False
        Me.CMD_DataCreazione.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMD_DataCreazione.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CMD_DataCreazione, "visualizza il calendario per la selezione della data")
        Me.CMD_DataCreazione.Location = New System.Drawing.Point(104, 96)
        Me.CMD_DataCreazione.Name = "CMD_DataCreazione"
        Me.HelpProvider1.SetShowHelp(Me.CMD_DataCreazione, True)
        Me.CMD_DataCreazione.Size = New System.Drawing.Size(24, 16)
        Me.CMD_DataCreazione.TabIndex = 38
        Me.CMD_DataCreazione.Text = "..."
        Me.CMD_DataCreazione.UseVisualStyleBackColor = False
        '
        'CHK_Agente
        '
        Me.CHK_Agente.AutoSize = True
        Me.CHK_Agente.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_Agente, "selezionando questa opzione, questo utente verra visualizzato nella lista degli A" & _
                "genti e verra trattato come un Agente")
        Me.CHK_Agente.Location = New System.Drawing.Point(8, 88)
        Me.CHK_Agente.Name = "CHK_Agente"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Agente, True)
        Me.CHK_Agente.Size = New System.Drawing.Size(60, 17)
        Me.CHK_Agente.TabIndex = 49
        Me.CHK_Agente.Text = "Agente"
        '
        'CHK_Personale
        '
        Me.CHK_Personale.AutoSize = True
        Me.CHK_Personale.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_Personale, "selezionando questa opzione, questo utente verra visualizzato nella lista del per" & _
                "sonale  e verra trattato come personale")
        Me.CHK_Personale.Location = New System.Drawing.Point(8, 158)
        Me.CHK_Personale.Name = "CHK_Personale"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Personale, True)
        Me.CHK_Personale.Size = New System.Drawing.Size(73, 17)
        Me.CHK_Personale.TabIndex = 48
        Me.CHK_Personale.Text = "Personale"
        '
        'CHK_Vettore
        '
        Me.CHK_Vettore.AutoSize = True
        Me.CHK_Vettore.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_Vettore, "selezionando questa opzione, questo utente verra visualizzato nella lista dei vet" & _
                "tori e verra trattato come un vettore")
        Me.CHK_Vettore.Location = New System.Drawing.Point(8, 136)
        Me.CHK_Vettore.Name = "CHK_Vettore"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Vettore, True)
        Me.CHK_Vettore.Size = New System.Drawing.Size(60, 17)
        Me.CHK_Vettore.TabIndex = 47
        Me.CHK_Vettore.Text = "Vettore"
        '
        'CHK_Mediatore
        '
        Me.CHK_Mediatore.AutoSize = True
        Me.CHK_Mediatore.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_Mediatore, "selezionando questa opzione, questo utente verra visualizzato nella lista dei med" & _
                "iatori e verra trattato come mediatore")
        Me.CHK_Mediatore.Location = New System.Drawing.Point(8, 112)
        Me.CHK_Mediatore.Name = "CHK_Mediatore"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Mediatore, True)
        Me.CHK_Mediatore.Size = New System.Drawing.Size(73, 17)
        Me.CHK_Mediatore.TabIndex = 46
        Me.CHK_Mediatore.Text = "Mediatore"
        '
        'CHK_FOrnitore
        '
        Me.CHK_FOrnitore.AutoSize = True
        Me.CHK_FOrnitore.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_FOrnitore, "selezionando questa opzione, questo utente verra visualizzato nella lista dei for" & _
                "ntori e verra trattato come un fornitore")
        Me.CHK_FOrnitore.Location = New System.Drawing.Point(8, 40)
        Me.CHK_FOrnitore.Name = "CHK_FOrnitore"
        Me.HelpProvider1.SetShowHelp(Me.CHK_FOrnitore, True)
        Me.CHK_FOrnitore.Size = New System.Drawing.Size(67, 17)
        Me.CHK_FOrnitore.TabIndex = 45
        Me.CHK_FOrnitore.Text = "Fornitore"
        '
        'CHK_Trasportatore
        '
        Me.CHK_Trasportatore.AutoSize = True
        Me.CHK_Trasportatore.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_Trasportatore, "selezionando questa opzione, questo utente verra visualizzato nella lista dei tra" & _
                "sportatorii e verra trattato come un trasportatore")
        Me.CHK_Trasportatore.Location = New System.Drawing.Point(8, 64)
        Me.CHK_Trasportatore.Name = "CHK_Trasportatore"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Trasportatore, True)
        Me.CHK_Trasportatore.Size = New System.Drawing.Size(89, 17)
        Me.CHK_Trasportatore.TabIndex = 44
        Me.CHK_Trasportatore.Text = "Trasportatore"
        '
        'CHK_Cliente
        '
        Me.CHK_Cliente.AutoSize = True
        Me.CHK_Cliente.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_Cliente, "selezionando questa opzione, questo utente verra visualizzato nella lista dei cli" & _
                "enti e verra trattato come un cliente")
        Me.CHK_Cliente.Location = New System.Drawing.Point(8, 16)
        Me.CHK_Cliente.Name = "CHK_Cliente"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Cliente, True)
        Me.CHK_Cliente.Size = New System.Drawing.Size(58, 17)
        Me.CHK_Cliente.TabIndex = 43
        Me.CHK_Cliente.Text = "Cliente"
        '
        'CHK_EccedenzaPeso
        '
        Me.CHK_EccedenzaPeso.AutoSize = True
        Me.CHK_EccedenzaPeso.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_EccedenzaPeso, "selezionando questa opzione, questo utente verra visualizzato nella lista del per" & _
                "sonale  e verra trattato come personale")
        Me.CHK_EccedenzaPeso.Location = New System.Drawing.Point(8, 112)
        Me.CHK_EccedenzaPeso.Name = "CHK_EccedenzaPeso"
        Me.HelpProvider1.SetShowHelp(Me.CHK_EccedenzaPeso, True)
        Me.CHK_EccedenzaPeso.Size = New System.Drawing.Size(105, 17)
        Me.CHK_EccedenzaPeso.TabIndex = 48
        Me.CHK_EccedenzaPeso.Text = "eccedenza peso"
        '
        'CHK_NazioniCorrieri
        '
        Me.CHK_NazioniCorrieri.AutoSize = True
        Me.CHK_NazioniCorrieri.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_NazioniCorrieri, "selezionando questa opzione, questo utente verra visualizzato nella lista dei med" & _
                "iatori e verra trattato come mediatore")
        Me.CHK_NazioniCorrieri.Location = New System.Drawing.Point(8, 162)
        Me.CHK_NazioniCorrieri.Name = "CHK_NazioniCorrieri"
        Me.HelpProvider1.SetShowHelp(Me.CHK_NazioniCorrieri, True)
        Me.CHK_NazioniCorrieri.Size = New System.Drawing.Size(95, 17)
        Me.CHK_NazioniCorrieri.TabIndex = 46
        Me.CHK_NazioniCorrieri.Text = "Nazioni corrieri"
        '
        'CHK_SpesePagamCorrieri
        '
        Me.CHK_SpesePagamCorrieri.AutoSize = True
        Me.CHK_SpesePagamCorrieri.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_SpesePagamCorrieri, "selezionando questa opzione, questo utente verra visualizzato nella lista degli A" & _
                "genti e verra trattato come un Agente")
        Me.CHK_SpesePagamCorrieri.Location = New System.Drawing.Point(8, 135)
        Me.CHK_SpesePagamCorrieri.Name = "CHK_SpesePagamCorrieri"
        Me.HelpProvider1.SetShowHelp(Me.CHK_SpesePagamCorrieri, True)
        Me.CHK_SpesePagamCorrieri.Size = New System.Drawing.Size(126, 17)
        Me.CHK_SpesePagamCorrieri.TabIndex = 49
        Me.CHK_SpesePagamCorrieri.Text = "Spese pagam Corrieri"
        '
        'CHK_ListiniCorrieri
        '
        Me.CHK_ListiniCorrieri.AutoSize = True
        Me.CHK_ListiniCorrieri.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_ListiniCorrieri, "selezionando questa opzione, questo utente verra visualizzato nella lista dei for" & _
                "ntori e verra trattato come un fornitore")
        Me.CHK_ListiniCorrieri.Location = New System.Drawing.Point(8, 40)
        Me.CHK_ListiniCorrieri.Name = "CHK_ListiniCorrieri"
        Me.HelpProvider1.SetShowHelp(Me.CHK_ListiniCorrieri, True)
        Me.CHK_ListiniCorrieri.Size = New System.Drawing.Size(86, 17)
        Me.CHK_ListiniCorrieri.TabIndex = 45
        Me.CHK_ListiniCorrieri.Text = "Listini corrieri"
        '
        'CHK_PagamNazioniCorrieri
        '
        Me.CHK_PagamNazioniCorrieri.AutoSize = True
        Me.CHK_PagamNazioniCorrieri.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_PagamNazioniCorrieri, "selezionando questa opzione, questo utente verra visualizzato nella lista dei tra" & _
                "sportatorii e verra trattato come un trasportatore")
        Me.CHK_PagamNazioniCorrieri.Location = New System.Drawing.Point(8, 64)
        Me.CHK_PagamNazioniCorrieri.Name = "CHK_PagamNazioniCorrieri"
        Me.HelpProvider1.SetShowHelp(Me.CHK_PagamNazioniCorrieri, True)
        Me.CHK_PagamNazioniCorrieri.Size = New System.Drawing.Size(126, 17)
        Me.CHK_PagamNazioniCorrieri.TabIndex = 44
        Me.CHK_PagamNazioniCorrieri.Text = "Paga. Nazioni corrieri"
        '
        'CHK_AddebitoSpese
        '
        Me.CHK_AddebitoSpese.AutoSize = True
        Me.CHK_AddebitoSpese.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_AddebitoSpese, "selezionando questa opzione, questo utente verra visualizzato nella lista dei cli" & _
                "enti e verra trattato come un cliente")
        Me.CHK_AddebitoSpese.Location = New System.Drawing.Point(8, 16)
        Me.CHK_AddebitoSpese.Name = "CHK_AddebitoSpese"
        Me.HelpProvider1.SetShowHelp(Me.CHK_AddebitoSpese, True)
        Me.CHK_AddebitoSpese.Size = New System.Drawing.Size(99, 17)
        Me.CHK_AddebitoSpese.TabIndex = 43
        Me.CHK_AddebitoSpese.Text = "Addebito spese"
        '
        'CHK_ZoneCorrieri
        '
        Me.CHK_ZoneCorrieri.AutoSize = True
        Me.CHK_ZoneCorrieri.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_ZoneCorrieri, "selezionando questa opzione, questo utente verra visualizzato nella lista dei for" & _
                "ntori e verra trattato come un fornitore")
        Me.CHK_ZoneCorrieri.Location = New System.Drawing.Point(8, 88)
        Me.CHK_ZoneCorrieri.Name = "CHK_ZoneCorrieri"
        Me.HelpProvider1.SetShowHelp(Me.CHK_ZoneCorrieri, True)
        Me.CHK_ZoneCorrieri.Size = New System.Drawing.Size(86, 17)
        Me.CHK_ZoneCorrieri.TabIndex = 50
        Me.CHK_ZoneCorrieri.Text = "Zone Corrieri"
        '
        'CHK_Categorie
        '
        Me.CHK_Categorie.AutoSize = True
        Me.CHK_Categorie.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_Categorie, "selezionando questa opzione, questo utente verra visualizzato nella lista dei cli" & _
                "enti e verra trattato come un cliente")
        Me.CHK_Categorie.Location = New System.Drawing.Point(6, 36)
        Me.CHK_Categorie.Name = "CHK_Categorie"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Categorie, True)
        Me.CHK_Categorie.Size = New System.Drawing.Size(71, 17)
        Me.CHK_Categorie.TabIndex = 43
        Me.CHK_Categorie.Text = "Categorie"
        '
        'CHK_SuperCategorie
        '
        Me.CHK_SuperCategorie.AutoSize = True
        Me.CHK_SuperCategorie.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_SuperCategorie, "selezionando questa opzione, questo utente verra visualizzato nella lista dei cli" & _
                "enti e verra trattato come un cliente")
        Me.CHK_SuperCategorie.Location = New System.Drawing.Point(6, 16)
        Me.CHK_SuperCategorie.Name = "CHK_SuperCategorie"
        Me.HelpProvider1.SetShowHelp(Me.CHK_SuperCategorie, True)
        Me.CHK_SuperCategorie.Size = New System.Drawing.Size(99, 17)
        Me.CHK_SuperCategorie.TabIndex = 44
        Me.CHK_SuperCategorie.Text = "SuperCategorie"
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton6, Me.ToolBarButton3})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(485, 42)
        Me.ToolBar1.TabIndex = 17
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 10
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Esporta"
        Me.ToolBarButton6.Text = "Esporta"
        Me.ToolBarButton6.ToolTipText = "Esporta gli elementi selezionati"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 2
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Tag = "Esc"
        Me.ToolBarButton3.Text = "Esc"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        Me.ImageList1.Images.SetKeyName(5, "")
        Me.ImageList1.Images.SetKeyName(6, "")
        Me.ImageList1.Images.SetKeyName(7, "")
        Me.ImageList1.Images.SetKeyName(8, "")
        Me.ImageList1.Images.SetKeyName(9, "")
        Me.ImageList1.Images.SetKeyName(10, "")
        '
        'CHK_Articoli
        '
        Me.CHK_Articoli.AutoSize = True
        Me.CHK_Articoli.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Articoli.Location = New System.Drawing.Point(24, 48)
        Me.CHK_Articoli.Name = "CHK_Articoli"
        Me.CHK_Articoli.Size = New System.Drawing.Size(57, 17)
        Me.CHK_Articoli.TabIndex = 18
        Me.CHK_Articoli.Text = "Articoli"
        '
        'CHK_banche
        '
        Me.CHK_banche.AutoSize = True
        Me.CHK_banche.ForeColor = System.Drawing.Color.Navy
        Me.CHK_banche.Location = New System.Drawing.Point(24, 72)
        Me.CHK_banche.Name = "CHK_banche"
        Me.CHK_banche.Size = New System.Drawing.Size(63, 17)
        Me.CHK_banche.TabIndex = 20
        Me.CHK_banche.Text = "Banche"
        '
        'CHK_SottoCategorie
        '
        Me.CHK_SottoCategorie.AutoSize = True
        Me.CHK_SottoCategorie.ForeColor = System.Drawing.Color.Navy
        Me.CHK_SottoCategorie.Location = New System.Drawing.Point(6, 60)
        Me.CHK_SottoCategorie.Name = "CHK_SottoCategorie"
        Me.CHK_SottoCategorie.Size = New System.Drawing.Size(99, 17)
        Me.CHK_SottoCategorie.TabIndex = 25
        Me.CHK_SottoCategorie.Text = "Sotto Categorie"
        '
        'CHK_ScontiPromozioni
        '
        Me.CHK_ScontiPromozioni.AutoSize = True
        Me.CHK_ScontiPromozioni.ForeColor = System.Drawing.Color.Navy
        Me.CHK_ScontiPromozioni.Location = New System.Drawing.Point(152, 48)
        Me.CHK_ScontiPromozioni.Name = "CHK_ScontiPromozioni"
        Me.CHK_ScontiPromozioni.Size = New System.Drawing.Size(118, 17)
        Me.CHK_ScontiPromozioni.TabIndex = 24
        Me.CHK_ScontiPromozioni.Text = "Sconti e promozioni"
        '
        'CHK_ModalitaPagamento
        '
        Me.CHK_ModalitaPagamento.AutoSize = True
        Me.CHK_ModalitaPagamento.ForeColor = System.Drawing.Color.Navy
        Me.CHK_ModalitaPagamento.Location = New System.Drawing.Point(152, 72)
        Me.CHK_ModalitaPagamento.Name = "CHK_ModalitaPagamento"
        Me.CHK_ModalitaPagamento.Size = New System.Drawing.Size(123, 17)
        Me.CHK_ModalitaPagamento.TabIndex = 34
        Me.CHK_ModalitaPagamento.Text = "Modalita Pagamento"
        '
        'CHK_Magazzini
        '
        Me.CHK_Magazzini.AutoSize = True
        Me.CHK_Magazzini.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Magazzini.Location = New System.Drawing.Point(6, 84)
        Me.CHK_Magazzini.Name = "CHK_Magazzini"
        Me.CHK_Magazzini.Size = New System.Drawing.Size(73, 17)
        Me.CHK_Magazzini.TabIndex = 32
        Me.CHK_Magazzini.Text = "Magazzini"
        '
        'CHK_Giacenze
        '
        Me.CHK_Giacenze.AutoSize = True
        Me.CHK_Giacenze.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Giacenze.Location = New System.Drawing.Point(24, 92)
        Me.CHK_Giacenze.Name = "CHK_Giacenze"
        Me.CHK_Giacenze.Size = New System.Drawing.Size(71, 17)
        Me.CHK_Giacenze.TabIndex = 30
        Me.CHK_Giacenze.Text = "Giacenze"
        '
        'LBL_Stato
        '
        Me.LBL_Stato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Stato.ForeColor = System.Drawing.Color.Navy
        Me.LBL_Stato.Location = New System.Drawing.Point(0, 391)
        Me.LBL_Stato.Name = "LBL_Stato"
        Me.LBL_Stato.Size = New System.Drawing.Size(448, 24)
        Me.LBL_Stato.TabIndex = 37
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 433)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(240, 16)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 36
        '
        'TXT_DaDataUltimaModifica
        '
        Me.TXT_DaDataUltimaModifica.Enabled = False
        Me.TXT_DaDataUltimaModifica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_DaDataUltimaModifica.Location = New System.Drawing.Point(24, 40)
        Me.TXT_DaDataUltimaModifica.Name = "TXT_DaDataUltimaModifica"
        Me.TXT_DaDataUltimaModifica.Size = New System.Drawing.Size(80, 20)
        Me.TXT_DaDataUltimaModifica.TabIndex = 35
        '
        'CHK_DataCreazione
        '
        Me.CHK_DataCreazione.ForeColor = System.Drawing.Color.Navy
        Me.CHK_DataCreazione.Location = New System.Drawing.Point(8, 72)
        Me.CHK_DataCreazione.Name = "CHK_DataCreazione"
        Me.CHK_DataCreazione.Size = New System.Drawing.Size(120, 24)
        Me.CHK_DataCreazione.TabIndex = 33
        Me.CHK_DataCreazione.Text = "Da Data Creazione"
        '
        'CHK_DaDataUltimaModifica
        '
        Me.CHK_DaDataUltimaModifica.ForeColor = System.Drawing.Color.Navy
        Me.CHK_DaDataUltimaModifica.Location = New System.Drawing.Point(8, 16)
        Me.CHK_DaDataUltimaModifica.Name = "CHK_DaDataUltimaModifica"
        Me.CHK_DaDataUltimaModifica.Size = New System.Drawing.Size(144, 24)
        Me.CHK_DaDataUltimaModifica.TabIndex = 26
        Me.CHK_DaDataUltimaModifica.Text = "Da Data ultima Modifica"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TXT_DataCreazione)
        Me.GroupBox1.Controls.Add(Me.CMD_DataCreazione)
        Me.GroupBox1.Controls.Add(Me.TXT_DaDataUltimaModifica)
        Me.GroupBox1.Controls.Add(Me.CMD_DaDataUltimaModifica)
        Me.GroupBox1.Controls.Add(Me.CHK_DataCreazione)
        Me.GroupBox1.Controls.Add(Me.CHK_DaDataUltimaModifica)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(296, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 128)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Avanzate"
        '
        'TXT_DataCreazione
        '
        Me.TXT_DataCreazione.Enabled = False
        Me.TXT_DataCreazione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_DataCreazione.Location = New System.Drawing.Point(24, 96)
        Me.TXT_DataCreazione.Name = "TXT_DataCreazione"
        Me.TXT_DataCreazione.Size = New System.Drawing.Size(80, 20)
        Me.TXT_DataCreazione.TabIndex = 37
        '
        'grp
        '
        Me.grp.Controls.Add(Me.TextBox12)
        Me.grp.Controls.Add(Me.CHK_Personale)
        Me.grp.Controls.Add(Me.CHK_Mediatore)
        Me.grp.Controls.Add(Me.CHK_Vettore)
        Me.grp.Controls.Add(Me.CHK_Agente)
        Me.grp.Controls.Add(Me.CHK_FOrnitore)
        Me.grp.Controls.Add(Me.CHK_Trasportatore)
        Me.grp.Controls.Add(Me.CHK_Cliente)
        Me.grp.ForeColor = System.Drawing.Color.Navy
        Me.grp.Location = New System.Drawing.Point(24, 206)
        Me.grp.Name = "grp"
        Me.grp.Size = New System.Drawing.Size(130, 182)
        Me.grp.TabIndex = 50
        Me.grp.TabStop = False
        Me.grp.Text = "Anagrafiche"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.CausesValidation = False
        Me.TextBox12.Enabled = False
        Me.TextBox12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox12.Location = New System.Drawing.Point(69, 0)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(40, 13)
        Me.TextBox12.TabIndex = 69
        '
        'CHK_Immagini
        '
        Me.CHK_Immagini.AutoSize = True
        Me.CHK_Immagini.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Immagini.Location = New System.Drawing.Point(152, 92)
        Me.CHK_Immagini.Name = "CHK_Immagini"
        Me.CHK_Immagini.Size = New System.Drawing.Size(67, 17)
        Me.CHK_Immagini.TabIndex = 51
        Me.CHK_Immagini.Text = "Immagini"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CHK_ZoneCorrieri)
        Me.GroupBox2.Controls.Add(Me.CHK_EccedenzaPeso)
        Me.GroupBox2.Controls.Add(Me.CHK_NazioniCorrieri)
        Me.GroupBox2.Controls.Add(Me.CHK_SpesePagamCorrieri)
        Me.GroupBox2.Controls.Add(Me.CHK_ListiniCorrieri)
        Me.GroupBox2.Controls.Add(Me.CHK_PagamNazioniCorrieri)
        Me.GroupBox2.Controls.Add(Me.CHK_AddebitoSpese)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox2.Location = New System.Drawing.Point(324, 176)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(144, 195)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Trasporti"
        Me.GroupBox2.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox13)
        Me.GroupBox3.Controls.Add(Me.CheckBox7)
        Me.GroupBox3.Controls.Add(Me.CheckBox6)
        Me.GroupBox3.Controls.Add(Me.CHK_SuperCategorie)
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.CHK_Categorie)
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.CHK_SottoCategorie)
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.CHK_Magazzini)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(172, 206)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(130, 182)
        Me.GroupBox3.TabIndex = 51
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Reparti"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.CausesValidation = False
        Me.TextBox13.Enabled = False
        Me.TextBox13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox13.Location = New System.Drawing.Point(78, 86)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(40, 13)
        Me.TextBox13.TabIndex = 70
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.ForeColor = System.Drawing.Color.Navy
        Me.CheckBox7.Location = New System.Drawing.Point(160, 59)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox7.TabIndex = 50
        Me.CheckBox7.Text = "Zone Corrieri"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.ForeColor = System.Drawing.Color.Navy
        Me.CheckBox6.Location = New System.Drawing.Point(160, 83)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(105, 17)
        Me.CheckBox6.TabIndex = 48
        Me.CheckBox6.Text = "eccedenza peso"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.ForeColor = System.Drawing.Color.Navy
        Me.CheckBox5.Location = New System.Drawing.Point(160, 133)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(95, 17)
        Me.CheckBox5.TabIndex = 46
        Me.CheckBox5.Text = "Nazioni corrieri"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.ForeColor = System.Drawing.Color.Navy
        Me.CheckBox4.Location = New System.Drawing.Point(160, 106)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox4.TabIndex = 49
        Me.CheckBox4.Text = "Spese pagam Corrieri"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.ForeColor = System.Drawing.Color.Navy
        Me.CheckBox3.Location = New System.Drawing.Point(160, 11)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox3.TabIndex = 45
        Me.CheckBox3.Text = "Listini corrieri"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.ForeColor = System.Drawing.Color.Navy
        Me.CheckBox2.Location = New System.Drawing.Point(160, 35)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox2.TabIndex = 44
        Me.CheckBox2.Text = "Paga. Nazioni corrieri"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ForeColor = System.Drawing.Color.Navy
        Me.CheckBox1.Location = New System.Drawing.Point(160, -13)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox1.TabIndex = 43
        Me.CheckBox1.Text = "Addebito spese"
        '
        'CHK_Impostazioni
        '
        Me.CHK_Impostazioni.AutoSize = True
        Me.CHK_Impostazioni.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Impostazioni.Location = New System.Drawing.Point(24, 116)
        Me.CHK_Impostazioni.Name = "CHK_Impostazioni"
        Me.CHK_Impostazioni.Size = New System.Drawing.Size(84, 17)
        Me.CHK_Impostazioni.TabIndex = 53
        Me.CHK_Impostazioni.Text = "Impostazioni"
        '
        'CHK_Tipologie
        '
        Me.CHK_Tipologie.AutoSize = True
        Me.CHK_Tipologie.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Tipologie.Location = New System.Drawing.Point(152, 114)
        Me.CHK_Tipologie.Name = "CHK_Tipologie"
        Me.CHK_Tipologie.Size = New System.Drawing.Size(69, 17)
        Me.CHK_Tipologie.TabIndex = 54
        Me.CHK_Tipologie.Text = "Tipologie"
        '
        'CHK_paginaLavorazione
        '
        Me.CHK_paginaLavorazione.ForeColor = System.Drawing.Color.Navy
        Me.CHK_paginaLavorazione.Location = New System.Drawing.Point(280, 425)
        Me.CHK_paginaLavorazione.Name = "CHK_paginaLavorazione"
        Me.CHK_paginaLavorazione.Size = New System.Drawing.Size(168, 43)
        Me.CHK_paginaLavorazione.TabIndex = 39
        Me.CHK_paginaLavorazione.Text = "Visualizza pagina in lavorazione durante la fase di esportazione"
        '
        'CHK_Provincia
        '
        Me.CHK_Provincia.AutoSize = True
        Me.CHK_Provincia.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Provincia.Location = New System.Drawing.Point(24, 162)
        Me.CHK_Provincia.Name = "CHK_Provincia"
        Me.CHK_Provincia.Size = New System.Drawing.Size(70, 17)
        Me.CHK_Provincia.TabIndex = 57
        Me.CHK_Provincia.Text = "Provincia"
        '
        'CHK_Citta
        '
        Me.CHK_Citta.AutoSize = True
        Me.CHK_Citta.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Citta.Location = New System.Drawing.Point(24, 185)
        Me.CHK_Citta.Name = "CHK_Citta"
        Me.CHK_Citta.Size = New System.Drawing.Size(47, 17)
        Me.CHK_Citta.TabIndex = 56
        Me.CHK_Citta.Text = "Citta"
        '
        'CHK_Nazioni
        '
        Me.CHK_Nazioni.AutoSize = True
        Me.CHK_Nazioni.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Nazioni.Location = New System.Drawing.Point(24, 138)
        Me.CHK_Nazioni.Name = "CHK_Nazioni"
        Me.CHK_Nazioni.Size = New System.Drawing.Size(61, 17)
        Me.CHK_Nazioni.TabIndex = 55
        Me.CHK_Nazioni.Text = "Nazioni"
        Me.CHK_Nazioni.Visible = False
        '
        'TXT_Citta
        '
        Me.TXT_Citta.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Citta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TXT_Citta.CausesValidation = False
        Me.TXT_Citta.Enabled = False
        Me.TXT_Citta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Citta.Location = New System.Drawing.Point(90, 185)
        Me.TXT_Citta.Name = "TXT_Citta"
        Me.TXT_Citta.Size = New System.Drawing.Size(40, 13)
        Me.TXT_Citta.TabIndex = 39
        '
        'TXT_Articoli
        '
        Me.TXT_Articoli.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Articoli.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TXT_Articoli.CausesValidation = False
        Me.TXT_Articoli.Enabled = False
        Me.TXT_Articoli.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Articoli.Location = New System.Drawing.Point(90, 49)
        Me.TXT_Articoli.Name = "TXT_Articoli"
        Me.TXT_Articoli.Size = New System.Drawing.Size(40, 13)
        Me.TXT_Articoli.TabIndex = 58
        '
        'TXT_Banche
        '
        Me.TXT_Banche.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Banche.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TXT_Banche.CausesValidation = False
        Me.TXT_Banche.Enabled = False
        Me.TXT_Banche.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Banche.Location = New System.Drawing.Point(93, 76)
        Me.TXT_Banche.Name = "TXT_Banche"
        Me.TXT_Banche.Size = New System.Drawing.Size(40, 13)
        Me.TXT_Banche.TabIndex = 59
        '
        'TXT_Giacenze
        '
        Me.TXT_Giacenze.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Giacenze.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TXT_Giacenze.CausesValidation = False
        Me.TXT_Giacenze.Enabled = False
        Me.TXT_Giacenze.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Giacenze.Location = New System.Drawing.Point(101, 95)
        Me.TXT_Giacenze.Name = "TXT_Giacenze"
        Me.TXT_Giacenze.Size = New System.Drawing.Size(40, 13)
        Me.TXT_Giacenze.TabIndex = 60
        '
        'TXT_Impostazioni
        '
        Me.TXT_Impostazioni.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Impostazioni.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TXT_Impostazioni.CausesValidation = False
        Me.TXT_Impostazioni.Enabled = False
        Me.TXT_Impostazioni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Impostazioni.Location = New System.Drawing.Point(106, 116)
        Me.TXT_Impostazioni.Name = "TXT_Impostazioni"
        Me.TXT_Impostazioni.Size = New System.Drawing.Size(40, 13)
        Me.TXT_Impostazioni.TabIndex = 61
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.CausesValidation = False
        Me.TextBox5.Enabled = False
        Me.TextBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox5.Location = New System.Drawing.Point(106, 139)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(40, 13)
        Me.TextBox5.TabIndex = 62
        '
        'TXT_Nazioni
        '
        Me.TXT_Nazioni.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Nazioni.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TXT_Nazioni.CausesValidation = False
        Me.TXT_Nazioni.Enabled = False
        Me.TXT_Nazioni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Nazioni.Location = New System.Drawing.Point(101, 138)
        Me.TXT_Nazioni.Name = "TXT_Nazioni"
        Me.TXT_Nazioni.Size = New System.Drawing.Size(40, 13)
        Me.TXT_Nazioni.TabIndex = 63
        '
        'TXT_Provincia
        '
        Me.TXT_Provincia.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Provincia.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TXT_Provincia.CausesValidation = False
        Me.TXT_Provincia.Enabled = False
        Me.TXT_Provincia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Provincia.Location = New System.Drawing.Point(106, 162)
        Me.TXT_Provincia.Name = "TXT_Provincia"
        Me.TXT_Provincia.Size = New System.Drawing.Size(40, 13)
        Me.TXT_Provincia.TabIndex = 64
        '
        'TXT_ScontiPromozioni
        '
        Me.TXT_ScontiPromozioni.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_ScontiPromozioni.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TXT_ScontiPromozioni.CausesValidation = False
        Me.TXT_ScontiPromozioni.Enabled = False
        Me.TXT_ScontiPromozioni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_ScontiPromozioni.Location = New System.Drawing.Point(262, 49)
        Me.TXT_ScontiPromozioni.Name = "TXT_ScontiPromozioni"
        Me.TXT_ScontiPromozioni.Size = New System.Drawing.Size(40, 13)
        Me.TXT_ScontiPromozioni.TabIndex = 65
        '
        'TXT_ModalitaPagamenti
        '
        Me.TXT_ModalitaPagamenti.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_ModalitaPagamenti.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TXT_ModalitaPagamenti.CausesValidation = False
        Me.TXT_ModalitaPagamenti.Enabled = False
        Me.TXT_ModalitaPagamenti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_ModalitaPagamenti.Location = New System.Drawing.Point(262, 72)
        Me.TXT_ModalitaPagamenti.Name = "TXT_ModalitaPagamenti"
        Me.TXT_ModalitaPagamenti.Size = New System.Drawing.Size(40, 13)
        Me.TXT_ModalitaPagamenti.TabIndex = 66
        '
        'TXT_Immagini
        '
        Me.TXT_Immagini.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Immagini.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TXT_Immagini.CausesValidation = False
        Me.TXT_Immagini.Enabled = False
        Me.TXT_Immagini.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Immagini.Location = New System.Drawing.Point(262, 93)
        Me.TXT_Immagini.Name = "TXT_Immagini"
        Me.TXT_Immagini.Size = New System.Drawing.Size(40, 13)
        Me.TXT_Immagini.TabIndex = 67
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.CausesValidation = False
        Me.TextBox11.Enabled = False
        Me.TextBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox11.Location = New System.Drawing.Point(250, 115)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(40, 13)
        Me.TextBox11.TabIndex = 68
        '
        'Worker
        '
        Me.Worker.WorkerReportsProgress = True
        Me.Worker.WorkerSupportsCancellation = True
        '
        'FRM_EsportazioneDati
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(485, 516)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TXT_Immagini)
        Me.Controls.Add(Me.TXT_ModalitaPagamenti)
        Me.Controls.Add(Me.TXT_ScontiPromozioni)
        Me.Controls.Add(Me.TXT_Provincia)
        Me.Controls.Add(Me.TXT_Nazioni)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TXT_Impostazioni)
        Me.Controls.Add(Me.TXT_Giacenze)
        Me.Controls.Add(Me.TXT_Banche)
        Me.Controls.Add(Me.TXT_Articoli)
        Me.Controls.Add(Me.TXT_Citta)
        Me.Controls.Add(Me.CHK_Provincia)
        Me.Controls.Add(Me.CHK_Citta)
        Me.Controls.Add(Me.CHK_Nazioni)
        Me.Controls.Add(Me.CHK_paginaLavorazione)
        Me.Controls.Add(Me.CHK_Tipologie)
        Me.Controls.Add(Me.CHK_Impostazioni)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.CHK_Immagini)
        Me.Controls.Add(Me.grp)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CMD_RIprendi)
        Me.Controls.Add(Me.CMD_Sospendi)
        Me.Controls.Add(Me.CMD_Ferma)
        Me.Controls.Add(Me.LBL_Stato)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.CHK_ModalitaPagamento)
        Me.Controls.Add(Me.CHK_Giacenze)
        Me.Controls.Add(Me.CHK_ScontiPromozioni)
        Me.Controls.Add(Me.CHK_banche)
        Me.Controls.Add(Me.CHK_Articoli)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_EsportazioneDati"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EsportazioneDati"
        CType(Me.Anagrafiche, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grp.ResumeLayout(False)
        Me.grp.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents CMD_RIprendi As System.Windows.Forms.Button
    Friend WithEvents CMD_Sospendi As System.Windows.Forms.Button
    Friend WithEvents CMD_Ferma As System.Windows.Forms.Button
    Friend WithEvents LBL_Stato As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents CHK_TipoAuto As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_NumPorte As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_NumCilindri As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_News As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Modelli As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Marche As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_ImpostazioniDitta As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Auto As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_TipoCarrozzeria As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_TipoCarburante As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_TipoCambio As System.Windows.Forms.CheckBox
    Friend WithEvents CMD_Aggiornamento As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TXT_Aggiornamento As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Citta As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Articoli As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Banche As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Giacenze As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Impostazioni As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Nazioni As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Provincia As System.Windows.Forms.TextBox
    Friend WithEvents TXT_ScontiPromozioni As System.Windows.Forms.TextBox
    Friend WithEvents TXT_ModalitaPagamenti As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Immagini As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents Anagrafiche As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents CHK_Articoli As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_banche As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_SottoCategorie As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_ScontiPromozioni As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_ModalitaPagamento As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Magazzini As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Giacenze As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TXT_DaDataUltimaModifica As System.Windows.Forms.TextBox
    Friend WithEvents CMD_DaDataUltimaModifica As System.Windows.Forms.Button
    Friend WithEvents CHK_DataCreazione As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_DaDataUltimaModifica As System.Windows.Forms.CheckBox
    Friend WithEvents TXT_DataCreazione As System.Windows.Forms.TextBox
    Friend WithEvents CMD_DataCreazione As System.Windows.Forms.Button
    Friend WithEvents CHK_Agente As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Personale As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Vettore As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Mediatore As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_FOrnitore As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Trasportatore As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Cliente As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Immagini As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CHK_ZoneCorrieri As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_EccedenzaPeso As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_NazioniCorrieri As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_SpesePagamCorrieri As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_ListiniCorrieri As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_PagamNazioniCorrieri As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_AddebitoSpese As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CHK_Categorie As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_SuperCategorie As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Impostazioni As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Tipologie As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_paginaLavorazione As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Provincia As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Citta As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Nazioni As System.Windows.Forms.CheckBox
    Friend WithEvents grp As System.Windows.Forms.GroupBox

End Class
