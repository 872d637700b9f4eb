Partial Class FRM_Fattura
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Fattura))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TXT_CodCLiente = New System.Windows.Forms.TextBox
        Me.TXT_PartitaIVA = New System.Windows.Forms.TextBox
        Me.TXT_Provincia = New System.Windows.Forms.TextBox
        Me.TXT_Telefono = New System.Windows.Forms.TextBox
        Me.TXT_Citta = New System.Windows.Forms.TextBox
        Me.TXT_Cap = New System.Windows.Forms.TextBox
        Me.TXT_Indirizzo = New System.Windows.Forms.TextBox
        Me.TXT_Nominativo = New System.Windows.Forms.TextBox
        Me.CMD_Cliente = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TXT_Data = New System.Windows.Forms.TextBox
        Me.TXT_LuogoDestinazione = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TXT_CodDDT = New System.Windows.Forms.TextBox
        Me.TXT_Riferimento = New System.Windows.Forms.TextBox
        Me.CMD_Data = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.CHK_Pagato = New System.Windows.Forms.CheckBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TXT_Iva3 = New System.Windows.Forms.TextBox
        Me.LBL_TotImponibile = New System.Windows.Forms.Label
        Me.TXT_Imponibile = New System.Windows.Forms.TextBox
        Me.TXT_Iva2 = New System.Windows.Forms.TextBox
        Me.TXT_TotIva1 = New System.Windows.Forms.TextBox
        Me.TXT_TotIva2 = New System.Windows.Forms.TextBox
        Me.TXT_UsoInterno = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TXT_TotaleFattura = New System.Windows.Forms.TextBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.TXT_Note = New System.Windows.Forms.TextBox
        Me.TXT_Pagamento = New System.Windows.Forms.TextBox
        Me.CMD_ListaPagamneti = New System.Windows.Forms.Button
        Me.CHK_Sospesa = New System.Windows.Forms.CheckBox
        Me.CK_ScaricaMagazzino = New System.Windows.Forms.CheckBox
        Me.TXT_TipoFattura = New System.Windows.Forms.ComboBox
        Me.TXT_Colli = New System.Windows.Forms.TextBox
        Me.TXT_Vettore = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TXT_AspettoEstBeni = New System.Windows.Forms.TextBox
        Me.CMD_ListaVettori = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.TXT_CausaleTrasporto = New System.Windows.Forms.TextBox
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.TBL_Salva = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton10 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton9 = New System.Windows.Forms.ToolBarButton
        Me.ListaStampe = New System.Windows.Forms.ToolBarButton
        Me.ca = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label24 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TXT_TotIva = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TXT_NumPreventivo = New System.Windows.Forms.TextBox
        Me.TXT_Sconto = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TXT_PercSconto = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.OPB_InConto = New System.Windows.Forms.RadioButton
        Me.OPB_InSaldo = New System.Windows.Forms.RadioButton
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TXT_SpeseSpedizione = New System.Windows.Forms.TextBox
        Me.TXT_CodVettore = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TXT_CodPagamento = New System.Windows.Forms.TextBox
        Me.GPB_Spedizione = New System.Windows.Forms.GroupBox
        Me.TXT_Trasporto = New System.Windows.Forms.TextBox
        Me.CMD_Impostazioni = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DG_Seleziona = New System.Windows.Forms.DataGridViewButtonColumn
        Me.DG_CodRIgaDOcumento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_RCodarticolo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_Codarticolo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_Descrizione = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_Tipologia = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DG_UnitaMisura = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_Quantita = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_Prezzo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_ScontoUno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_ScontoDue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_Iva = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_Imponibile = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_Importo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LBL_Messaggio = New System.Windows.Forms.Label
        Me.TimerMessaggio = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.LBL_ScorporoIva3 = New System.Windows.Forms.Label
        Me.LBL_ScorporoIva2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LBL_ScorporoIva1 = New System.Windows.Forms.Label
        Me.TXT_ScorporoIva3 = New System.Windows.Forms.TextBox
        Me.TXT_ScorporoIva1 = New System.Windows.Forms.TextBox
        Me.TXT_ScorporoIva2 = New System.Windows.Forms.TextBox
        Me.TXT_Iva1 = New System.Windows.Forms.TextBox
        Me.TXT_TotImporto = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GPB_Spedizione.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TXT_CodCLiente)
        Me.GroupBox1.Controls.Add(Me.TXT_PartitaIVA)
        Me.GroupBox1.Controls.Add(Me.TXT_Provincia)
        Me.GroupBox1.Controls.Add(Me.TXT_Telefono)
        Me.GroupBox1.Controls.Add(Me.TXT_Citta)
        Me.GroupBox1.Controls.Add(Me.TXT_Cap)
        Me.GroupBox1.Controls.Add(Me.TXT_Indirizzo)
        Me.GroupBox1.Controls.Add(Me.TXT_Nominativo)
        Me.GroupBox1.Controls.Add(Me.CMD_Cliente)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(328, 136)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cliente"
        '
        'TXT_CodCLiente
        '
        Me.TXT_CodCLiente.Location = New System.Drawing.Point(312, 16)
        Me.TXT_CodCLiente.Name = "TXT_CodCLiente"
        Me.TXT_CodCLiente.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodCLiente.TabIndex = 15
        Me.TXT_CodCLiente.Visible = False
        '
        'TXT_PartitaIVA
        '
        Me.TXT_PartitaIVA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_PartitaIVA.Location = New System.Drawing.Point(64, 112)
        Me.TXT_PartitaIVA.Name = "TXT_PartitaIVA"
        Me.TXT_PartitaIVA.Size = New System.Drawing.Size(240, 20)
        Me.TXT_PartitaIVA.TabIndex = 7
        '
        'TXT_Provincia
        '
        Me.TXT_Provincia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Provincia.Location = New System.Drawing.Point(208, 88)
        Me.TXT_Provincia.Name = "TXT_Provincia"
        Me.TXT_Provincia.Size = New System.Drawing.Size(96, 20)
        Me.TXT_Provincia.TabIndex = 6
        '
        'TXT_Telefono
        '
        Me.TXT_Telefono.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Telefono.Location = New System.Drawing.Point(64, 88)
        Me.TXT_Telefono.Name = "TXT_Telefono"
        Me.TXT_Telefono.Size = New System.Drawing.Size(104, 20)
        Me.TXT_Telefono.TabIndex = 5
        '
        'TXT_Citta
        '
        Me.TXT_Citta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Citta.Location = New System.Drawing.Point(208, 64)
        Me.TXT_Citta.Name = "TXT_Citta"
        Me.TXT_Citta.Size = New System.Drawing.Size(96, 20)
        Me.TXT_Citta.TabIndex = 4
        '
        'TXT_Cap
        '
        Me.TXT_Cap.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Cap.Location = New System.Drawing.Point(64, 64)
        Me.TXT_Cap.Name = "TXT_Cap"
        Me.TXT_Cap.Size = New System.Drawing.Size(104, 20)
        Me.TXT_Cap.TabIndex = 3
        '
        'TXT_Indirizzo
        '
        Me.TXT_Indirizzo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Indirizzo.Location = New System.Drawing.Point(64, 40)
        Me.TXT_Indirizzo.Name = "TXT_Indirizzo"
        Me.TXT_Indirizzo.Size = New System.Drawing.Size(240, 20)
        Me.TXT_Indirizzo.TabIndex = 2
        '
        'TXT_Nominativo
        '
        Me.TXT_Nominativo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Nominativo, "Nome del Cliente, se scelto dalla lista  viene inserito il nome ed il cognome")
        Me.TXT_Nominativo.Location = New System.Drawing.Point(64, 16)
        Me.TXT_Nominativo.Name = "TXT_Nominativo"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Nominativo, True)
        Me.TXT_Nominativo.Size = New System.Drawing.Size(208, 20)
        Me.TXT_Nominativo.TabIndex = 0
        '
        'CMD_Cliente
        '
        Me.CMD_Cliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.CMD_Cliente, "Visualizza la lista dei Anagrafiche inseriti, scegliendo un Cliente i campi corri" & _
                "spondenti verranno valorizzati automaticamente")
        Me.CMD_Cliente.Location = New System.Drawing.Point(280, 16)
        Me.CMD_Cliente.Name = "CMD_Cliente"
        Me.HelpProvider1.SetShowHelp(Me.CMD_Cliente, True)
        Me.CMD_Cliente.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Cliente.TabIndex = 1
        Me.CMD_Cliente.Text = "..."
        Me.CMD_Cliente.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(176, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Prov."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(176, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Citta'"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "C.f. /P.IV"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Num. Tel."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "C.A.P."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Indirizzo"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nome"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TXT_Data)
        Me.GroupBox2.Controls.Add(Me.TXT_LuogoDestinazione)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.TXT_CodDDT)
        Me.GroupBox2.Controls.Add(Me.TXT_Riferimento)
        Me.GroupBox2.Controls.Add(Me.CMD_Data)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(344, 48)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(248, 136)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        '
        'TXT_Data
        '
        Me.TXT_Data.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Data.Location = New System.Drawing.Point(72, 16)
        Me.TXT_Data.Name = "TXT_Data"
        Me.TXT_Data.Size = New System.Drawing.Size(80, 20)
        Me.TXT_Data.TabIndex = 8
        '
        'TXT_LuogoDestinazione
        '
        Me.TXT_LuogoDestinazione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_LuogoDestinazione.Location = New System.Drawing.Point(112, 88)
        Me.TXT_LuogoDestinazione.Multiline = True
        Me.TXT_LuogoDestinazione.Name = "TXT_LuogoDestinazione"
        Me.TXT_LuogoDestinazione.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_LuogoDestinazione.Size = New System.Drawing.Size(128, 40)
        Me.TXT_LuogoDestinazione.TabIndex = 11
        Me.TXT_LuogoDestinazione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(8, 96)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(101, 13)
        Me.Label25.TabIndex = 68
        Me.Label25.Text = "Luogo Destinazione"
        '
        'TXT_CodDDT
        '
        Me.TXT_CodDDT.Location = New System.Drawing.Point(48, 56)
        Me.TXT_CodDDT.Name = "TXT_CodDDT"
        Me.TXT_CodDDT.Size = New System.Drawing.Size(16, 20)
        Me.TXT_CodDDT.TabIndex = 12
        Me.TXT_CodDDT.Visible = False
        '
        'TXT_Riferimento
        '
        Me.TXT_Riferimento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Riferimento, "Riferimento della Fattura, se viene chiamato un DDT gia' emesso,  compare il rife" & _
                "rimento al ddt , per l'emanazione della fattura")
        Me.TXT_Riferimento.Location = New System.Drawing.Point(72, 40)
        Me.TXT_Riferimento.Multiline = True
        Me.TXT_Riferimento.Name = "TXT_Riferimento"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Riferimento, True)
        Me.TXT_Riferimento.Size = New System.Drawing.Size(168, 40)
        Me.TXT_Riferimento.TabIndex = 10
        '
        'CMD_Data
        '
        Me.CMD_Data.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.CMD_Data, "visualizza il calendario per la selezione della data")
        Me.CMD_Data.Location = New System.Drawing.Point(208, 16)
        Me.CMD_Data.Name = "CMD_Data"
        Me.HelpProvider1.SetShowHelp(Me.CMD_Data, True)
        Me.CMD_Data.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Data.TabIndex = 9
        Me.CMD_Data.Text = "..."
        Me.CMD_Data.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(8, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Riferimento"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(8, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Data"
        '
        'CHK_Pagato
        '
        Me.CHK_Pagato.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.CHK_Pagato, "Determina se la Fattura è stata pagata")
        Me.CHK_Pagato.Location = New System.Drawing.Point(16, 88)
        Me.CHK_Pagato.Name = "CHK_Pagato"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Pagato, True)
        Me.CHK_Pagato.Size = New System.Drawing.Size(64, 16)
        Me.CHK_Pagato.TabIndex = 15
        Me.CHK_Pagato.Text = "Pagato"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox2.Location = New System.Drawing.Point(8, 448)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(445, 8)
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'TXT_Iva3
        '
        Me.TXT_Iva3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Iva3.Location = New System.Drawing.Point(656, 374)
        Me.TXT_Iva3.Name = "TXT_Iva3"
        Me.TXT_Iva3.Size = New System.Drawing.Size(40, 20)
        Me.TXT_Iva3.TabIndex = 26
        '
        'LBL_TotImponibile
        '
        Me.LBL_TotImponibile.AutoSize = True
        Me.LBL_TotImponibile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_TotImponibile.Location = New System.Drawing.Point(600, 334)
        Me.LBL_TotImponibile.Name = "LBL_TotImponibile"
        Me.LBL_TotImponibile.Size = New System.Drawing.Size(82, 13)
        Me.LBL_TotImponibile.TabIndex = 20
        Me.LBL_TotImponibile.Text = "Tot Imponibile €"
        '
        'TXT_Imponibile
        '
        Me.TXT_Imponibile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Imponibile.Location = New System.Drawing.Point(704, 330)
        Me.TXT_Imponibile.Name = "TXT_Imponibile"
        Me.TXT_Imponibile.ReadOnly = True
        Me.TXT_Imponibile.Size = New System.Drawing.Size(72, 20)
        Me.TXT_Imponibile.TabIndex = 14
        Me.TXT_Imponibile.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_Iva2
        '
        Me.TXT_Iva2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Iva2.Location = New System.Drawing.Point(616, 422)
        Me.TXT_Iva2.Name = "TXT_Iva2"
        Me.TXT_Iva2.Size = New System.Drawing.Size(80, 20)
        Me.TXT_Iva2.TabIndex = 29
        '
        'TXT_TotIva1
        '
        Me.TXT_TotIva1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_TotIva1.Location = New System.Drawing.Point(704, 398)
        Me.TXT_TotIva1.Name = "TXT_TotIva1"
        Me.TXT_TotIva1.Size = New System.Drawing.Size(72, 20)
        Me.TXT_TotIva1.TabIndex = 28
        Me.TXT_TotIva1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_TotIva2
        '
        Me.TXT_TotIva2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_TotIva2.Location = New System.Drawing.Point(704, 422)
        Me.TXT_TotIva2.Name = "TXT_TotIva2"
        Me.TXT_TotIva2.Size = New System.Drawing.Size(72, 20)
        Me.TXT_TotIva2.TabIndex = 30
        Me.TXT_TotIva2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_UsoInterno
        '
        Me.TXT_UsoInterno.Location = New System.Drawing.Point(286, 416)
        Me.TXT_UsoInterno.Multiline = True
        Me.TXT_UsoInterno.Name = "TXT_UsoInterno"
        Me.TXT_UsoInterno.Size = New System.Drawing.Size(167, 24)
        Me.TXT_UsoInterno.TabIndex = 25
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(600, 470)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(108, 15)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "Totale Fattura €"
        '
        'TXT_TotaleFattura
        '
        Me.TXT_TotaleFattura.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_TotaleFattura.Location = New System.Drawing.Point(704, 470)
        Me.TXT_TotaleFattura.Name = "TXT_TotaleFattura"
        Me.TXT_TotaleFattura.ReadOnly = True
        Me.TXT_TotaleFattura.Size = New System.Drawing.Size(72, 20)
        Me.TXT_TotaleFattura.TabIndex = 24
        Me.TXT_TotaleFattura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_Note
        '
        Me.TXT_Note.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Note, "Riferimento della Fattura, se viene chiamato un DDT gia' emesso,  compare il rife" & _
                "rimento al ddt , per l'emanazione della fattura")
        Me.TXT_Note.Location = New System.Drawing.Point(40, 416)
        Me.TXT_Note.Multiline = True
        Me.TXT_Note.Name = "TXT_Note"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Note, True)
        Me.TXT_Note.Size = New System.Drawing.Size(168, 24)
        Me.TXT_Note.TabIndex = 24
        '
        'TXT_Pagamento
        '
        Me.TXT_Pagamento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Pagamento, "Nome del Cliente, se scelto dalla lista  viene inserito il nome ed il cognome")
        Me.TXT_Pagamento.Location = New System.Drawing.Point(64, 24)
        Me.TXT_Pagamento.Name = "TXT_Pagamento"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Pagamento, True)
        Me.TXT_Pagamento.Size = New System.Drawing.Size(80, 20)
        Me.TXT_Pagamento.TabIndex = 12
        '
        'CMD_ListaPagamneti
        '
        Me.CMD_ListaPagamneti.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.CMD_ListaPagamneti, "Visualizza la lista dei Anagrafiche inseriti, scegliendo un Cliente i campi corri" & _
                "spondenti verranno valorizzati automaticamente")
        Me.CMD_ListaPagamneti.Location = New System.Drawing.Point(144, 24)
        Me.CMD_ListaPagamneti.Name = "CMD_ListaPagamneti"
        Me.HelpProvider1.SetShowHelp(Me.CMD_ListaPagamneti, True)
        Me.CMD_ListaPagamneti.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaPagamneti.TabIndex = 13
        Me.CMD_ListaPagamneti.Text = "..."
        Me.CMD_ListaPagamneti.UseVisualStyleBackColor = False
        '
        'CHK_Sospesa
        '
        Me.CHK_Sospesa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.CHK_Sospesa, "Determina se la Fattura è stata Sospesa")
        Me.CHK_Sospesa.Location = New System.Drawing.Point(16, 64)
        Me.CHK_Sospesa.Name = "CHK_Sospesa"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Sospesa, True)
        Me.CHK_Sospesa.Size = New System.Drawing.Size(72, 16)
        Me.CHK_Sospesa.TabIndex = 14
        Me.CHK_Sospesa.Text = "Sospesa"
        '
        'CK_ScaricaMagazzino
        '
        Me.CK_ScaricaMagazzino.Checked = True
        Me.CK_ScaricaMagazzino.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CK_ScaricaMagazzino.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.CK_ScaricaMagazzino, "Nel caso si voglia modificare la stampa piu' volte, nel caso di fatture Cumulativ" & _
                "e del mese, per non effettuare errori di giacenza,  togliere la spunta per lo sc" & _
                "arico")
        Me.CK_ScaricaMagazzino.Location = New System.Drawing.Point(16, 109)
        Me.CK_ScaricaMagazzino.Name = "CK_ScaricaMagazzino"
        Me.HelpProvider1.SetShowHelp(Me.CK_ScaricaMagazzino, True)
        Me.CK_ScaricaMagazzino.Size = New System.Drawing.Size(120, 16)
        Me.CK_ScaricaMagazzino.TabIndex = 16
        Me.CK_ScaricaMagazzino.Text = "Scarica Magazzino"
        '
        'TXT_TipoFattura
        '
        Me.TXT_TipoFattura.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_TipoFattura.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_TipoFattura, "tipo di stampa che dovrà essere effettuata")
        Me.TXT_TipoFattura.Items.AddRange(New Object() {"Preventivo", "Fattura", "D.d.T"})
        Me.TXT_TipoFattura.Location = New System.Drawing.Point(472, 24)
        Me.TXT_TipoFattura.Name = "TXT_TipoFattura"
        Me.HelpProvider1.SetShowHelp(Me.TXT_TipoFattura, True)
        Me.TXT_TipoFattura.Size = New System.Drawing.Size(104, 21)
        Me.TXT_TipoFattura.TabIndex = 1
        Me.TXT_TipoFattura.Text = "Preventivo"
        '
        'TXT_Colli
        '
        Me.TXT_Colli.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Colli, "numero colli")
        Me.TXT_Colli.Location = New System.Drawing.Point(439, 40)
        Me.TXT_Colli.Name = "TXT_Colli"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Colli, True)
        Me.TXT_Colli.Size = New System.Drawing.Size(32, 20)
        Me.TXT_Colli.TabIndex = 23
        Me.TXT_Colli.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_Vettore
        '
        Me.TXT_Vettore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Vettore, "consente di selezionare un vettore")
        Me.TXT_Vettore.Location = New System.Drawing.Point(200, 40)
        Me.TXT_Vettore.Name = "TXT_Vettore"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Vettore, True)
        Me.TXT_Vettore.Size = New System.Drawing.Size(128, 20)
        Me.TXT_Vettore.TabIndex = 21
        Me.TXT_Vettore.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.Label22, "aspetto esteriore beni")
        Me.Label22.Location = New System.Drawing.Point(144, 16)
        Me.Label22.Name = "Label22"
        Me.HelpProvider1.SetShowHelp(Me.Label22, True)
        Me.Label22.Size = New System.Drawing.Size(111, 13)
        Me.Label22.TabIndex = 86
        Me.Label22.Text = "Aspetto Esteriore Beni"
        '
        'TXT_AspettoEstBeni
        '
        Me.TXT_AspettoEstBeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_AspettoEstBeni, "aspetto esteriore beni")
        Me.TXT_AspettoEstBeni.Location = New System.Drawing.Point(256, 16)
        Me.TXT_AspettoEstBeni.Name = "TXT_AspettoEstBeni"
        Me.HelpProvider1.SetShowHelp(Me.TXT_AspettoEstBeni, True)
        Me.TXT_AspettoEstBeni.Size = New System.Drawing.Size(72, 20)
        Me.TXT_AspettoEstBeni.TabIndex = 18
        Me.TXT_AspettoEstBeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMD_ListaVettori
        '
        Me.CMD_ListaVettori.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.CMD_ListaVettori, "consente di selezionare un vettore")
        Me.CMD_ListaVettori.Location = New System.Drawing.Point(335, 40)
        Me.CMD_ListaVettori.Name = "CMD_ListaVettori"
        Me.HelpProvider1.SetShowHelp(Me.CMD_ListaVettori, True)
        Me.CMD_ListaVettori.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaVettori.TabIndex = 22
        Me.CMD_ListaVettori.Text = "..."
        Me.CMD_ListaVettori.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.Label28, "descrizione della causale del trasporto")
        Me.Label28.Location = New System.Drawing.Point(335, 16)
        Me.Label28.Name = "Label28"
        Me.HelpProvider1.SetShowHelp(Me.Label28, True)
        Me.Label28.Size = New System.Drawing.Size(93, 13)
        Me.Label28.TabIndex = 90
        Me.Label28.Text = "Causale Trasporto"
        '
        'TXT_CausaleTrasporto
        '
        Me.TXT_CausaleTrasporto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_CausaleTrasporto, "descrizione della causale del trasporto")
        Me.TXT_CausaleTrasporto.Location = New System.Drawing.Point(439, 16)
        Me.TXT_CausaleTrasporto.Name = "TXT_CausaleTrasporto"
        Me.HelpProvider1.SetShowHelp(Me.TXT_CausaleTrasporto, True)
        Me.TXT_CausaleTrasporto.Size = New System.Drawing.Size(64, 20)
        Me.TXT_CausaleTrasporto.TabIndex = 19
        Me.TXT_CausaleTrasporto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.TBL_Salva, Me.ToolBarButton10, Me.ToolBarButton6, Me.ToolBarButton9, Me.ListaStampe, Me.ca, Me.ToolBarButton2, Me.ToolBarButton7})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList2
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(784, 42)
        Me.ToolBar1.TabIndex = 0
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 2
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Nuovo F8"
        Me.ToolBarButton1.Text = "Nuovo F8"
        Me.ToolBarButton1.ToolTipText = "Pulisce i campi e prepara per un nuovo documento"
        '
        'TBL_Salva
        '
        Me.TBL_Salva.ImageIndex = 16
        Me.TBL_Salva.Name = "salva"
        Me.TBL_Salva.Tag = "Salva F9"
        Me.TBL_Salva.Text = "Salva F9"
        '
        'ToolBarButton10
        '
        Me.ToolBarButton10.Name = "ToolBarButton10"
        Me.ToolBarButton10.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 7
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Stampa F10"
        Me.ToolBarButton6.Text = "Stampa F10"
        Me.ToolBarButton6.ToolTipText = "Visualizza la stampa con i dati inseriti"
        '
        'ToolBarButton9
        '
        Me.ToolBarButton9.Name = "ToolBarButton9"
        Me.ToolBarButton9.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ListaStampe
        '
        Me.ListaStampe.ImageIndex = 8
        Me.ListaStampe.Name = "ListaStampe"
        Me.ListaStampe.Tag = "Lista stampe F11"
        Me.ListaStampe.Text = "Lista stampe F11"
        '
        'ca
        '
        Me.ca.ImageIndex = 1
        Me.ca.Name = "ca"
        Me.ca.Tag = "Cancella F12"
        Me.ca.Text = "Cancella F12"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 4
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Help F1"
        Me.ToolBarButton2.Text = "Help F1"
        '
        'ToolBarButton7
        '
        Me.ToolBarButton7.ImageIndex = 17
        Me.ToolBarButton7.Name = "ToolBarButton7"
        Me.ToolBarButton7.Tag = "Esc"
        Me.ToolBarButton7.Text = "Esc"
        Me.ToolBarButton7.ToolTipText = "Esce dalla schermata di stampa"
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "")
        Me.ImageList2.Images.SetKeyName(1, "")
        Me.ImageList2.Images.SetKeyName(2, "")
        Me.ImageList2.Images.SetKeyName(3, "")
        Me.ImageList2.Images.SetKeyName(4, "")
        Me.ImageList2.Images.SetKeyName(5, "")
        Me.ImageList2.Images.SetKeyName(6, "")
        Me.ImageList2.Images.SetKeyName(7, "")
        Me.ImageList2.Images.SetKeyName(8, "")
        Me.ImageList2.Images.SetKeyName(9, "")
        Me.ImageList2.Images.SetKeyName(10, "")
        Me.ImageList2.Images.SetKeyName(11, "")
        Me.ImageList2.Images.SetKeyName(12, "")
        Me.ImageList2.Images.SetKeyName(13, "")
        Me.ImageList2.Images.SetKeyName(14, "shell32_dll_28.ico")
        Me.ImageList2.Images.SetKeyName(15, "shell32_dll_165.ico")
        Me.ImageList2.Images.SetKeyName(16, "media-floppyS.png")
        Me.ImageList2.Images.SetKeyName(17, "CancS.png")
        Me.ImageList2.Images.SetKeyName(18, "NewS.png")
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(584, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 16)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "Numero"
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'TXT_TotIva
        '
        Me.TXT_TotIva.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_TotIva.Location = New System.Drawing.Point(704, 374)
        Me.TXT_TotIva.Name = "TXT_TotIva"
        Me.TXT_TotIva.ReadOnly = True
        Me.TXT_TotIva.Size = New System.Drawing.Size(72, 20)
        Me.TXT_TotIva.TabIndex = 52
        Me.TXT_TotIva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(600, 374)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 13)
        Me.Label17.TabIndex = 53
        Me.Label17.Text = " Iva %"
        '
        'TXT_NumPreventivo
        '
        Me.TXT_NumPreventivo.Enabled = False
        Me.TXT_NumPreventivo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_NumPreventivo.Location = New System.Drawing.Point(640, 24)
        Me.TXT_NumPreventivo.Name = "TXT_NumPreventivo"
        Me.TXT_NumPreventivo.Size = New System.Drawing.Size(32, 20)
        Me.TXT_NumPreventivo.TabIndex = 55
        '
        'TXT_Sconto
        '
        Me.TXT_Sconto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Sconto.Location = New System.Drawing.Point(704, 446)
        Me.TXT_Sconto.Name = "TXT_Sconto"
        Me.TXT_Sconto.ReadOnly = True
        Me.TXT_Sconto.Size = New System.Drawing.Size(72, 20)
        Me.TXT_Sconto.TabIndex = 57
        Me.TXT_Sconto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(600, 446)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "Sconto %"
        '
        'TXT_PercSconto
        '
        Me.TXT_PercSconto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_PercSconto.Location = New System.Drawing.Point(656, 446)
        Me.TXT_PercSconto.Name = "TXT_PercSconto"
        Me.TXT_PercSconto.Size = New System.Drawing.Size(40, 20)
        Me.TXT_PercSconto.TabIndex = 31
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(8, 416)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 13)
        Me.Label20.TabIndex = 68
        Me.Label20.Text = "Note"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(0, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(61, 13)
        Me.Label26.TabIndex = 69
        Me.Label26.Text = "Pagamento"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(200, 24)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(8, 20)
        Me.TextBox1.TabIndex = 72
        Me.TextBox1.Visible = False
        '
        'OPB_InConto
        '
        Me.OPB_InConto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OPB_InConto.Location = New System.Drawing.Point(104, 64)
        Me.OPB_InConto.Name = "OPB_InConto"
        Me.OPB_InConto.Size = New System.Drawing.Size(64, 16)
        Me.OPB_InConto.TabIndex = 74
        Me.OPB_InConto.Text = "a Conto"
        Me.OPB_InConto.Visible = False
        '
        'OPB_InSaldo
        '
        Me.OPB_InSaldo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OPB_InSaldo.Location = New System.Drawing.Point(104, 88)
        Me.OPB_InSaldo.Name = "OPB_InSaldo"
        Me.OPB_InSaldo.Size = New System.Drawing.Size(64, 16)
        Me.OPB_InSaldo.TabIndex = 75
        Me.OPB_InSaldo.Text = "in Saldo"
        Me.OPB_InSaldo.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(218, 416)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(62, 13)
        Me.Label16.TabIndex = 76
        Me.Label16.Text = "Uso Interno"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(407, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 13)
        Me.Label19.TabIndex = 78
        Me.Label19.Text = "Colli"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(152, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 13)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Vettore"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(8, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(52, 13)
        Me.Label23.TabIndex = 87
        Me.Label23.Text = "Trasporto"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(8, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(92, 13)
        Me.Label27.TabIndex = 80
        Me.Label27.Text = "Spese Spedizione"
        '
        'TXT_SpeseSpedizione
        '
        Me.TXT_SpeseSpedizione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_SpeseSpedizione.Location = New System.Drawing.Point(104, 16)
        Me.TXT_SpeseSpedizione.Name = "TXT_SpeseSpedizione"
        Me.TXT_SpeseSpedizione.Size = New System.Drawing.Size(40, 20)
        Me.TXT_SpeseSpedizione.TabIndex = 17
        Me.TXT_SpeseSpedizione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_CodVettore
        '
        Me.TXT_CodVettore.Location = New System.Drawing.Point(367, 40)
        Me.TXT_CodVettore.Name = "TXT_CodVettore"
        Me.TXT_CodVettore.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodVettore.TabIndex = 84
        Me.TXT_CodVettore.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CK_ScaricaMagazzino)
        Me.GroupBox3.Controls.Add(Me.TXT_CodPagamento)
        Me.GroupBox3.Controls.Add(Me.CHK_Pagato)
        Me.GroupBox3.Controls.Add(Me.OPB_InConto)
        Me.GroupBox3.Controls.Add(Me.OPB_InSaldo)
        Me.GroupBox3.Controls.Add(Me.CHK_Sospesa)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.CMD_ListaPagamneti)
        Me.GroupBox3.Controls.Add(Me.TXT_Pagamento)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(600, 48)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(176, 136)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Pagamento"
        '
        'TXT_CodPagamento
        '
        Me.TXT_CodPagamento.Location = New System.Drawing.Point(160, 40)
        Me.TXT_CodPagamento.Name = "TXT_CodPagamento"
        Me.TXT_CodPagamento.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodPagamento.TabIndex = 76
        Me.TXT_CodPagamento.Visible = False
        '
        'GPB_Spedizione
        '
        Me.GPB_Spedizione.Controls.Add(Me.TXT_Trasporto)
        Me.GPB_Spedizione.Controls.Add(Me.Label28)
        Me.GPB_Spedizione.Controls.Add(Me.TXT_CausaleTrasporto)
        Me.GPB_Spedizione.Controls.Add(Me.Label23)
        Me.GPB_Spedizione.Controls.Add(Me.Label19)
        Me.GPB_Spedizione.Controls.Add(Me.Label18)
        Me.GPB_Spedizione.Controls.Add(Me.TXT_Vettore)
        Me.GPB_Spedizione.Controls.Add(Me.Label22)
        Me.GPB_Spedizione.Controls.Add(Me.Label27)
        Me.GPB_Spedizione.Controls.Add(Me.TXT_SpeseSpedizione)
        Me.GPB_Spedizione.Controls.Add(Me.TXT_CodVettore)
        Me.GPB_Spedizione.Controls.Add(Me.CMD_ListaVettori)
        Me.GPB_Spedizione.Controls.Add(Me.TXT_Colli)
        Me.GPB_Spedizione.Controls.Add(Me.TXT_AspettoEstBeni)
        Me.GPB_Spedizione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GPB_Spedizione.Location = New System.Drawing.Point(8, 336)
        Me.GPB_Spedizione.Name = "GPB_Spedizione"
        Me.GPB_Spedizione.Size = New System.Drawing.Size(507, 66)
        Me.GPB_Spedizione.TabIndex = 17
        Me.GPB_Spedizione.TabStop = False
        Me.GPB_Spedizione.Text = "Trasporto"
        '
        'TXT_Trasporto
        '
        Me.TXT_Trasporto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Trasporto.Location = New System.Drawing.Point(64, 40)
        Me.TXT_Trasporto.Name = "TXT_Trasporto"
        Me.TXT_Trasporto.Size = New System.Drawing.Size(80, 20)
        Me.TXT_Trasporto.TabIndex = 20
        '
        'CMD_Impostazioni
        '
        Me.CMD_Impostazioni.BackColor = System.Drawing.Color.Gainsboro
        Me.CMD_Impostazioni.Location = New System.Drawing.Point(696, 16)
        Me.CMD_Impostazioni.Name = "CMD_Impostazioni"
        Me.CMD_Impostazioni.Size = New System.Drawing.Size(80, 24)
        Me.CMD_Impostazioni.TabIndex = 1
        Me.CMD_Impostazioni.Text = "Impostazioni"
        Me.CMD_Impostazioni.UseVisualStyleBackColor = False
        '
        'StatusBar1
        '
        Me.StatusBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar1.Location = New System.Drawing.Point(0, 497)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(784, 22)
        Me.StatusBar1.TabIndex = 100
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 50
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "F2: Lista Articoli, F3: Lista Anagrafiche, F4: Lista Pagamenti, F5 Lista Vettori"
        Me.StatusBarPanel2.Width = 717
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DG_Seleziona, Me.DG_CodRIgaDOcumento, Me.DG_RCodarticolo, Me.DG_Codarticolo, Me.DG_Descrizione, Me.DG_Tipologia, Me.DG_UnitaMisura, Me.DG_Quantita, Me.DG_Prezzo, Me.DG_ScontoUno, Me.DG_ScontoDue, Me.DG_Iva, Me.DG_Imponibile, Me.DG_Importo})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView1.Location = New System.Drawing.Point(8, 190)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(768, 140)
        Me.DataGridView1.TabIndex = 103
        '
        'DG_Seleziona
        '
        Me.DG_Seleziona.Frozen = True
        Me.DG_Seleziona.HeaderText = "Seleziona"
        Me.DG_Seleziona.Name = "DG_Seleziona"
        Me.DG_Seleziona.Text = "Seleziona"
        Me.DG_Seleziona.ToolTipText = "Aggiunti/Modifica articolo"
        Me.DG_Seleziona.UseColumnTextForButtonValue = True
        Me.DG_Seleziona.Width = 60
        '
        'DG_CodRIgaDOcumento
        '
        Me.DG_CodRIgaDOcumento.Frozen = True
        Me.DG_CodRIgaDOcumento.HeaderText = "CodRIgaDOcumento"
        Me.DG_CodRIgaDOcumento.Name = "DG_CodRIgaDOcumento"
        Me.DG_CodRIgaDOcumento.Visible = False
        '
        'DG_RCodarticolo
        '
        Me.DG_RCodarticolo.Frozen = True
        Me.DG_RCodarticolo.HeaderText = "Codarticolo"
        Me.DG_RCodarticolo.Name = "DG_RCodarticolo"
        Me.DG_RCodarticolo.ReadOnly = True
        Me.DG_RCodarticolo.Visible = False
        '
        'DG_Codarticolo
        '
        Me.DG_Codarticolo.Frozen = True
        Me.DG_Codarticolo.HeaderText = "Codice"
        Me.DG_Codarticolo.Name = "DG_Codarticolo"
        Me.DG_Codarticolo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Codarticolo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DG_Codarticolo.Width = 48
        '
        'DG_Descrizione
        '
        Me.DG_Descrizione.Frozen = True
        Me.DG_Descrizione.HeaderText = "Descrizione"
        Me.DG_Descrizione.Name = "DG_Descrizione"
        Me.DG_Descrizione.Width = 180
        '
        'DG_Tipologia
        '
        Me.DG_Tipologia.HeaderText = "Tipologia"
        Me.DG_Tipologia.Name = "DG_Tipologia"
        Me.DG_Tipologia.Width = 70
        '
        'DG_UnitaMisura
        '
        Me.DG_UnitaMisura.HeaderText = "U.M."
        Me.DG_UnitaMisura.Name = "DG_UnitaMisura"
        Me.DG_UnitaMisura.Width = 38
        '
        'DG_Quantita
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.DG_Quantita.DefaultCellStyle = DataGridViewCellStyle6
        Me.DG_Quantita.HeaderText = "Q.ta"
        Me.DG_Quantita.Name = "DG_Quantita"
        Me.DG_Quantita.Width = 39
        '
        'DG_Prezzo
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DG_Prezzo.DefaultCellStyle = DataGridViewCellStyle7
        Me.DG_Prezzo.HeaderText = "Prezzo"
        Me.DG_Prezzo.Name = "DG_Prezzo"
        Me.DG_Prezzo.Width = 50
        '
        'DG_ScontoUno
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DG_ScontoUno.DefaultCellStyle = DataGridViewCellStyle8
        Me.DG_ScontoUno.HeaderText = "Sconto1"
        Me.DG_ScontoUno.Name = "DG_ScontoUno"
        Me.DG_ScontoUno.Width = 50
        '
        'DG_ScontoDue
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DG_ScontoDue.DefaultCellStyle = DataGridViewCellStyle9
        Me.DG_ScontoDue.HeaderText = "Sconto2"
        Me.DG_ScontoDue.Name = "DG_ScontoDue"
        Me.DG_ScontoDue.Width = 50
        '
        'DG_Iva
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DG_Iva.DefaultCellStyle = DataGridViewCellStyle10
        Me.DG_Iva.HeaderText = "Iva"
        Me.DG_Iva.Name = "DG_Iva"
        Me.DG_Iva.Width = 35
        '
        'DG_Imponibile
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DG_Imponibile.DefaultCellStyle = DataGridViewCellStyle11
        Me.DG_Imponibile.HeaderText = "Imponibile"
        Me.DG_Imponibile.Name = "DG_Imponibile"
        Me.DG_Imponibile.ReadOnly = True
        Me.DG_Imponibile.Width = 55
        '
        'DG_Importo
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.DG_Importo.DefaultCellStyle = DataGridViewCellStyle13
        Me.DG_Importo.HeaderText = "Importo"
        Me.DG_Importo.Name = "DG_Importo"
        Me.DG_Importo.ReadOnly = True
        Me.DG_Importo.Width = 45
        '
        'LBL_Messaggio
        '
        Me.LBL_Messaggio.AutoSize = True
        Me.LBL_Messaggio.ForeColor = System.Drawing.Color.Red
        Me.LBL_Messaggio.Location = New System.Drawing.Point(32, 462)
        Me.LBL_Messaggio.Name = "LBL_Messaggio"
        Me.LBL_Messaggio.Size = New System.Drawing.Size(57, 13)
        Me.LBL_Messaggio.TabIndex = 105
        Me.LBL_Messaggio.Text = "messaggio"
        Me.LBL_Messaggio.Visible = False
        '
        'TimerMessaggio
        '
        Me.TimerMessaggio.Interval = 1000
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.LBL_ScorporoIva3)
        Me.GroupBox4.Controls.Add(Me.LBL_ScorporoIva2)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.LBL_ScorporoIva1)
        Me.GroupBox4.Controls.Add(Me.TXT_ScorporoIva3)
        Me.GroupBox4.Controls.Add(Me.TXT_ScorporoIva1)
        Me.GroupBox4.Controls.Add(Me.TXT_ScorporoIva2)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(517, 336)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(75, 80)
        Me.GroupBox4.TabIndex = 109
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " iva"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(24, 62)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 13)
        Me.Label12.TabIndex = 112
        Me.Label12.Text = "%"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(24, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 13)
        Me.Label13.TabIndex = 113
        Me.Label13.Text = "%"
        '
        'LBL_ScorporoIva3
        '
        Me.LBL_ScorporoIva3.AutoSize = True
        Me.LBL_ScorporoIva3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_ScorporoIva3.Location = New System.Drawing.Point(5, 62)
        Me.LBL_ScorporoIva3.Name = "LBL_ScorporoIva3"
        Me.LBL_ScorporoIva3.Size = New System.Drawing.Size(16, 13)
        Me.LBL_ScorporoIva3.TabIndex = 115
        Me.LBL_ScorporoIva3.Text = "   "
        '
        'LBL_ScorporoIva2
        '
        Me.LBL_ScorporoIva2.AutoSize = True
        Me.LBL_ScorporoIva2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_ScorporoIva2.Location = New System.Drawing.Point(5, 38)
        Me.LBL_ScorporoIva2.Name = "LBL_ScorporoIva2"
        Me.LBL_ScorporoIva2.Size = New System.Drawing.Size(13, 13)
        Me.LBL_ScorporoIva2.TabIndex = 114
        Me.LBL_ScorporoIva2.Text = "  "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(25, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 13)
        Me.Label10.TabIndex = 111
        Me.Label10.Text = "%"
        '
        'LBL_ScorporoIva1
        '
        Me.LBL_ScorporoIva1.AutoSize = True
        Me.LBL_ScorporoIva1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_ScorporoIva1.Location = New System.Drawing.Point(6, 18)
        Me.LBL_ScorporoIva1.Name = "LBL_ScorporoIva1"
        Me.LBL_ScorporoIva1.Size = New System.Drawing.Size(13, 13)
        Me.LBL_ScorporoIva1.TabIndex = 113
        Me.LBL_ScorporoIva1.Text = "  "
        '
        'TXT_ScorporoIva3
        '
        Me.TXT_ScorporoIva3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_ScorporoIva3.Location = New System.Drawing.Point(32, 60)
        Me.TXT_ScorporoIva3.Name = "TXT_ScorporoIva3"
        Me.TXT_ScorporoIva3.Size = New System.Drawing.Size(35, 20)
        Me.TXT_ScorporoIva3.TabIndex = 112
        Me.TXT_ScorporoIva3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_ScorporoIva1
        '
        Me.TXT_ScorporoIva1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_ScorporoIva1.Location = New System.Drawing.Point(32, 14)
        Me.TXT_ScorporoIva1.Name = "TXT_ScorporoIva1"
        Me.TXT_ScorporoIva1.Size = New System.Drawing.Size(35, 20)
        Me.TXT_ScorporoIva1.TabIndex = 109
        Me.TXT_ScorporoIva1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_ScorporoIva2
        '
        Me.TXT_ScorporoIva2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_ScorporoIva2.Location = New System.Drawing.Point(32, 36)
        Me.TXT_ScorporoIva2.Name = "TXT_ScorporoIva2"
        Me.TXT_ScorporoIva2.Size = New System.Drawing.Size(35, 20)
        Me.TXT_ScorporoIva2.TabIndex = 110
        Me.TXT_ScorporoIva2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_Iva1
        '
        Me.TXT_Iva1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Iva1.Location = New System.Drawing.Point(616, 398)
        Me.TXT_Iva1.Name = "TXT_Iva1"
        Me.TXT_Iva1.Size = New System.Drawing.Size(80, 20)
        Me.TXT_Iva1.TabIndex = 110
        '
        'TXT_TotImporto
        '
        Me.TXT_TotImporto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_TotImporto.Location = New System.Drawing.Point(704, 352)
        Me.TXT_TotImporto.Name = "TXT_TotImporto"
        Me.TXT_TotImporto.ReadOnly = True
        Me.TXT_TotImporto.Size = New System.Drawing.Size(72, 20)
        Me.TXT_TotImporto.TabIndex = 112
        Me.TXT_TotImporto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(600, 360)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 13)
        Me.Label14.TabIndex = 113
        Me.Label14.Text = "Tot Importo €"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(472, 431)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(106, 59)
        Me.Panel1.TabIndex = 114
        '
        'FRM_Fattura
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(784, 519)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TXT_TotImporto)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TXT_Iva1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.LBL_Messaggio)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.CMD_Impostazioni)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TXT_Sconto)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TXT_PercSconto)
        Me.Controls.Add(Me.TXT_NumPreventivo)
        Me.Controls.Add(Me.TXT_TotIva)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TXT_TotaleFattura)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TXT_TotIva2)
        Me.Controls.Add(Me.TXT_TotIva1)
        Me.Controls.Add(Me.TXT_Iva2)
        Me.Controls.Add(Me.TXT_Imponibile)
        Me.Controls.Add(Me.LBL_TotImponibile)
        Me.Controls.Add(Me.TXT_Iva3)
        Me.Controls.Add(Me.TXT_Note)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TXT_UsoInterno)
        Me.Controls.Add(Me.GPB_Spedizione)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TXT_TipoFattura)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Fattura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GPB_Spedizione.ResumeLayout(False)
        Me.GPB_Spedizione.PerformLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
