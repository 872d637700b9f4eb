Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton8 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton9 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton11 = New System.Windows.Forms.ToolBarButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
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
        Me.Label17 = New System.Windows.Forms.Label()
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
        Me.TabPage2 = New System.Windows.Forms.TabPage()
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
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ToolBar_Fornitori = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton13 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton12 = New System.Windows.Forms.ToolBarButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TXT_Note = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_Descrizione = New System.Windows.Forms.TextBox()
        Me.TXT_CodiceBarre = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.TXT_codArticolo = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXT_CodiceArticolo = New System.Windows.Forms.TextBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.CMD_Deseleziona = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LST_SceltaArticolo = New System.Windows.Forms.ListView()
        Me.Articolo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CodArticolo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.CMD_Cancella = New System.Windows.Forms.Button()
        Me.TXT_VarRaggStatistico = New System.Windows.Forms.TextBox()
        Me.TXT_VarSottoCategorie = New System.Windows.Forms.TextBox()
        Me.TXT_VarCategorie = New System.Windows.Forms.TextBox()
        Me.Cmd_cercaXraggStat = New System.Windows.Forms.Button()
        Me.Cmd_cercaXSottoCateg = New System.Windows.Forms.Button()
        Me.Cmd_cercaXCategorie = New System.Windows.Forms.Button()
        Me.TXT_VarCodRagStat = New System.Windows.Forms.TextBox()
        Me.TXT_VarCodSottoCat = New System.Windows.Forms.TextBox()
        Me.TXT_VarCodCategorie = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LBL_SottoCategorie = New System.Windows.Forms.Label()
        Me.LBL_Categorie = New System.Windows.Forms.Label()
        Me.TXT_VarRIcaricoBase = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TXT_VarScortaMinima = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TXT_VarGiacenza = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TXT_VarPrezzo = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LST_ModificaArticolo = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton6, Me.ToolBarButton8, Me.ToolBarButton2, Me.ToolBarButton9, Me.ToolBarButton11})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(584, 42)
        Me.ToolBar1.TabIndex = 0
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 11
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Salva F3"
        Me.ToolBarButton1.Text = "Salva F3"
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 7
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Stampa F6"
        Me.ToolBarButton6.Text = "Stampa F6"
        Me.ToolBarButton6.Visible = False
        '
        'ToolBarButton8
        '
        Me.ToolBarButton8.ImageIndex = 9
        Me.ToolBarButton8.Name = "ToolBarButton8"
        Me.ToolBarButton8.Tag = "Annulla F7"
        Me.ToolBarButton8.Text = "Annulla F7"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 8
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Lista F4"
        Me.ToolBarButton2.Text = "Lista F4"
        '
        'ToolBarButton9
        '
        Me.ToolBarButton9.Name = "ToolBarButton9"
        Me.ToolBarButton9.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton11
        '
        Me.ToolBarButton11.ImageIndex = 12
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
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 406)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(584, 24)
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
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(16, 112)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(488, 208)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CMD_ListaMagazzini)
        Me.TabPage1.Controls.Add(Me.TXT_CodMagazzino)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TXT_Magazzino)
        Me.TabPage1.Controls.Add(Me.TXT_DataScadenza)
        Me.TabPage1.Controls.Add(Me.CMDPosizioneMagazzino)
        Me.TabPage1.Controls.Add(Me.TXT_CodPosizMagazzino)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.TXT_PosizMagazzino)
        Me.TabPage1.Controls.Add(Me.TXT_CodSottoCategoria)
        Me.TabPage1.Controls.Add(Me.txt_CodCategoriameceologica)
        Me.TabPage1.Controls.Add(Me.CMDDataScadenza)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.TXT_Capienza)
        Me.TabPage1.Controls.Add(Me.TXT_peso)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.CMD_SottoCategoria)
        Me.TabPage1.Controls.Add(Me.CMD_CategoriaMerceologica)
        Me.TabPage1.Controls.Add(Me.CMD_UnitaMisura)
        Me.TabPage1.Controls.Add(Me.TXT_SottoCategoria)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.TXT_CategoriaMerceologica)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.TXT_UnitaMisura)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(480, 182)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dati Principali"
        '
        'CMD_ListaMagazzini
        '
        Me.CMD_ListaMagazzini.Location = New System.Drawing.Point(312, 72)
        Me.CMD_ListaMagazzini.Name = "CMD_ListaMagazzini"
        Me.CMD_ListaMagazzini.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaMagazzini.TabIndex = 29
        Me.CMD_ListaMagazzini.Text = "..."
        '
        'TXT_CodMagazzino
        '
        Me.TXT_CodMagazzino.Location = New System.Drawing.Point(360, 72)
        Me.TXT_CodMagazzino.Name = "TXT_CodMagazzino"
        Me.TXT_CodMagazzino.Size = New System.Drawing.Size(24, 20)
        Me.TXT_CodMagazzino.TabIndex = 28
        Me.TXT_CodMagazzino.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Magazzino"
        '
        'TXT_Magazzino
        '
        Me.TXT_Magazzino.BackColor = System.Drawing.Color.White
        Me.TXT_Magazzino.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Magazzino, "Inserire il Magazzino in cui Depositare la merce")
        Me.TXT_Magazzino.Location = New System.Drawing.Point(144, 72)
        Me.TXT_Magazzino.Name = "TXT_Magazzino"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Magazzino, True)
        Me.TXT_Magazzino.Size = New System.Drawing.Size(160, 20)
        Me.TXT_Magazzino.TabIndex = 6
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
        Me.CMDPosizioneMagazzino.Location = New System.Drawing.Point(312, 104)
        Me.CMDPosizioneMagazzino.Name = "CMDPosizioneMagazzino"
        Me.CMDPosizioneMagazzino.Size = New System.Drawing.Size(24, 16)
        Me.CMDPosizioneMagazzino.TabIndex = 24
        Me.CMDPosizioneMagazzino.Text = "..."
        '
        'TXT_CodPosizMagazzino
        '
        Me.TXT_CodPosizMagazzino.Location = New System.Drawing.Point(360, 104)
        Me.TXT_CodPosizMagazzino.Name = "TXT_CodPosizMagazzino"
        Me.TXT_CodPosizMagazzino.Size = New System.Drawing.Size(24, 20)
        Me.TXT_CodPosizMagazzino.TabIndex = 23
        Me.TXT_CodPosizMagazzino.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(8, 104)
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
        Me.TXT_PosizMagazzino.Location = New System.Drawing.Point(144, 104)
        Me.TXT_PosizMagazzino.Name = "TXT_PosizMagazzino"
        Me.HelpProvider1.SetShowHelp(Me.TXT_PosizMagazzino, True)
        Me.TXT_PosizMagazzino.Size = New System.Drawing.Size(160, 20)
        Me.TXT_PosizMagazzino.TabIndex = 7
        '
        'TXT_CodSottoCategoria
        '
        Me.TXT_CodSottoCategoria.Location = New System.Drawing.Point(360, 152)
        Me.TXT_CodSottoCategoria.Name = "TXT_CodSottoCategoria"
        Me.TXT_CodSottoCategoria.Size = New System.Drawing.Size(24, 20)
        Me.TXT_CodSottoCategoria.TabIndex = 20
        Me.TXT_CodSottoCategoria.Visible = False
        '
        'txt_CodCategoriameceologica
        '
        Me.txt_CodCategoriameceologica.Location = New System.Drawing.Point(360, 128)
        Me.txt_CodCategoriameceologica.Name = "txt_CodCategoriameceologica"
        Me.txt_CodCategoriameceologica.Size = New System.Drawing.Size(24, 20)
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
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(280, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 13)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Capienza"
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
        Me.CMD_SottoCategoria.Location = New System.Drawing.Point(312, 152)
        Me.CMD_SottoCategoria.Name = "CMD_SottoCategoria"
        Me.CMD_SottoCategoria.Size = New System.Drawing.Size(24, 16)
        Me.CMD_SottoCategoria.TabIndex = 11
        Me.CMD_SottoCategoria.Text = "..."
        '
        'CMD_CategoriaMerceologica
        '
        Me.CMD_CategoriaMerceologica.Location = New System.Drawing.Point(312, 128)
        Me.CMD_CategoriaMerceologica.Name = "CMD_CategoriaMerceologica"
        Me.CMD_CategoriaMerceologica.Size = New System.Drawing.Size(24, 16)
        Me.CMD_CategoriaMerceologica.TabIndex = 10
        Me.CMD_CategoriaMerceologica.Text = "..."
        '
        'CMD_UnitaMisura
        '
        Me.CMD_UnitaMisura.Location = New System.Drawing.Point(224, 16)
        Me.CMD_UnitaMisura.Name = "CMD_UnitaMisura"
        Me.CMD_UnitaMisura.Size = New System.Drawing.Size(24, 16)
        Me.CMD_UnitaMisura.TabIndex = 9
        Me.CMD_UnitaMisura.Text = "..."
        '
        'TXT_SottoCategoria
        '
        Me.TXT_SottoCategoria.BackColor = System.Drawing.Color.White
        Me.TXT_SottoCategoria.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_SottoCategoria, "Indica il tipo di articolo (pentole,VITI OTTONE ")
        Me.TXT_SottoCategoria.Location = New System.Drawing.Point(144, 152)
        Me.TXT_SottoCategoria.Name = "TXT_SottoCategoria"
        Me.HelpProvider1.SetShowHelp(Me.TXT_SottoCategoria, True)
        Me.TXT_SottoCategoria.Size = New System.Drawing.Size(160, 20)
        Me.TXT_SottoCategoria.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 152)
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
        Me.TXT_CategoriaMerceologica.Location = New System.Drawing.Point(144, 128)
        Me.TXT_CategoriaMerceologica.Name = "TXT_CategoriaMerceologica"
        Me.HelpProvider1.SetShowHelp(Me.TXT_CategoriaMerceologica, True)
        Me.TXT_CategoriaMerceologica.Size = New System.Drawing.Size(160, 20)
        Me.TXT_CategoriaMerceologica.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(8, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 24)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Categoria Merceologica"
        '
        'TXT_UnitaMisura
        '
        Me.TXT_UnitaMisura.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_UnitaMisura.Location = New System.Drawing.Point(144, 16)
        Me.TXT_UnitaMisura.MaxLength = 5
        Me.TXT_UnitaMisura.Name = "TXT_UnitaMisura"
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
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CMD_DataUltimaModifica)
        Me.TabPage2.Controls.Add(Me.CMD_DataInserimento)
        Me.TabPage2.Controls.Add(Me.TXT_DataUltimaModifica)
        Me.TabPage2.Controls.Add(Me.TXT_DataInserimento)
        Me.TabPage2.Controls.Add(Me.TXT_ScortaMinima)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.TXT_Giacenza)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.CMD_Iva)
        Me.TabPage2.Controls.Add(Me.TXT_Iva)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(480, 182)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Altri Dati"
        '
        'CMD_DataUltimaModifica
        '
        Me.CMD_DataUltimaModifica.Location = New System.Drawing.Point(256, 40)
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
        Me.TXT_DataUltimaModifica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_DataUltimaModifica.Location = New System.Drawing.Point(144, 32)
        Me.TXT_DataUltimaModifica.Name = "TXT_DataUltimaModifica"
        Me.TXT_DataUltimaModifica.ReadOnly = True
        Me.TXT_DataUltimaModifica.Size = New System.Drawing.Size(104, 20)
        Me.TXT_DataUltimaModifica.TabIndex = 29
        '
        'TXT_DataInserimento
        '
        Me.TXT_DataInserimento.BackColor = System.Drawing.Color.White
        Me.TXT_DataInserimento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_DataInserimento.Location = New System.Drawing.Point(144, 8)
        Me.TXT_DataInserimento.Name = "TXT_DataInserimento"
        Me.TXT_DataInserimento.ReadOnly = True
        Me.TXT_DataInserimento.Size = New System.Drawing.Size(104, 20)
        Me.TXT_DataInserimento.TabIndex = 28
        '
        'TXT_ScortaMinima
        '
        Me.TXT_ScortaMinima.Location = New System.Drawing.Point(328, 152)
        Me.TXT_ScortaMinima.Name = "TXT_ScortaMinima"
        Me.TXT_ScortaMinima.Size = New System.Drawing.Size(64, 20)
        Me.TXT_ScortaMinima.TabIndex = 27
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(248, 152)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 13)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "Scorta Minima"
        '
        'TXT_Giacenza
        '
        Me.TXT_Giacenza.Enabled = False
        Me.TXT_Giacenza.Location = New System.Drawing.Point(328, 128)
        Me.TXT_Giacenza.Name = "TXT_Giacenza"
        Me.TXT_Giacenza.Size = New System.Drawing.Size(64, 20)
        Me.TXT_Giacenza.TabIndex = 25
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(248, 128)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 13)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Giacenza"
        '
        'CMD_Iva
        '
        Me.CMD_Iva.Location = New System.Drawing.Point(408, 96)
        Me.CMD_Iva.Name = "CMD_Iva"
        Me.CMD_Iva.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Iva.TabIndex = 23
        Me.CMD_Iva.Text = "..."
        '
        'TXT_Iva
        '
        Me.TXT_Iva.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Iva.Location = New System.Drawing.Point(328, 96)
        Me.TXT_Iva.Name = "TXT_Iva"
        Me.TXT_Iva.Size = New System.Drawing.Size(64, 20)
        Me.TXT_Iva.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(248, 96)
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
        Me.GroupBox1.Location = New System.Drawing.Point(16, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(224, 96)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        '
        'TXT_PrezzoVendita
        '
        Me.TXT_PrezzoVendita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_PrezzoVendita, "Prezzo di vendita dell'articolo comprensivo di ricarico base")
        Me.TXT_PrezzoVendita.Location = New System.Drawing.Point(128, 72)
        Me.TXT_PrezzoVendita.Name = "TXT_PrezzoVendita"
        Me.HelpProvider1.SetShowHelp(Me.TXT_PrezzoVendita, True)
        Me.TXT_PrezzoVendita.Size = New System.Drawing.Size(64, 20)
        Me.TXT_PrezzoVendita.TabIndex = 18
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(16, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 13)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Prezzo Vendita"
        '
        'TXT_PrezzoAcquisto
        '
        Me.TXT_PrezzoAcquisto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_PrezzoAcquisto, "Prezzo di acquisto dell'articolo")
        Me.TXT_PrezzoAcquisto.Location = New System.Drawing.Point(128, 16)
        Me.TXT_PrezzoAcquisto.Name = "TXT_PrezzoAcquisto"
        Me.HelpProvider1.SetShowHelp(Me.TXT_PrezzoAcquisto, True)
        Me.TXT_PrezzoAcquisto.Size = New System.Drawing.Size(64, 20)
        Me.TXT_PrezzoAcquisto.TabIndex = 16
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(16, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 13)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Prezzo Acquisto"
        '
        'TXT_RicaricoBase
        '
        Me.TXT_RicaricoBase.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_RicaricoBase, "percentuale di guadagnio che si vuole impostare su di esso")
        Me.TXT_RicaricoBase.Location = New System.Drawing.Point(128, 48)
        Me.TXT_RicaricoBase.Name = "TXT_RicaricoBase"
        Me.HelpProvider1.SetShowHelp(Me.TXT_RicaricoBase, True)
        Me.TXT_RicaricoBase.Size = New System.Drawing.Size(64, 20)
        Me.TXT_RicaricoBase.TabIndex = 13
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(16, 48)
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
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ToolBar_Fornitori)
        Me.TabPage3.Controls.Add(Me.ListView1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(480, 182)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Forniture"
        '
        'ToolBar_Fornitori
        '
        Me.ToolBar_Fornitori.AllowDrop = True
        Me.ToolBar_Fornitori.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar_Fornitori.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton7, Me.ToolBarButton13, Me.ToolBarButton12})
        Me.ToolBar_Fornitori.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolBar_Fornitori.DropDownArrows = True
        Me.ToolBar_Fornitori.ImageList = Me.ImageList1
        Me.ToolBar_Fornitori.Location = New System.Drawing.Point(0, 140)
        Me.ToolBar_Fornitori.Name = "ToolBar_Fornitori"
        Me.ToolBar_Fornitori.ShowToolTips = True
        Me.ToolBar_Fornitori.Size = New System.Drawing.Size(480, 42)
        Me.ToolBar_Fornitori.TabIndex = 1
        '
        'ToolBarButton7
        '
        Me.ToolBarButton7.ImageIndex = 2
        Me.ToolBarButton7.Name = "ToolBarButton7"
        Me.ToolBarButton7.Tag = "Nuovo"
        Me.ToolBarButton7.Text = "Nuovo"
        '
        'ToolBarButton13
        '
        Me.ToolBarButton13.ImageIndex = 3
        Me.ToolBarButton13.Name = "ToolBarButton13"
        Me.ToolBarButton13.Tag = "Modifica"
        Me.ToolBarButton13.Text = "Modifica"
        '
        'ToolBarButton12
        '
        Me.ToolBarButton12.ImageIndex = 1
        Me.ToolBarButton12.Name = "ToolBarButton12"
        Me.ToolBarButton12.Tag = "Cancella"
        Me.ToolBarButton12.Text = "Cancella"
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
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TXT_Note)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(480, 182)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Note"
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
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Descrizione"
        '
        'TXT_Descrizione
        '
        Me.TXT_Descrizione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Descrizione.Location = New System.Drawing.Point(144, 8)
        Me.TXT_Descrizione.MaxLength = 1250
        Me.TXT_Descrizione.Multiline = True
        Me.TXT_Descrizione.Name = "TXT_Descrizione"
        Me.TXT_Descrizione.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_Descrizione.Size = New System.Drawing.Size(264, 40)
        Me.TXT_Descrizione.TabIndex = 1
        '
        'TXT_CodiceBarre
        '
        Me.TXT_CodiceBarre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_CodiceBarre.Location = New System.Drawing.Point(144, 64)
        Me.TXT_CodiceBarre.MaxLength = 20
        Me.TXT_CodiceBarre.Name = "TXT_CodiceBarre"
        Me.TXT_CodiceBarre.Size = New System.Drawing.Size(192, 20)
        Me.TXT_CodiceBarre.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(24, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Codice barre"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(360, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "ean 13"
        '
        'TXT_codArticolo
        '
        Me.TXT_codArticolo.Location = New System.Drawing.Point(432, 24)
        Me.TXT_codArticolo.Name = "TXT_codArticolo"
        Me.TXT_codArticolo.Size = New System.Drawing.Size(40, 20)
        Me.TXT_codArticolo.TabIndex = 13
        Me.TXT_codArticolo.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(24, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Codice Articolo"
        '
        'TXT_CodiceArticolo
        '
        Me.TXT_CodiceArticolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_CodiceArticolo.Location = New System.Drawing.Point(144, 88)
        Me.TXT_CodiceArticolo.MaxLength = 20
        Me.TXT_CodiceArticolo.Name = "TXT_CodiceArticolo"
        Me.TXT_CodiceArticolo.Size = New System.Drawing.Size(192, 20)
        Me.TXT_CodiceArticolo.TabIndex = 3
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Location = New System.Drawing.Point(8, 48)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(568, 352)
        Me.TabControl2.TabIndex = 16
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.TXT_CodiceArticolo)
        Me.TabPage4.Controls.Add(Me.Label1)
        Me.TabPage4.Controls.Add(Me.TXT_Descrizione)
        Me.TabPage4.Controls.Add(Me.TXT_codArticolo)
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Controls.Add(Me.TabControl1)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.TXT_CodiceBarre)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(560, 326)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Tag = "1"
        Me.TabPage4.Text = "CercaArticolo"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.CMD_Deseleziona)
        Me.TabPage6.Controls.Add(Me.Button1)
        Me.TabPage6.Controls.Add(Me.LST_SceltaArticolo)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(560, 326)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Tag = "2"
        Me.TabPage6.Text = "SceltaArticolo"
        '
        'CMD_Deseleziona
        '
        Me.CMD_Deseleziona.Location = New System.Drawing.Point(8, 48)
        Me.CMD_Deseleziona.Name = "CMD_Deseleziona"
        Me.CMD_Deseleziona.Size = New System.Drawing.Size(136, 24)
        Me.CMD_Deseleziona.TabIndex = 2
        Me.CMD_Deseleziona.Text = "Deseleziona Tutto"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 24)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Seleziona Tutto"
        '
        'LST_SceltaArticolo
        '
        Me.LST_SceltaArticolo.CheckBoxes = True
        Me.LST_SceltaArticolo.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Articolo, Me.CodArticolo})
        Me.LST_SceltaArticolo.FullRowSelect = True
        Me.LST_SceltaArticolo.GridLines = True
        Me.LST_SceltaArticolo.Location = New System.Drawing.Point(152, 8)
        Me.LST_SceltaArticolo.MultiSelect = False
        Me.LST_SceltaArticolo.Name = "LST_SceltaArticolo"
        Me.LST_SceltaArticolo.Size = New System.Drawing.Size(376, 312)
        Me.LST_SceltaArticolo.TabIndex = 0
        Me.LST_SceltaArticolo.UseCompatibleStateImageBehavior = False
        Me.LST_SceltaArticolo.View = System.Windows.Forms.View.Details
        '
        'Articolo
        '
        Me.Articolo.Text = "Articolo"
        Me.Articolo.Width = 258
        '
        'CodArticolo
        '
        Me.CodArticolo.Text = "CodArticolo"
        Me.CodArticolo.Width = 0
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.CMD_Cancella)
        Me.TabPage7.Controls.Add(Me.TXT_VarRaggStatistico)
        Me.TabPage7.Controls.Add(Me.TXT_VarSottoCategorie)
        Me.TabPage7.Controls.Add(Me.TXT_VarCategorie)
        Me.TabPage7.Controls.Add(Me.Cmd_cercaXraggStat)
        Me.TabPage7.Controls.Add(Me.Cmd_cercaXSottoCateg)
        Me.TabPage7.Controls.Add(Me.Cmd_cercaXCategorie)
        Me.TabPage7.Controls.Add(Me.TXT_VarCodRagStat)
        Me.TabPage7.Controls.Add(Me.TXT_VarCodSottoCat)
        Me.TabPage7.Controls.Add(Me.TXT_VarCodCategorie)
        Me.TabPage7.Controls.Add(Me.Label25)
        Me.TabPage7.Controls.Add(Me.LBL_SottoCategorie)
        Me.TabPage7.Controls.Add(Me.LBL_Categorie)
        Me.TabPage7.Controls.Add(Me.TXT_VarRIcaricoBase)
        Me.TabPage7.Controls.Add(Me.Label24)
        Me.TabPage7.Controls.Add(Me.TXT_VarScortaMinima)
        Me.TabPage7.Controls.Add(Me.Label23)
        Me.TabPage7.Controls.Add(Me.TXT_VarGiacenza)
        Me.TabPage7.Controls.Add(Me.Label22)
        Me.TabPage7.Controls.Add(Me.TXT_VarPrezzo)
        Me.TabPage7.Controls.Add(Me.Label13)
        Me.TabPage7.Controls.Add(Me.LST_ModificaArticolo)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(560, 326)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Tag = "3"
        Me.TabPage7.Text = "ModificaArticolo"
        '
        'CMD_Cancella
        '
        Me.CMD_Cancella.Location = New System.Drawing.Point(11, 204)
        Me.CMD_Cancella.Name = "CMD_Cancella"
        Me.CMD_Cancella.Size = New System.Drawing.Size(70, 30)
        Me.CMD_Cancella.TabIndex = 57
        Me.CMD_Cancella.Text = "Cancella"
        Me.CMD_Cancella.UseVisualStyleBackColor = True
        '
        'TXT_VarRaggStatistico
        '
        Me.TXT_VarRaggStatistico.AcceptsReturn = True
        Me.TXT_VarRaggStatistico.BackColor = System.Drawing.Color.White
        Me.TXT_VarRaggStatistico.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_VarRaggStatistico.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_VarRaggStatistico.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_VarRaggStatistico.Location = New System.Drawing.Point(120, 160)
        Me.TXT_VarRaggStatistico.MaxLength = 0
        Me.TXT_VarRaggStatistico.Name = "TXT_VarRaggStatistico"
        Me.TXT_VarRaggStatistico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_VarRaggStatistico.Size = New System.Drawing.Size(136, 20)
        Me.TXT_VarRaggStatistico.TabIndex = 50
        '
        'TXT_VarSottoCategorie
        '
        Me.TXT_VarSottoCategorie.AcceptsReturn = True
        Me.TXT_VarSottoCategorie.BackColor = System.Drawing.Color.White
        Me.TXT_VarSottoCategorie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_VarSottoCategorie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_VarSottoCategorie.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_VarSottoCategorie.Location = New System.Drawing.Point(120, 136)
        Me.TXT_VarSottoCategorie.MaxLength = 0
        Me.TXT_VarSottoCategorie.Name = "TXT_VarSottoCategorie"
        Me.TXT_VarSottoCategorie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_VarSottoCategorie.Size = New System.Drawing.Size(136, 20)
        Me.TXT_VarSottoCategorie.TabIndex = 48
        '
        'TXT_VarCategorie
        '
        Me.TXT_VarCategorie.AcceptsReturn = True
        Me.TXT_VarCategorie.BackColor = System.Drawing.Color.White
        Me.TXT_VarCategorie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_VarCategorie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_VarCategorie.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_VarCategorie.Location = New System.Drawing.Point(120, 112)
        Me.TXT_VarCategorie.MaxLength = 0
        Me.TXT_VarCategorie.Name = "TXT_VarCategorie"
        Me.TXT_VarCategorie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_VarCategorie.Size = New System.Drawing.Size(136, 20)
        Me.TXT_VarCategorie.TabIndex = 46
        '
        'Cmd_cercaXraggStat
        '
        Me.Cmd_cercaXraggStat.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_cercaXraggStat.CausesValidation = False
        Me.Cmd_cercaXraggStat.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_cercaXraggStat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd_cercaXraggStat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_cercaXraggStat.Location = New System.Drawing.Point(264, 160)
        Me.Cmd_cercaXraggStat.Name = "Cmd_cercaXraggStat"
        Me.Cmd_cercaXraggStat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_cercaXraggStat.Size = New System.Drawing.Size(33, 19)
        Me.Cmd_cercaXraggStat.TabIndex = 53
        Me.Cmd_cercaXraggStat.TabStop = False
        Me.Cmd_cercaXraggStat.Text = "..."
        Me.Cmd_cercaXraggStat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Cmd_cercaXraggStat.UseVisualStyleBackColor = False
        '
        'Cmd_cercaXSottoCateg
        '
        Me.Cmd_cercaXSottoCateg.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_cercaXSottoCateg.CausesValidation = False
        Me.Cmd_cercaXSottoCateg.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_cercaXSottoCateg.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd_cercaXSottoCateg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_cercaXSottoCateg.Location = New System.Drawing.Point(264, 136)
        Me.Cmd_cercaXSottoCateg.Name = "Cmd_cercaXSottoCateg"
        Me.Cmd_cercaXSottoCateg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_cercaXSottoCateg.Size = New System.Drawing.Size(33, 21)
        Me.Cmd_cercaXSottoCateg.TabIndex = 52
        Me.Cmd_cercaXSottoCateg.TabStop = False
        Me.Cmd_cercaXSottoCateg.Text = "..."
        Me.Cmd_cercaXSottoCateg.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Cmd_cercaXSottoCateg.UseVisualStyleBackColor = False
        '
        'Cmd_cercaXCategorie
        '
        Me.Cmd_cercaXCategorie.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_cercaXCategorie.CausesValidation = False
        Me.Cmd_cercaXCategorie.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_cercaXCategorie.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd_cercaXCategorie.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_cercaXCategorie.Location = New System.Drawing.Point(264, 112)
        Me.Cmd_cercaXCategorie.Name = "Cmd_cercaXCategorie"
        Me.Cmd_cercaXCategorie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_cercaXCategorie.Size = New System.Drawing.Size(33, 19)
        Me.Cmd_cercaXCategorie.TabIndex = 51
        Me.Cmd_cercaXCategorie.TabStop = False
        Me.Cmd_cercaXCategorie.Text = "..."
        Me.Cmd_cercaXCategorie.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Cmd_cercaXCategorie.UseVisualStyleBackColor = False
        '
        'TXT_VarCodRagStat
        '
        Me.TXT_VarCodRagStat.AcceptsReturn = True
        Me.TXT_VarCodRagStat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_VarCodRagStat.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_VarCodRagStat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_VarCodRagStat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_VarCodRagStat.Location = New System.Drawing.Point(296, 160)
        Me.TXT_VarCodRagStat.MaxLength = 0
        Me.TXT_VarCodRagStat.Name = "TXT_VarCodRagStat"
        Me.TXT_VarCodRagStat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_VarCodRagStat.Size = New System.Drawing.Size(8, 20)
        Me.TXT_VarCodRagStat.TabIndex = 49
        Me.TXT_VarCodRagStat.Visible = False
        '
        'TXT_VarCodSottoCat
        '
        Me.TXT_VarCodSottoCat.AcceptsReturn = True
        Me.TXT_VarCodSottoCat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_VarCodSottoCat.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_VarCodSottoCat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_VarCodSottoCat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_VarCodSottoCat.Location = New System.Drawing.Point(296, 136)
        Me.TXT_VarCodSottoCat.MaxLength = 0
        Me.TXT_VarCodSottoCat.Name = "TXT_VarCodSottoCat"
        Me.TXT_VarCodSottoCat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_VarCodSottoCat.Size = New System.Drawing.Size(8, 20)
        Me.TXT_VarCodSottoCat.TabIndex = 47
        Me.TXT_VarCodSottoCat.Visible = False
        '
        'TXT_VarCodCategorie
        '
        Me.TXT_VarCodCategorie.AcceptsReturn = True
        Me.TXT_VarCodCategorie.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_VarCodCategorie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_VarCodCategorie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_VarCodCategorie.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_VarCodCategorie.Location = New System.Drawing.Point(296, 112)
        Me.TXT_VarCodCategorie.MaxLength = 0
        Me.TXT_VarCodCategorie.Name = "TXT_VarCodCategorie"
        Me.TXT_VarCodCategorie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_VarCodCategorie.Size = New System.Drawing.Size(8, 20)
        Me.TXT_VarCodCategorie.TabIndex = 45
        Me.TXT_VarCodCategorie.Visible = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(8, 160)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(112, 17)
        Me.Label25.TabIndex = 56
        Me.Label25.Text = "Posizione Magazzino"
        '
        'LBL_SottoCategorie
        '
        Me.LBL_SottoCategorie.BackColor = System.Drawing.SystemColors.Control
        Me.LBL_SottoCategorie.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBL_SottoCategorie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SottoCategorie.ForeColor = System.Drawing.Color.Blue
        Me.LBL_SottoCategorie.Location = New System.Drawing.Point(8, 136)
        Me.LBL_SottoCategorie.Name = "LBL_SottoCategorie"
        Me.LBL_SottoCategorie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBL_SottoCategorie.Size = New System.Drawing.Size(81, 17)
        Me.LBL_SottoCategorie.TabIndex = 55
        Me.LBL_SottoCategorie.Text = "Sotto Categoria"
        '
        'LBL_Categorie
        '
        Me.LBL_Categorie.BackColor = System.Drawing.SystemColors.Control
        Me.LBL_Categorie.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBL_Categorie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Categorie.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Categorie.Location = New System.Drawing.Point(8, 112)
        Me.LBL_Categorie.Name = "LBL_Categorie"
        Me.LBL_Categorie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBL_Categorie.Size = New System.Drawing.Size(65, 19)
        Me.LBL_Categorie.TabIndex = 54
        Me.LBL_Categorie.Text = "Categoria"
        '
        'TXT_VarRIcaricoBase
        '
        Me.TXT_VarRIcaricoBase.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_VarRIcaricoBase.Location = New System.Drawing.Point(120, 88)
        Me.TXT_VarRIcaricoBase.Name = "TXT_VarRIcaricoBase"
        Me.TXT_VarRIcaricoBase.Size = New System.Drawing.Size(88, 20)
        Me.TXT_VarRIcaricoBase.TabIndex = 9
        Me.TXT_VarRIcaricoBase.Visible = False
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(8, 88)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 16)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "% Ric.Base"
        Me.Label24.Visible = False
        '
        'TXT_VarScortaMinima
        '
        Me.TXT_VarScortaMinima.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_VarScortaMinima.Location = New System.Drawing.Point(120, 64)
        Me.TXT_VarScortaMinima.Name = "TXT_VarScortaMinima"
        Me.TXT_VarScortaMinima.Size = New System.Drawing.Size(88, 20)
        Me.TXT_VarScortaMinima.TabIndex = 7
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(8, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 16)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "Scorta Minima"
        '
        'TXT_VarGiacenza
        '
        Me.TXT_VarGiacenza.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_VarGiacenza.Location = New System.Drawing.Point(120, 40)
        Me.TXT_VarGiacenza.Name = "TXT_VarGiacenza"
        Me.TXT_VarGiacenza.Size = New System.Drawing.Size(88, 20)
        Me.TXT_VarGiacenza.TabIndex = 5
        Me.TXT_VarGiacenza.Visible = False
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(8, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 16)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Giacenza"
        Me.Label22.Visible = False
        '
        'TXT_VarPrezzo
        '
        Me.TXT_VarPrezzo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_VarPrezzo.Location = New System.Drawing.Point(120, 16)
        Me.TXT_VarPrezzo.Name = "TXT_VarPrezzo"
        Me.TXT_VarPrezzo.Size = New System.Drawing.Size(88, 20)
        Me.TXT_VarPrezzo.TabIndex = 3
        Me.TXT_VarPrezzo.Visible = False
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(8, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 16)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Prezzo"
        Me.Label13.Visible = False
        '
        'LST_ModificaArticolo
        '
        Me.LST_ModificaArticolo.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader1})
        Me.LST_ModificaArticolo.FullRowSelect = True
        Me.LST_ModificaArticolo.GridLines = True
        Me.LST_ModificaArticolo.Location = New System.Drawing.Point(304, 8)
        Me.LST_ModificaArticolo.MultiSelect = False
        Me.LST_ModificaArticolo.Name = "LST_ModificaArticolo"
        Me.LST_ModificaArticolo.Size = New System.Drawing.Size(248, 312)
        Me.LST_ModificaArticolo.TabIndex = 1
        Me.LST_ModificaArticolo.UseCompatibleStateImageBehavior = False
        Me.LST_ModificaArticolo.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "CodArticolo"
        Me.ColumnHeader2.Width = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Articolo"
        Me.ColumnHeader1.Width = 225
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(584, 430)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Articoli"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
