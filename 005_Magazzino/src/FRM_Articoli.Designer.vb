Partial Class FRM_Articoli
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Articoli))
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton8 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton9 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton10 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton11 = New System.Windows.Forms.ToolBarButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabDatiPrincipali = New System.Windows.Forms.TabPage()
        Me.CMD_ListaMagazzini = New System.Windows.Forms.Button()
        Me.TXT_CodMagazzino = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXT_Magazzino = New System.Windows.Forms.TextBox()
        Me.TXT_DataScadenza = New System.Windows.Forms.TextBox()
        Me.CMDPosizioneMagazzino = New System.Windows.Forms.Button()
        Me.TXT_CodPosizMagazzino = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TXT_PosizMagazzino = New System.Windows.Forms.TextBox()
        Me.TXT_CodSottoCategoria = New System.Windows.Forms.TextBox()
        Me.txt_CodCategoriameceologica = New System.Windows.Forms.TextBox()
        Me.CMDDataScadenza = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TXT_Capienza = New System.Windows.Forms.TextBox()
        Me.TXT_peso = New System.Windows.Forms.TextBox()
        Me.LBL_Capienza = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CMD_SottoCategoria = New System.Windows.Forms.Button()
        Me.CMD_CategoriaMerceologica = New System.Windows.Forms.Button()
        Me.CMD_UnitaMisura = New System.Windows.Forms.Button()
        Me.TXT_SottoCategoria = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXT_CategoriaMerceologica = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXT_UnitaMisura = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabAltriDati = New System.Windows.Forms.TabPage()
        Me.CHK_Web = New System.Windows.Forms.CheckBox()
        Me.CHK_Novita = New System.Windows.Forms.CheckBox()
        Me.CMD_DataUltimaModifica = New System.Windows.Forms.Button()
        Me.CMD_DataInserimento = New System.Windows.Forms.Button()
        Me.TXT_DataUltimaModifica = New System.Windows.Forms.TextBox()
        Me.TXT_DataInserimento = New System.Windows.Forms.TextBox()
        Me.TXT_ScortaMinima = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TXT_Giacenza = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CMD_Iva = New System.Windows.Forms.Button()
        Me.TXT_Iva = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TXT_PrezzoVendita = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TXT_PrezzoAcquisto = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TXT_RicaricoBase = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabForniture = New System.Windows.Forms.TabPage()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ToolBar_Fornitori = New System.Windows.Forms.ToolBar()
        Me.TblBarButton7 = New System.Windows.Forms.ToolBarButton()
        Me.TblBarButton13 = New System.Windows.Forms.ToolBarButton()
        Me.TbBarButton12 = New System.Windows.Forms.ToolBarButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.TabGiacenze = New System.Windows.Forms.TabPage()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LST_Giacenze = New System.Windows.Forms.ListView()
        Me.Tab_Immagini = New System.Windows.Forms.TabPage()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.IMG_Articolo = New System.Windows.Forms.PictureBox()
        Me.TBL_Immagini = New System.Windows.Forms.ToolBar()
        Me.ToolBarButtorn7 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton13 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton12 = New System.Windows.Forms.ToolBarButton()
        Me.LST_Immagini = New System.Windows.Forms.ListView()
        Me.ColImmArtcodimmagine = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabListini = New System.Windows.Forms.TabPage()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TXT_Listino6 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TXT_Listino5 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TXT_Listino4 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TXT_Listino3 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TXT_Listino2 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TXT_Listino1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TAB_Tipologie = New System.Windows.Forms.TabPage()
        Me.GRP_Tipologie = New System.Windows.Forms.GroupBox()
        Me.LST_TipologieEsistenti = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LST_TipologieAssegniate = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.CMD_DelTipologia = New System.Windows.Forms.Button()
        Me.CMD_ADDTipologia = New System.Windows.Forms.Button()
        Me.Tab_note = New System.Windows.Forms.TabPage()
        Me.TXT_Note = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_Descrizione = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.CMD_CodiceBarre = New System.Windows.Forms.Button()
        Me.CMD_CercaCodice = New System.Windows.Forms.Button()
        Me.TXT_codArticolo = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXT_CodiceBarre = New System.Windows.Forms.MaskedTextBox()
        Me.TXT_CodiceArticolo = New System.Windows.Forms.TextBox()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabDatiPrincipali.SuspendLayout()
        Me.TabAltriDati.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabForniture.SuspendLayout()
        Me.TabGiacenze.SuspendLayout()
        Me.Tab_Immagini.SuspendLayout()
        CType(Me.IMG_Articolo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabListini.SuspendLayout()
        Me.TAB_Tipologie.SuspendLayout()
        Me.GRP_Tipologie.SuspendLayout()
        Me.Tab_note.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton3, Me.ToolBarButton4, Me.ToolBarButton5, Me.ToolBarButton6, Me.ToolBarButton8, Me.ToolBarButton9, Me.ToolBarButton10, Me.ToolBarButton11})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(504, 42)
        Me.ToolBar1.TabIndex = 0
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 2
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Nuovo F2"
        Me.ToolBarButton1.Text = "Nuovo F2"
        Me.ToolBarButton1.ToolTipText = "prepara per un nuovo inserimento, o una nuova ricerca"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 16
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Salva F3"
        Me.ToolBarButton2.Text = "Salva F3"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.ImageIndex = 8
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Tag = "Lista F4"
        Me.ToolBarButton4.Text = "Lista F4"
        Me.ToolBarButton4.ToolTipText = "Visualizza la lista, in base alle impostazioni inserite"
        '
        'ToolBarButton5
        '
        Me.ToolBarButton5.ImageIndex = 3
        Me.ToolBarButton5.Name = "ToolBarButton5"
        Me.ToolBarButton5.Tag = "Modifica F5"
        Me.ToolBarButton5.Text = "Modifica F5"
        Me.ToolBarButton5.Visible = False
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 7
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Stampa F6"
        Me.ToolBarButton6.Text = "Stampa F6"
        '
        'ToolBarButton8
        '
        Me.ToolBarButton8.ImageIndex = 9
        Me.ToolBarButton8.Name = "ToolBarButton8"
        Me.ToolBarButton8.Tag = "Annulla F7"
        Me.ToolBarButton8.Text = "Annulla F7"
        '
        'ToolBarButton9
        '
        Me.ToolBarButton9.Name = "ToolBarButton9"
        Me.ToolBarButton9.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton10
        '
        Me.ToolBarButton10.ImageIndex = 1
        Me.ToolBarButton10.Name = "ToolBarButton10"
        Me.ToolBarButton10.Tag = "Cancella F8"
        Me.ToolBarButton10.Text = "Cancella F8"
        '
        'ToolBarButton11
        '
        Me.ToolBarButton11.ImageIndex = 17
        Me.ToolBarButton11.Name = "ToolBarButton11"
        Me.ToolBarButton11.Tag = "Esc"
        Me.ToolBarButton11.Text = "Esc"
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
        Me.ImageList1.Images.SetKeyName(11, "")
        Me.ImageList1.Images.SetKeyName(12, "")
        Me.ImageList1.Images.SetKeyName(13, "")
        Me.ImageList1.Images.SetKeyName(14, "shell32_dll_28.ico")
        Me.ImageList1.Images.SetKeyName(15, "shell32_dll_165.ico")
        Me.ImageList1.Images.SetKeyName(16, "media-floppyS.png")
        Me.ImageList1.Images.SetKeyName(17, "CancS.png")
        Me.ImageList1.Images.SetKeyName(18, "NewS.png")
        Me.ImageList1.Images.SetKeyName(19, "CancM.png")
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 366)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(504, 24)
        Me.StatusBar1.TabIndex = 1
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 200
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabDatiPrincipali)
        Me.TabControl1.Controls.Add(Me.TabAltriDati)
        Me.TabControl1.Controls.Add(Me.TabForniture)
        Me.TabControl1.Controls.Add(Me.TabGiacenze)
        Me.TabControl1.Controls.Add(Me.Tab_Immagini)
        Me.TabControl1.Controls.Add(Me.TabListini)
        Me.TabControl1.Controls.Add(Me.TAB_Tipologie)
        Me.TabControl1.Controls.Add(Me.Tab_note)
        Me.TabControl1.Location = New System.Drawing.Point(8, 152)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(488, 208)
        Me.TabControl1.TabIndex = 0
        '
        'TabDatiPrincipali
        '
        Me.TabDatiPrincipali.Controls.Add(Me.CMD_ListaMagazzini)
        Me.TabDatiPrincipali.Controls.Add(Me.TXT_CodMagazzino)
        Me.TabDatiPrincipali.Controls.Add(Me.Label4)
        Me.TabDatiPrincipali.Controls.Add(Me.TXT_Magazzino)
        Me.TabDatiPrincipali.Controls.Add(Me.TXT_DataScadenza)
        Me.TabDatiPrincipali.Controls.Add(Me.CMDPosizioneMagazzino)
        Me.TabDatiPrincipali.Controls.Add(Me.TXT_CodPosizMagazzino)
        Me.TabDatiPrincipali.Controls.Add(Me.Label21)
        Me.TabDatiPrincipali.Controls.Add(Me.TXT_PosizMagazzino)
        Me.TabDatiPrincipali.Controls.Add(Me.TXT_CodSottoCategoria)
        Me.TabDatiPrincipali.Controls.Add(Me.txt_CodCategoriameceologica)
        Me.TabDatiPrincipali.Controls.Add(Me.CMDDataScadenza)
        Me.TabDatiPrincipali.Controls.Add(Me.Label18)
        Me.TabDatiPrincipali.Controls.Add(Me.TXT_Capienza)
        Me.TabDatiPrincipali.Controls.Add(Me.TXT_peso)
        Me.TabDatiPrincipali.Controls.Add(Me.LBL_Capienza)
        Me.TabDatiPrincipali.Controls.Add(Me.Label16)
        Me.TabDatiPrincipali.Controls.Add(Me.CMD_SottoCategoria)
        Me.TabDatiPrincipali.Controls.Add(Me.CMD_CategoriaMerceologica)
        Me.TabDatiPrincipali.Controls.Add(Me.CMD_UnitaMisura)
        Me.TabDatiPrincipali.Controls.Add(Me.TXT_SottoCategoria)
        Me.TabDatiPrincipali.Controls.Add(Me.Label8)
        Me.TabDatiPrincipali.Controls.Add(Me.TXT_CategoriaMerceologica)
        Me.TabDatiPrincipali.Controls.Add(Me.Label7)
        Me.TabDatiPrincipali.Controls.Add(Me.TXT_UnitaMisura)
        Me.TabDatiPrincipali.Controls.Add(Me.Label6)
        Me.TabDatiPrincipali.Location = New System.Drawing.Point(4, 22)
        Me.TabDatiPrincipali.Name = "TabDatiPrincipali"
        Me.TabDatiPrincipali.Size = New System.Drawing.Size(480, 182)
        Me.TabDatiPrincipali.TabIndex = 0
        Me.TabDatiPrincipali.Text = "Dati Principali"
        Me.TabDatiPrincipali.UseVisualStyleBackColor = True
        '
        'CMD_ListaMagazzini
        '
        Me.CMD_ListaMagazzini.Location = New System.Drawing.Point(312, 162)
        Me.CMD_ListaMagazzini.Name = "CMD_ListaMagazzini"
        Me.CMD_ListaMagazzini.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaMagazzini.TabIndex = 29
        Me.CMD_ListaMagazzini.Text = "..."
        Me.CMD_ListaMagazzini.Visible = False
        '
        'TXT_CodMagazzino
        '
        Me.TXT_CodMagazzino.Location = New System.Drawing.Point(360, 162)
        Me.TXT_CodMagazzino.Name = "TXT_CodMagazzino"
        Me.TXT_CodMagazzino.Size = New System.Drawing.Size(12, 20)
        Me.TXT_CodMagazzino.TabIndex = 28
        Me.TXT_CodMagazzino.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 162)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Magazzino"
        Me.Label4.Visible = False
        '
        'TXT_Magazzino
        '
        Me.TXT_Magazzino.BackColor = System.Drawing.Color.White
        Me.TXT_Magazzino.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Magazzino, "Inserire il Magazzino in cui Depositare la merce")
        Me.TXT_Magazzino.Location = New System.Drawing.Point(144, 162)
        Me.TXT_Magazzino.Name = "TXT_Magazzino"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Magazzino, True)
        Me.TXT_Magazzino.Size = New System.Drawing.Size(160, 20)
        Me.TXT_Magazzino.TabIndex = 6
        Me.TXT_Magazzino.Visible = False
        '
        'TXT_DataScadenza
        '
        Me.TXT_DataScadenza.Location = New System.Drawing.Point(376, 40)
        Me.TXT_DataScadenza.Name = "TXT_DataScadenza"
        Me.TXT_DataScadenza.Size = New System.Drawing.Size(64, 20)
        Me.TXT_DataScadenza.TabIndex = 3
        '
        'CMDPosizioneMagazzino
        '
        Me.CMDPosizioneMagazzino.Location = New System.Drawing.Point(312, 66)
        Me.CMDPosizioneMagazzino.Name = "CMDPosizioneMagazzino"
        Me.HelpProvider1.SetShowHelp(Me.CMDPosizioneMagazzino, False)
        Me.CMDPosizioneMagazzino.Size = New System.Drawing.Size(24, 16)
        Me.CMDPosizioneMagazzino.TabIndex = 24
        Me.CMDPosizioneMagazzino.Text = "..."
        '
        'TXT_CodPosizMagazzino
        '
        Me.TXT_CodPosizMagazzino.Location = New System.Drawing.Point(360, 66)
        Me.TXT_CodPosizMagazzino.Name = "TXT_CodPosizMagazzino"
        Me.TXT_CodPosizMagazzino.Size = New System.Drawing.Size(12, 20)
        Me.TXT_CodPosizMagazzino.TabIndex = 23
        Me.TXT_CodPosizMagazzino.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(8, 66)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(106, 13)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "Posizione Magazzino"
        '
        'TXT_PosizMagazzino
        '
        Me.TXT_PosizMagazzino.BackColor = System.Drawing.Color.White
        Me.TXT_PosizMagazzino.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_PosizMagazzino, "Indica La posizione all'interno del magazzino")
        Me.TXT_PosizMagazzino.Location = New System.Drawing.Point(144, 66)
        Me.TXT_PosizMagazzino.Name = "TXT_PosizMagazzino"
        Me.HelpProvider1.SetShowHelp(Me.TXT_PosizMagazzino, True)
        Me.TXT_PosizMagazzino.Size = New System.Drawing.Size(160, 20)
        Me.TXT_PosizMagazzino.TabIndex = 7
        '
        'TXT_CodSottoCategoria
        '
        Me.TXT_CodSottoCategoria.Location = New System.Drawing.Point(360, 114)
        Me.TXT_CodSottoCategoria.Name = "TXT_CodSottoCategoria"
        Me.TXT_CodSottoCategoria.Size = New System.Drawing.Size(12, 20)
        Me.TXT_CodSottoCategoria.TabIndex = 20
        Me.TXT_CodSottoCategoria.Visible = False
        '
        'txt_CodCategoriameceologica
        '
        Me.txt_CodCategoriameceologica.Location = New System.Drawing.Point(360, 90)
        Me.txt_CodCategoriameceologica.Name = "txt_CodCategoriameceologica"
        Me.txt_CodCategoriameceologica.Size = New System.Drawing.Size(12, 20)
        Me.txt_CodCategoriameceologica.TabIndex = 19
        Me.txt_CodCategoriameceologica.Visible = False
        '
        'CMDDataScadenza
        '
        Me.CMDDataScadenza.Location = New System.Drawing.Point(448, 40)
        Me.CMDDataScadenza.Name = "CMDDataScadenza"
        Me.CMDDataScadenza.Size = New System.Drawing.Size(24, 16)
        Me.CMDDataScadenza.TabIndex = 18
        Me.CMDDataScadenza.Text = "..."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(280, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(81, 13)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Data Scadenza"
        '
        'TXT_Capienza
        '
        Me.TXT_Capienza.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Capienza.Location = New System.Drawing.Point(376, 16)
        Me.TXT_Capienza.MaxLength = 20
        Me.TXT_Capienza.Name = "TXT_Capienza"
        Me.TXT_Capienza.Size = New System.Drawing.Size(64, 20)
        Me.TXT_Capienza.TabIndex = 1
        '
        'TXT_peso
        '
        Me.TXT_peso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_peso.Location = New System.Drawing.Point(144, 40)
        Me.TXT_peso.Name = "TXT_peso"
        Me.TXT_peso.Size = New System.Drawing.Size(64, 20)
        Me.TXT_peso.TabIndex = 5
        '
        'LBL_Capienza
        '
        Me.LBL_Capienza.AutoSize = True
        Me.LBL_Capienza.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Capienza.Location = New System.Drawing.Point(280, 16)
        Me.LBL_Capienza.Name = "LBL_Capienza"
        Me.LBL_Capienza.Size = New System.Drawing.Size(51, 13)
        Me.LBL_Capienza.TabIndex = 13
        Me.LBL_Capienza.Text = "Capienza"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(8, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Peso"
        '
        'CMD_SottoCategoria
        '
        Me.CMD_SottoCategoria.Location = New System.Drawing.Point(312, 114)
        Me.CMD_SottoCategoria.Name = "CMD_SottoCategoria"
        Me.CMD_SottoCategoria.Size = New System.Drawing.Size(24, 16)
        Me.CMD_SottoCategoria.TabIndex = 11
        Me.CMD_SottoCategoria.Text = "..."
        '
        'CMD_CategoriaMerceologica
        '
        Me.CMD_CategoriaMerceologica.Location = New System.Drawing.Point(312, 90)
        Me.CMD_CategoriaMerceologica.Name = "CMD_CategoriaMerceologica"
        Me.CMD_CategoriaMerceologica.Size = New System.Drawing.Size(24, 16)
        Me.CMD_CategoriaMerceologica.TabIndex = 10
        Me.CMD_CategoriaMerceologica.Text = "..."
        '
        'CMD_UnitaMisura
        '
        Me.HelpProvider1.SetHelpString(Me.CMD_UnitaMisura, "permette di selezionare l'unita' di misura per questo articolo")
        Me.CMD_UnitaMisura.Location = New System.Drawing.Point(224, 16)
        Me.CMD_UnitaMisura.Name = "CMD_UnitaMisura"
        Me.HelpProvider1.SetShowHelp(Me.CMD_UnitaMisura, True)
        Me.CMD_UnitaMisura.Size = New System.Drawing.Size(24, 16)
        Me.CMD_UnitaMisura.TabIndex = 9
        Me.CMD_UnitaMisura.Text = "..."
        Me.CMD_UnitaMisura.Visible = False
        '
        'TXT_SottoCategoria
        '
        Me.TXT_SottoCategoria.BackColor = System.Drawing.Color.White
        Me.TXT_SottoCategoria.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_SottoCategoria, "Indica il tipo di articolo (pentole,VITI OTTONE ")
        Me.TXT_SottoCategoria.Location = New System.Drawing.Point(144, 114)
        Me.TXT_SottoCategoria.Name = "TXT_SottoCategoria"
        Me.HelpProvider1.SetShowHelp(Me.TXT_SottoCategoria, True)
        Me.TXT_SottoCategoria.Size = New System.Drawing.Size(160, 20)
        Me.TXT_SottoCategoria.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 114)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Sotto Categoria"
        '
        'TXT_CategoriaMerceologica
        '
        Me.TXT_CategoriaMerceologica.BackColor = System.Drawing.Color.White
        Me.TXT_CategoriaMerceologica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_CategoriaMerceologica, "Rappresenta il Reparto di appartenenza(Ferramenta, casalinghi")
        Me.TXT_CategoriaMerceologica.Location = New System.Drawing.Point(144, 90)
        Me.TXT_CategoriaMerceologica.Name = "TXT_CategoriaMerceologica"
        Me.HelpProvider1.SetShowHelp(Me.TXT_CategoriaMerceologica, True)
        Me.TXT_CategoriaMerceologica.Size = New System.Drawing.Size(160, 20)
        Me.TXT_CategoriaMerceologica.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(8, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 24)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Categoria Merceologica"
        '
        'TXT_UnitaMisura
        '
        Me.TXT_UnitaMisura.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_UnitaMisura, "permette di impostare l'unita di misura per questo articolo")
        Me.TXT_UnitaMisura.Location = New System.Drawing.Point(144, 16)
        Me.TXT_UnitaMisura.MaxLength = 5
        Me.TXT_UnitaMisura.Name = "TXT_UnitaMisura"
        Me.HelpProvider1.SetShowHelp(Me.TXT_UnitaMisura, True)
        Me.TXT_UnitaMisura.Size = New System.Drawing.Size(64, 20)
        Me.TXT_UnitaMisura.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(8, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Unita Misura"
        '
        'TabAltriDati
        '
        Me.TabAltriDati.Controls.Add(Me.CHK_Web)
        Me.TabAltriDati.Controls.Add(Me.CHK_Novita)
        Me.TabAltriDati.Controls.Add(Me.CMD_DataUltimaModifica)
        Me.TabAltriDati.Controls.Add(Me.CMD_DataInserimento)
        Me.TabAltriDati.Controls.Add(Me.TXT_DataUltimaModifica)
        Me.TabAltriDati.Controls.Add(Me.TXT_DataInserimento)
        Me.TabAltriDati.Controls.Add(Me.TXT_ScortaMinima)
        Me.TabAltriDati.Controls.Add(Me.Label20)
        Me.TabAltriDati.Controls.Add(Me.TXT_Giacenza)
        Me.TabAltriDati.Controls.Add(Me.Label19)
        Me.TabAltriDati.Controls.Add(Me.CMD_Iva)
        Me.TabAltriDati.Controls.Add(Me.TXT_Iva)
        Me.TabAltriDati.Controls.Add(Me.Label5)
        Me.TabAltriDati.Controls.Add(Me.GroupBox1)
        Me.TabAltriDati.Controls.Add(Me.Label10)
        Me.TabAltriDati.Controls.Add(Me.Label9)
        Me.TabAltriDati.Location = New System.Drawing.Point(4, 22)
        Me.TabAltriDati.Name = "TabAltriDati"
        Me.TabAltriDati.Size = New System.Drawing.Size(480, 182)
        Me.TabAltriDati.TabIndex = 1
        Me.TabAltriDati.Text = "Altri Dati"
        Me.TabAltriDati.UseVisualStyleBackColor = True
        '
        'CHK_Web
        '
        Me.CHK_Web.AutoSize = True
        Me.CHK_Web.Checked = True
        Me.CHK_Web.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HelpProvider1.SetHelpString(Me.CHK_Web, "Imposta lo stato dell'articolo se deve essere visualizzato nel web")
        Me.CHK_Web.Location = New System.Drawing.Point(359, 31)
        Me.CHK_Web.Name = "CHK_Web"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Web, True)
        Me.CHK_Web.Size = New System.Drawing.Size(49, 17)
        Me.CHK_Web.TabIndex = 33
        Me.CHK_Web.Text = "Web"
        Me.CHK_Web.UseVisualStyleBackColor = True
        '
        'CHK_Novita
        '
        Me.CHK_Novita.AutoSize = True
        Me.HelpProvider1.SetHelpString(Me.CHK_Novita, "imposta l'articolo come una novità, nel sito web consente di visualizzare la scri" & _
                "tta: Novità")
        Me.CHK_Novita.Location = New System.Drawing.Point(359, 11)
        Me.CHK_Novita.Name = "CHK_Novita"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Novita, True)
        Me.CHK_Novita.Size = New System.Drawing.Size(57, 17)
        Me.CHK_Novita.TabIndex = 32
        Me.CHK_Novita.Text = "Novità"
        Me.CHK_Novita.UseVisualStyleBackColor = True
        '
        'CMD_DataUltimaModifica
        '
        Me.CMD_DataUltimaModifica.Location = New System.Drawing.Point(256, 32)
        Me.CMD_DataUltimaModifica.Name = "CMD_DataUltimaModifica"
        Me.CMD_DataUltimaModifica.Size = New System.Drawing.Size(24, 16)
        Me.CMD_DataUltimaModifica.TabIndex = 31
        Me.CMD_DataUltimaModifica.Text = "..."
        Me.CMD_DataUltimaModifica.Visible = False
        '
        'CMD_DataInserimento
        '
        Me.CMD_DataInserimento.Location = New System.Drawing.Point(256, 8)
        Me.CMD_DataInserimento.Name = "CMD_DataInserimento"
        Me.CMD_DataInserimento.Size = New System.Drawing.Size(24, 16)
        Me.CMD_DataInserimento.TabIndex = 30
        Me.CMD_DataInserimento.Text = "..."
        Me.CMD_DataInserimento.Visible = False
        '
        'TXT_DataUltimaModifica
        '
        Me.TXT_DataUltimaModifica.BackColor = System.Drawing.Color.White
        Me.TXT_DataUltimaModifica.Enabled = False
        Me.TXT_DataUltimaModifica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_DataUltimaModifica.Location = New System.Drawing.Point(144, 32)
        Me.TXT_DataUltimaModifica.Name = "TXT_DataUltimaModifica"
        Me.TXT_DataUltimaModifica.Size = New System.Drawing.Size(104, 20)
        Me.TXT_DataUltimaModifica.TabIndex = 29
        '
        'TXT_DataInserimento
        '
        Me.TXT_DataInserimento.BackColor = System.Drawing.Color.White
        Me.TXT_DataInserimento.Enabled = False
        Me.TXT_DataInserimento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_DataInserimento.Location = New System.Drawing.Point(144, 8)
        Me.TXT_DataInserimento.Name = "TXT_DataInserimento"
        Me.TXT_DataInserimento.Size = New System.Drawing.Size(104, 20)
        Me.TXT_DataInserimento.TabIndex = 28
        '
        'TXT_ScortaMinima
        '
        Me.TXT_ScortaMinima.Location = New System.Drawing.Point(96, 136)
        Me.TXT_ScortaMinima.Name = "TXT_ScortaMinima"
        Me.TXT_ScortaMinima.Size = New System.Drawing.Size(56, 20)
        Me.TXT_ScortaMinima.TabIndex = 27
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(16, 144)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 13)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "Scorta Minima"
        '
        'TXT_Giacenza
        '
        Me.TXT_Giacenza.Enabled = False
        Me.TXT_Giacenza.Location = New System.Drawing.Point(96, 112)
        Me.TXT_Giacenza.Name = "TXT_Giacenza"
        Me.TXT_Giacenza.Size = New System.Drawing.Size(56, 20)
        Me.TXT_Giacenza.TabIndex = 25
        Me.TXT_Giacenza.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(16, 120)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 13)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Giacenza"
        Me.Label19.Visible = False
        '
        'CMD_Iva
        '
        Me.CMD_Iva.Location = New System.Drawing.Point(160, 80)
        Me.CMD_Iva.Name = "CMD_Iva"
        Me.CMD_Iva.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Iva.TabIndex = 23
        Me.CMD_Iva.Text = "..."
        Me.CMD_Iva.Visible = False
        '
        'TXT_Iva
        '
        Me.TXT_Iva.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Iva.Location = New System.Drawing.Point(96, 80)
        Me.TXT_Iva.Name = "TXT_Iva"
        Me.TXT_Iva.Size = New System.Drawing.Size(56, 20)
        Me.TXT_Iva.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(16, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Iva"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TXT_PrezzoVendita)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.TXT_PrezzoAcquisto)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TXT_RicaricoBase)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Location = New System.Drawing.Point(280, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(176, 96)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        '
        'TXT_PrezzoVendita
        '
        Me.TXT_PrezzoVendita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_PrezzoVendita, "Prezzo di vendita dell'articolo comprensivo di ricarico base")
        Me.TXT_PrezzoVendita.Location = New System.Drawing.Point(96, 72)
        Me.TXT_PrezzoVendita.Name = "TXT_PrezzoVendita"
        Me.HelpProvider1.SetShowHelp(Me.TXT_PrezzoVendita, True)
        Me.TXT_PrezzoVendita.Size = New System.Drawing.Size(64, 20)
        Me.TXT_PrezzoVendita.TabIndex = 18
        Me.TXT_PrezzoVendita.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(8, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 13)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Prezzo Vendita"
        Me.Label15.Visible = False
        '
        'TXT_PrezzoAcquisto
        '
        Me.TXT_PrezzoAcquisto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_PrezzoAcquisto, "Prezzo di acquisto dell'articolo")
        Me.TXT_PrezzoAcquisto.Location = New System.Drawing.Point(96, 16)
        Me.TXT_PrezzoAcquisto.Name = "TXT_PrezzoAcquisto"
        Me.HelpProvider1.SetShowHelp(Me.TXT_PrezzoAcquisto, True)
        Me.TXT_PrezzoAcquisto.Size = New System.Drawing.Size(64, 20)
        Me.TXT_PrezzoAcquisto.TabIndex = 16
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(8, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 13)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Prezzo Acquisto"
        '
        'TXT_RicaricoBase
        '
        Me.TXT_RicaricoBase.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_RicaricoBase, "percentuale di guadagnio che si vuole impostare su di esso")
        Me.TXT_RicaricoBase.Location = New System.Drawing.Point(96, 48)
        Me.TXT_RicaricoBase.Name = "TXT_RicaricoBase"
        Me.HelpProvider1.SetShowHelp(Me.TXT_RicaricoBase, True)
        Me.TXT_RicaricoBase.Size = New System.Drawing.Size(64, 20)
        Me.TXT_RicaricoBase.TabIndex = 13
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(8, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Ricarico Base %"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(8, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(105, 13)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Data Ultima Modifica"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(8, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Data Inserimento"
        '
        'TabForniture
        '
        Me.TabForniture.Controls.Add(Me.Label29)
        Me.TabForniture.Controls.Add(Me.ToolBar_Fornitori)
        Me.TabForniture.Controls.Add(Me.ListView1)
        Me.TabForniture.Location = New System.Drawing.Point(4, 22)
        Me.TabForniture.Name = "TabForniture"
        Me.TabForniture.Size = New System.Drawing.Size(480, 182)
        Me.TabForniture.TabIndex = 2
        Me.TabForniture.Text = "Forniture"
        Me.TabForniture.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(245, 155)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(211, 13)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "Scheda attiva solo su selezione dell'articolo"
        '
        'ToolBar_Fornitori
        '
        Me.ToolBar_Fornitori.AllowDrop = True
        Me.ToolBar_Fornitori.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar_Fornitori.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.TblBarButton7, Me.TblBarButton13, Me.TbBarButton12})
        Me.ToolBar_Fornitori.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolBar_Fornitori.DropDownArrows = True
        Me.ToolBar_Fornitori.ImageList = Me.ImageList1
        Me.ToolBar_Fornitori.Location = New System.Drawing.Point(0, 140)
        Me.ToolBar_Fornitori.Name = "ToolBar_Fornitori"
        Me.ToolBar_Fornitori.ShowToolTips = True
        Me.ToolBar_Fornitori.Size = New System.Drawing.Size(480, 42)
        Me.ToolBar_Fornitori.TabIndex = 1
        '
        'TblBarButton7
        '
        Me.TblBarButton7.ImageIndex = 2
        Me.TblBarButton7.Name = "TblBarButton7"
        Me.TblBarButton7.Tag = "Nuovo"
        Me.TblBarButton7.Text = "Nuovo"
        '
        'TblBarButton13
        '
        Me.TblBarButton13.ImageIndex = 3
        Me.TblBarButton13.Name = "TblBarButton13"
        Me.TblBarButton13.Tag = "Modifica"
        Me.TblBarButton13.Text = "Modifica"
        '
        'TbBarButton12
        '
        Me.TbBarButton12.ImageIndex = 1
        Me.TbBarButton12.Name = "TbBarButton12"
        Me.TbBarButton12.Tag = "Cancella"
        Me.TbBarButton12.Text = "Cancella"
        '
        'ListView1
        '
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.HelpProvider1.SetHelpString(Me.ListView1, "Lista dei fornitori dell'articolo selezionato")
        Me.ListView1.Location = New System.Drawing.Point(8, 16)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.HelpProvider1.SetShowHelp(Me.ListView1, True)
        Me.ListView1.Size = New System.Drawing.Size(448, 120)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'TabGiacenze
        '
        Me.TabGiacenze.Controls.Add(Me.Label28)
        Me.TabGiacenze.Controls.Add(Me.LST_Giacenze)
        Me.TabGiacenze.Location = New System.Drawing.Point(4, 22)
        Me.TabGiacenze.Name = "TabGiacenze"
        Me.TabGiacenze.Size = New System.Drawing.Size(480, 182)
        Me.TabGiacenze.TabIndex = 5
        Me.TabGiacenze.Text = "Giacenze"
        Me.TabGiacenze.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(356, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(121, 31)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "Scheda attiva solo su selezione dell'articolo"
        '
        'LST_Giacenze
        '
        Me.LST_Giacenze.FullRowSelect = True
        Me.LST_Giacenze.GridLines = True
        Me.HelpProvider1.SetHelpString(Me.LST_Giacenze, "Lista dei fornitori dell'articolo selezionato")
        Me.LST_Giacenze.Location = New System.Drawing.Point(8, 18)
        Me.LST_Giacenze.MultiSelect = False
        Me.LST_Giacenze.Name = "LST_Giacenze"
        Me.HelpProvider1.SetShowHelp(Me.LST_Giacenze, True)
        Me.LST_Giacenze.Size = New System.Drawing.Size(342, 158)
        Me.LST_Giacenze.TabIndex = 1
        Me.LST_Giacenze.UseCompatibleStateImageBehavior = False
        Me.LST_Giacenze.View = System.Windows.Forms.View.Details
        '
        'Tab_Immagini
        '
        Me.Tab_Immagini.Controls.Add(Me.Label27)
        Me.Tab_Immagini.Controls.Add(Me.IMG_Articolo)
        Me.Tab_Immagini.Controls.Add(Me.TBL_Immagini)
        Me.Tab_Immagini.Controls.Add(Me.LST_Immagini)
        Me.Tab_Immagini.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Immagini.Name = "Tab_Immagini"
        Me.Tab_Immagini.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Immagini.Size = New System.Drawing.Size(480, 182)
        Me.Tab_Immagini.TabIndex = 7
        Me.Tab_Immagini.Text = "Immagini"
        Me.Tab_Immagini.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(253, 160)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(211, 13)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "Scheda attiva solo su selezione dell'articolo"
        '
        'IMG_Articolo
        '
        Me.IMG_Articolo.ErrorImage = Nothing
        Me.IMG_Articolo.Location = New System.Drawing.Point(324, 8)
        Me.IMG_Articolo.Name = "IMG_Articolo"
        Me.IMG_Articolo.Size = New System.Drawing.Size(150, 123)
        Me.IMG_Articolo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.IMG_Articolo.TabIndex = 4
        Me.IMG_Articolo.TabStop = False
        '
        'TBL_Immagini
        '
        Me.TBL_Immagini.AllowDrop = True
        Me.TBL_Immagini.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.TBL_Immagini.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButtorn7, Me.ToolBarButton13, Me.ToolBarButton12})
        Me.TBL_Immagini.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TBL_Immagini.DropDownArrows = True
        Me.TBL_Immagini.ImageList = Me.ImageList1
        Me.TBL_Immagini.Location = New System.Drawing.Point(3, 137)
        Me.TBL_Immagini.Name = "TBL_Immagini"
        Me.TBL_Immagini.ShowToolTips = True
        Me.TBL_Immagini.Size = New System.Drawing.Size(474, 42)
        Me.TBL_Immagini.TabIndex = 3
        '
        'ToolBarButtorn7
        '
        Me.ToolBarButtorn7.ImageIndex = 2
        Me.ToolBarButtorn7.Name = "ToolBarButtorn7"
        Me.ToolBarButtorn7.Tag = "Nuovo"
        Me.ToolBarButtorn7.Text = "Nuovo"
        '
        'ToolBarButton13
        '
        Me.ToolBarButton13.ImageIndex = 3
        Me.ToolBarButton13.Name = "ToolBarButton13"
        Me.ToolBarButton13.Tag = "Modifica"
        Me.ToolBarButton13.Text = "Modifica"
        Me.ToolBarButton13.Visible = False
        '
        'ToolBarButton12
        '
        Me.ToolBarButton12.ImageIndex = 1
        Me.ToolBarButton12.Name = "ToolBarButton12"
        Me.ToolBarButton12.Tag = "Cancella"
        Me.ToolBarButton12.Text = "Cancella"
        '
        'LST_Immagini
        '
        Me.LST_Immagini.CheckBoxes = True
        Me.LST_Immagini.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColImmArtcodimmagine, Me.ColumnHeader1, Me.ColumnHeader2})
        Me.LST_Immagini.FullRowSelect = True
        Me.LST_Immagini.GridLines = True
        Me.HelpProvider1.SetHelpString(Me.LST_Immagini, "Lista delle immagini dell'articolo selezionato,impostando questa lista è possibile" & _
                " impostare gli articoli dell'e-commerce con le relative immagini")
        Me.LST_Immagini.Location = New System.Drawing.Point(7, 6)
        Me.LST_Immagini.MultiSelect = False
        Me.LST_Immagini.Name = "LST_Immagini"
        Me.HelpProvider1.SetShowHelp(Me.LST_Immagini, True)
        Me.LST_Immagini.Size = New System.Drawing.Size(309, 125)
        Me.LST_Immagini.TabIndex = 2
        Me.LST_Immagini.UseCompatibleStateImageBehavior = False
        Me.LST_Immagini.View = System.Windows.Forms.View.Details
        '
        'ColImmArtcodimmagine
        '
        Me.ColImmArtcodimmagine.DisplayIndex = 2
        Me.ColImmArtcodimmagine.Text = "IMG lista web"
        Me.ColImmArtcodimmagine.Width = 79
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.DisplayIndex = 0
        Me.ColumnHeader1.Text = "Img Maxi"
        Me.ColumnHeader1.Width = 138
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.DisplayIndex = 1
        Me.ColumnHeader2.Text = "IMG mini"
        Me.ColumnHeader2.Width = 139
        '
        'TabListini
        '
        Me.TabListini.Controls.Add(Me.Label30)
        Me.TabListini.Controls.Add(Me.TXT_Listino6)
        Me.TabListini.Controls.Add(Me.Label25)
        Me.TabListini.Controls.Add(Me.TXT_Listino5)
        Me.TabListini.Controls.Add(Me.Label26)
        Me.TabListini.Controls.Add(Me.TXT_Listino4)
        Me.TabListini.Controls.Add(Me.Label23)
        Me.TabListini.Controls.Add(Me.TXT_Listino3)
        Me.TabListini.Controls.Add(Me.Label24)
        Me.TabListini.Controls.Add(Me.TXT_Listino2)
        Me.TabListini.Controls.Add(Me.Label22)
        Me.TabListini.Controls.Add(Me.TXT_Listino1)
        Me.TabListini.Controls.Add(Me.Label13)
        Me.TabListini.Location = New System.Drawing.Point(4, 22)
        Me.TabListini.Name = "TabListini"
        Me.TabListini.Size = New System.Drawing.Size(480, 182)
        Me.TabListini.TabIndex = 6
        Me.TabListini.Text = "Listini"
        Me.TabListini.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(241, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(169, 13)
        Me.Label30.TabIndex = 31
        Me.Label30.Text = "impostare i listini dal primo all'ultimo"
        '
        'TXT_Listino6
        '
        Me.TXT_Listino6.Enabled = False
        Me.TXT_Listino6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Listino6, "prezzo di vendita in base al listino del cliente (predefinito: 1)")
        Me.TXT_Listino6.Location = New System.Drawing.Point(64, 136)
        Me.TXT_Listino6.Name = "TXT_Listino6"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Listino6, True)
        Me.TXT_Listino6.Size = New System.Drawing.Size(64, 20)
        Me.TXT_Listino6.TabIndex = 30
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(16, 136)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(43, 13)
        Me.Label25.TabIndex = 29
        Me.Label25.Text = "Listino6"
        '
        'TXT_Listino5
        '
        Me.TXT_Listino5.Enabled = False
        Me.TXT_Listino5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Listino5, "prezzo di vendita in base al listino del cliente (predefinito: 1)")
        Me.TXT_Listino5.Location = New System.Drawing.Point(64, 112)
        Me.TXT_Listino5.Name = "TXT_Listino5"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Listino5, True)
        Me.TXT_Listino5.Size = New System.Drawing.Size(64, 20)
        Me.TXT_Listino5.TabIndex = 28
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(16, 112)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(43, 13)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "Listino5"
        '
        'TXT_Listino4
        '
        Me.TXT_Listino4.Enabled = False
        Me.TXT_Listino4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Listino4, "prezzo di vendita in base al listino del cliente (predefinito: 1)")
        Me.TXT_Listino4.Location = New System.Drawing.Point(64, 88)
        Me.TXT_Listino4.Name = "TXT_Listino4"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Listino4, True)
        Me.TXT_Listino4.Size = New System.Drawing.Size(64, 20)
        Me.TXT_Listino4.TabIndex = 26
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(16, 88)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 13)
        Me.Label23.TabIndex = 25
        Me.Label23.Text = "Listino4"
        '
        'TXT_Listino3
        '
        Me.TXT_Listino3.Enabled = False
        Me.TXT_Listino3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Listino3, "prezzo di vendita in base al listino del cliente (predefinito: 1)")
        Me.TXT_Listino3.Location = New System.Drawing.Point(64, 64)
        Me.TXT_Listino3.Name = "TXT_Listino3"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Listino3, True)
        Me.TXT_Listino3.Size = New System.Drawing.Size(64, 20)
        Me.TXT_Listino3.TabIndex = 24
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(16, 64)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(43, 13)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "Listino3"
        '
        'TXT_Listino2
        '
        Me.TXT_Listino2.Enabled = False
        Me.TXT_Listino2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Listino2, "prezzo di vendita in base al listino del cliente (predefinito: 1)")
        Me.TXT_Listino2.Location = New System.Drawing.Point(64, 40)
        Me.TXT_Listino2.Name = "TXT_Listino2"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Listino2, True)
        Me.TXT_Listino2.Size = New System.Drawing.Size(64, 20)
        Me.TXT_Listino2.TabIndex = 22
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(16, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(43, 13)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "Listino2"
        '
        'TXT_Listino1
        '
        Me.TXT_Listino1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Listino1, "prezzo di vendita in base al listino del cliente (predefinito: 1)")
        Me.TXT_Listino1.Location = New System.Drawing.Point(64, 16)
        Me.TXT_Listino1.Name = "TXT_Listino1"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Listino1, True)
        Me.TXT_Listino1.Size = New System.Drawing.Size(64, 20)
        Me.TXT_Listino1.TabIndex = 20
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(16, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Listino1"
        '
        'TAB_Tipologie
        '
        Me.TAB_Tipologie.Controls.Add(Me.GRP_Tipologie)
        Me.TAB_Tipologie.Location = New System.Drawing.Point(4, 22)
        Me.TAB_Tipologie.Name = "TAB_Tipologie"
        Me.TAB_Tipologie.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_Tipologie.Size = New System.Drawing.Size(480, 182)
        Me.TAB_Tipologie.TabIndex = 8
        Me.TAB_Tipologie.Text = "Tipologie"
        Me.TAB_Tipologie.UseVisualStyleBackColor = True
        '
        'GRP_Tipologie
        '
        Me.GRP_Tipologie.Controls.Add(Me.LST_TipologieEsistenti)
        Me.GRP_Tipologie.Controls.Add(Me.LST_TipologieAssegniate)
        Me.GRP_Tipologie.Controls.Add(Me.Label32)
        Me.GRP_Tipologie.Controls.Add(Me.Label31)
        Me.GRP_Tipologie.Controls.Add(Me.CMD_DelTipologia)
        Me.GRP_Tipologie.Controls.Add(Me.CMD_ADDTipologia)
        Me.GRP_Tipologie.Location = New System.Drawing.Point(7, 19)
        Me.GRP_Tipologie.Name = "GRP_Tipologie"
        Me.GRP_Tipologie.Size = New System.Drawing.Size(407, 142)
        Me.GRP_Tipologie.TabIndex = 3
        Me.GRP_Tipologie.TabStop = False
        '
        'LST_TipologieEsistenti
        '
        Me.LST_TipologieEsistenti.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6})
        Me.LST_TipologieEsistenti.FullRowSelect = True
        Me.LST_TipologieEsistenti.GridLines = True
        Me.HelpProvider1.SetHelpString(Me.LST_TipologieEsistenti, "Tipologie esistenti")
        Me.LST_TipologieEsistenti.Location = New System.Drawing.Point(6, 28)
        Me.LST_TipologieEsistenti.Name = "LST_TipologieEsistenti"
        Me.HelpProvider1.SetShowHelp(Me.LST_TipologieEsistenti, True)
        Me.LST_TipologieEsistenti.Size = New System.Drawing.Size(148, 97)
        Me.LST_TipologieEsistenti.TabIndex = 13
        Me.LST_TipologieEsistenti.UseCompatibleStateImageBehavior = False
        Me.LST_TipologieEsistenti.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Width = 0
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Tipologia"
        Me.ColumnHeader6.Width = 126
        '
        'LST_TipologieAssegniate
        '
        Me.LST_TipologieAssegniate.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4})
        Me.LST_TipologieAssegniate.FullRowSelect = True
        Me.LST_TipologieAssegniate.GridLines = True
        Me.HelpProvider1.SetHelpString(Me.LST_TipologieAssegniate, "Tipologie associate a questo articolo")
        Me.LST_TipologieAssegniate.Location = New System.Drawing.Point(219, 28)
        Me.LST_TipologieAssegniate.Name = "LST_TipologieAssegniate"
        Me.HelpProvider1.SetShowHelp(Me.LST_TipologieAssegniate, True)
        Me.LST_TipologieAssegniate.Size = New System.Drawing.Size(146, 97)
        Me.LST_TipologieAssegniate.TabIndex = 12
        Me.LST_TipologieAssegniate.UseCompatibleStateImageBehavior = False
        Me.LST_TipologieAssegniate.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 0
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Tipologia"
        Me.ColumnHeader4.Width = 126
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(216, 12)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(183, 13)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "Tipologie assegnate a questo articolo"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(11, 12)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(91, 13)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "Tipologie esistenti"
        '
        'CMD_DelTipologia
        '
        Me.HelpProvider1.SetHelpString(Me.CMD_DelTipologia, "rimuove la tipologia associata all'articolo")
        Me.CMD_DelTipologia.Image = My.Resources.Resources.shell32_dll_240
        Me.CMD_DelTipologia.Location = New System.Drawing.Point(160, 79)
        Me.CMD_DelTipologia.Name = "CMD_DelTipologia"
        Me.HelpProvider1.SetShowHelp(Me.CMD_DelTipologia, True)
        Me.CMD_DelTipologia.Size = New System.Drawing.Size(39, 35)
        Me.CMD_DelTipologia.TabIndex = 5
        Me.CMD_DelTipologia.UseVisualStyleBackColor = True
        '
        'CMD_ADDTipologia
        '
        Me.HelpProvider1.SetHelpString(Me.CMD_ADDTipologia, "Aggiunge una tipologia a questo articolo")
        Me.CMD_ADDTipologia.Image = My.Resources.Resources.shell32_dll_241
        Me.CMD_ADDTipologia.Location = New System.Drawing.Point(160, 28)
        Me.CMD_ADDTipologia.Name = "CMD_ADDTipologia"
        Me.HelpProvider1.SetShowHelp(Me.CMD_ADDTipologia, True)
        Me.CMD_ADDTipologia.Size = New System.Drawing.Size(39, 35)
        Me.CMD_ADDTipologia.TabIndex = 4
        Me.CMD_ADDTipologia.UseVisualStyleBackColor = True
        '
        'Tab_note
        '
        Me.Tab_note.Controls.Add(Me.TXT_Note)
        Me.Tab_note.Location = New System.Drawing.Point(4, 22)
        Me.Tab_note.Name = "Tab_note"
        Me.Tab_note.Size = New System.Drawing.Size(480, 182)
        Me.Tab_note.TabIndex = 4
        Me.Tab_note.Text = "Note"
        Me.Tab_note.UseVisualStyleBackColor = True
        '
        'TXT_Note
        '
        Me.TXT_Note.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Note.Location = New System.Drawing.Point(8, 8)
        Me.TXT_Note.Multiline = True
        Me.TXT_Note.Name = "TXT_Note"
        Me.TXT_Note.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_Note.Size = New System.Drawing.Size(456, 168)
        Me.TXT_Note.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(16, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Descrizione"
        '
        'TXT_Descrizione
        '
        Me.TXT_Descrizione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Descrizione.Location = New System.Drawing.Point(136, 48)
        Me.TXT_Descrizione.MaxLength = 100
        Me.TXT_Descrizione.Multiline = True
        Me.TXT_Descrizione.Name = "TXT_Descrizione"
        Me.TXT_Descrizione.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_Descrizione.Size = New System.Drawing.Size(264, 40)
        Me.TXT_Descrizione.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(16, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Codice barre"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(400, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "ean 13"
        '
        'CMD_CodiceBarre
        '
        Me.HelpProvider1.SetHelpString(Me.CMD_CodiceBarre, "Cera un codibe a Barre univoco per questo articolo,in formato ean 13")
        Me.CMD_CodiceBarre.Location = New System.Drawing.Point(336, 96)
        Me.CMD_CodiceBarre.Name = "CMD_CodiceBarre"
        Me.HelpProvider1.SetShowHelp(Me.CMD_CodiceBarre, True)
        Me.CMD_CodiceBarre.Size = New System.Drawing.Size(48, 24)
        Me.CMD_CodiceBarre.TabIndex = 16
        Me.CMD_CodiceBarre.Text = "Crea"
        '
        'CMD_CercaCodice
        '
        Me.HelpProvider1.SetHelpString(Me.CMD_CercaCodice, "Cera un codibe a Barre univoco per questo articolo,in formato ean 13")
        Me.CMD_CercaCodice.Location = New System.Drawing.Point(336, 122)
        Me.CMD_CercaCodice.Name = "CMD_CercaCodice"
        Me.HelpProvider1.SetShowHelp(Me.CMD_CercaCodice, True)
        Me.CMD_CercaCodice.Size = New System.Drawing.Size(104, 24)
        Me.CMD_CercaCodice.TabIndex = 17
        Me.CMD_CercaCodice.Text = "Cerca tra fornitori"
        '
        'TXT_codArticolo
        '
        Me.TXT_codArticolo.Location = New System.Drawing.Point(424, 56)
        Me.TXT_codArticolo.Name = "TXT_codArticolo"
        Me.TXT_codArticolo.Size = New System.Drawing.Size(40, 20)
        Me.TXT_codArticolo.TabIndex = 13
        Me.TXT_codArticolo.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(16, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Codice Articolo"
        '
        'TXT_CodiceBarre
        '
        Me.TXT_CodiceBarre.Location = New System.Drawing.Point(136, 94)
        Me.TXT_CodiceBarre.Mask = "0-000000-000000"
        Me.TXT_CodiceBarre.Name = "TXT_CodiceBarre"
        Me.TXT_CodiceBarre.Size = New System.Drawing.Size(192, 20)
        Me.TXT_CodiceBarre.TabIndex = 2
        '
        'TXT_CodiceArticolo
        '
        Me.TXT_CodiceArticolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_CodiceArticolo.Location = New System.Drawing.Point(136, 120)
        Me.TXT_CodiceArticolo.MaxLength = 20
        Me.TXT_CodiceArticolo.Name = "TXT_CodiceArticolo"
        Me.TXT_CodiceArticolo.Size = New System.Drawing.Size(192, 20)
        Me.TXT_CodiceArticolo.TabIndex = 3
        '
        'FRM_Articoli
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(504, 390)
        Me.Controls.Add(Me.TXT_CodiceBarre)
        Me.Controls.Add(Me.CMD_CercaCodice)
        Me.Controls.Add(Me.CMD_CodiceBarre)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TXT_CodiceArticolo)
        Me.Controls.Add(Me.TXT_codArticolo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TXT_Descrizione)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Articoli"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Articoli"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabDatiPrincipali.ResumeLayout(False)
        Me.TabDatiPrincipali.PerformLayout()
        Me.TabAltriDati.ResumeLayout(False)
        Me.TabAltriDati.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabForniture.ResumeLayout(False)
        Me.TabForniture.PerformLayout()
        Me.TabGiacenze.ResumeLayout(False)
        Me.Tab_Immagini.ResumeLayout(False)
        Me.Tab_Immagini.PerformLayout()
        CType(Me.IMG_Articolo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabListini.ResumeLayout(False)
        Me.TabListini.PerformLayout()
        Me.TAB_Tipologie.ResumeLayout(False)
        Me.GRP_Tipologie.ResumeLayout(False)
        Me.GRP_Tipologie.PerformLayout()
        Me.Tab_note.ResumeLayout(False)
        Me.Tab_note.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
