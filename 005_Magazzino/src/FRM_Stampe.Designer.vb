<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Stampe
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

    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXT_CodCLiente As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Cliente As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CMD_FineData As System.Windows.Forms.Button
    Friend WithEvents TXT_FIneData As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CMD_InizioData As System.Windows.Forms.Button
    Friend WithEvents TXT_InizioData As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TXT_CodFornitore As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Fornitore As System.Windows.Forms.TextBox
    Friend WithEvents CMD_ListaFornitori As System.Windows.Forms.Button
    Friend WithEvents TXT_CodArticolo As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Articolo As System.Windows.Forms.TextBox
    Friend WithEvents CMD_ListaArticoli As System.Windows.Forms.Button
    Friend WithEvents TXT_Cliente As System.Windows.Forms.TextBox
    Friend WithEvents CBB_Stampe As System.Windows.Forms.ComboBox
    Friend WithEvents CHK_Prova As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_ResoCompensato As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_ProvaVenduta As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_ProvaResa As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Reso As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Scarico As System.Windows.Forms.CheckBox
    Friend WithEvents TXT_TipoStampa As System.Windows.Forms.ComboBox
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CBB_Data As System.Windows.Forms.ComboBox
    Friend WithEvents CHK_Grafico As System.Windows.Forms.CheckBox
    Friend WithEvents GPB_Movimento As System.Windows.Forms.GroupBox

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Stampe))
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.TXT_Cliente = New System.Windows.Forms.TextBox
        Me.TXT_Fornitore = New System.Windows.Forms.TextBox
        Me.TXT_Articolo = New System.Windows.Forms.TextBox
        Me.TXT_FIneData = New System.Windows.Forms.TextBox
        Me.TXT_InizioData = New System.Windows.Forms.TextBox
        Me.CBB_Stampe = New System.Windows.Forms.ComboBox
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.TXT_CodCLiente = New System.Windows.Forms.TextBox
        Me.CMD_Cliente = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TXT_CodFornitore = New System.Windows.Forms.TextBox
        Me.CMD_ListaFornitori = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.TXT_CodArticolo = New System.Windows.Forms.TextBox
        Me.CMD_ListaArticoli = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.CMD_FineData = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.CMD_InizioData = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GPB_Movimento = New System.Windows.Forms.GroupBox
        Me.CHK_Prova = New System.Windows.Forms.CheckBox
        Me.CHK_ResoCompensato = New System.Windows.Forms.CheckBox
        Me.CHK_ProvaVenduta = New System.Windows.Forms.CheckBox
        Me.CHK_ProvaResa = New System.Windows.Forms.CheckBox
        Me.CHK_Reso = New System.Windows.Forms.CheckBox
        Me.CHK_Scarico = New System.Windows.Forms.CheckBox
        Me.TXT_TipoStampa = New System.Windows.Forms.ComboBox
        Me.CBB_Data = New System.Windows.Forms.ComboBox
        Me.label = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.CHK_Grafico = New System.Windows.Forms.CheckBox
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GPB_Movimento.SuspendLayout()
        Me.SuspendLayout()
        '
        'TXT_Cliente
        '
        Me.TXT_Cliente.BackColor = System.Drawing.Color.White
        Me.TXT_Cliente.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Cliente, "Immettere il cliente per visualizzate i documenti relativi")
        Me.TXT_Cliente.Location = New System.Drawing.Point(80, 16)
        Me.TXT_Cliente.Name = "TXT_Cliente"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Cliente, True)
        Me.TXT_Cliente.Size = New System.Drawing.Size(176, 20)
        Me.TXT_Cliente.TabIndex = 20
        '
        'TXT_Fornitore
        '
        Me.TXT_Fornitore.BackColor = System.Drawing.Color.White
        Me.TXT_Fornitore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Fornitore, "Immettere il cliente per visualizzate i documenti relativi")
        Me.TXT_Fornitore.Location = New System.Drawing.Point(80, 40)
        Me.TXT_Fornitore.Name = "TXT_Fornitore"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Fornitore, True)
        Me.TXT_Fornitore.Size = New System.Drawing.Size(176, 20)
        Me.TXT_Fornitore.TabIndex = 25
        '
        'TXT_Articolo
        '
        Me.TXT_Articolo.BackColor = System.Drawing.Color.White
        Me.TXT_Articolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Articolo, "Immettere il cliente per visualizzate i documenti relativi")
        Me.TXT_Articolo.Location = New System.Drawing.Point(80, 64)
        Me.TXT_Articolo.Name = "TXT_Articolo"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Articolo, True)
        Me.TXT_Articolo.Size = New System.Drawing.Size(176, 20)
        Me.TXT_Articolo.TabIndex = 29
        '
        'TXT_FIneData
        '
        Me.TXT_FIneData.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_FIneData, "Data in cui concludere la ricerca, se omesso riportera' la data dell'ultimo documento")
        Me.TXT_FIneData.Location = New System.Drawing.Point(208, 24)
        Me.TXT_FIneData.Name = "TXT_FIneData"
        Me.HelpProvider1.SetShowHelp(Me.TXT_FIneData, True)
        Me.TXT_FIneData.Size = New System.Drawing.Size(64, 20)
        Me.TXT_FIneData.TabIndex = 29
        '
        'TXT_InizioData
        '
        Me.TXT_InizioData.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_InizioData, "Data in cui cominciare la ricerca se omessa parte dalla data del primo documento")
        Me.TXT_InizioData.Location = New System.Drawing.Point(56, 24)
        Me.TXT_InizioData.Name = "TXT_InizioData"
        Me.HelpProvider1.SetShowHelp(Me.TXT_InizioData, True)
        Me.TXT_InizioData.Size = New System.Drawing.Size(64, 20)
        Me.TXT_InizioData.TabIndex = 26
        '
        'CBB_Stampe
        '
        Me.CBB_Stampe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.CBB_Stampe, "visualizza la lista di stampe disponibili")
        Me.CBB_Stampe.Items.AddRange(New Object() {"Riepilogo Ordini Anagrafiche", "Riepilogo Forniture", "Riepilogo Vendita Prodotti Stampe", "Riepilogo Vendita Prodotti Vendita Diretta", "Riepilogo Giornaliero", "Riepilogo Giornaliero Crediti"})
        Me.CBB_Stampe.Location = New System.Drawing.Point(16, 248)
        Me.CBB_Stampe.Name = "CBB_Stampe"
        Me.HelpProvider1.SetShowHelp(Me.CBB_Stampe, True)
        Me.CBB_Stampe.Size = New System.Drawing.Size(296, 21)
        Me.CBB_Stampe.TabIndex = 24
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton2})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(560, 42)
        Me.ToolBar1.TabIndex = 0
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 0
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Stampa"
        Me.ToolBarButton1.Text = "Stampa"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 1
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Esc"
        Me.ToolBarButton2.Text = "Esc"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 288)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(560, 22)
        Me.StatusBar1.TabIndex = 1
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 200
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 300
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Cliente"
        '
        'TXT_CodCLiente
        '
        Me.TXT_CodCLiente.Location = New System.Drawing.Point(296, 16)
        Me.TXT_CodCLiente.Name = "TXT_CodCLiente"
        Me.TXT_CodCLiente.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodCLiente.TabIndex = 22
        Me.TXT_CodCLiente.Visible = False
        '
        'CMD_Cliente
        '
        Me.CMD_Cliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CMD_Cliente.Location = New System.Drawing.Point(264, 16)
        Me.CMD_Cliente.Name = "CMD_Cliente"
        Me.CMD_Cliente.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Cliente.TabIndex = 21
        Me.CMD_Cliente.Text = "..."
        Me.CMD_Cliente.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Fornitore"
        '
        'TXT_CodFornitore
        '
        Me.TXT_CodFornitore.Location = New System.Drawing.Point(296, 40)
        Me.TXT_CodFornitore.Name = "TXT_CodFornitore"
        Me.TXT_CodFornitore.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodFornitore.TabIndex = 27
        Me.TXT_CodFornitore.Visible = False
        '
        'CMD_ListaFornitori
        '
        Me.CMD_ListaFornitori.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CMD_ListaFornitori.Location = New System.Drawing.Point(264, 40)
        Me.CMD_ListaFornitori.Name = "CMD_ListaFornitori"
        Me.CMD_ListaFornitori.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaFornitori.TabIndex = 26
        Me.CMD_ListaFornitori.Text = "..."
        Me.CMD_ListaFornitori.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Articolo"
        '
        'TXT_CodArticolo
        '
        Me.TXT_CodArticolo.Location = New System.Drawing.Point(296, 64)
        Me.TXT_CodArticolo.Name = "TXT_CodArticolo"
        Me.TXT_CodArticolo.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodArticolo.TabIndex = 31
        Me.TXT_CodArticolo.Visible = False
        '
        'CMD_ListaArticoli
        '
        Me.CMD_ListaArticoli.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CMD_ListaArticoli.Location = New System.Drawing.Point(264, 64)
        Me.CMD_ListaArticoli.Name = "CMD_ListaArticoli"
        Me.CMD_ListaArticoli.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaArticoli.TabIndex = 30
        Me.CMD_ListaArticoli.Text = "..."
        Me.CMD_ListaArticoli.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.CMD_FineData)
        Me.GroupBox1.Controls.Add(Me.TXT_FIneData)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.CMD_InizioData)
        Me.GroupBox1.Controls.Add(Me.TXT_InizioData)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 56)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Intervallo Data"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(160, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "A Data"
        '
        'CMD_FineData
        '
        Me.CMD_FineData.Location = New System.Drawing.Point(280, 24)
        Me.CMD_FineData.Name = "CMD_FineData"
        Me.CMD_FineData.Size = New System.Drawing.Size(24, 16)
        Me.CMD_FineData.TabIndex = 30
        Me.CMD_FineData.Text = "..."
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Da Data"
        '
        'CMD_InizioData
        '
        Me.CMD_InizioData.Location = New System.Drawing.Point(128, 24)
        Me.CMD_InizioData.Name = "CMD_InizioData"
        Me.CMD_InizioData.Size = New System.Drawing.Size(24, 16)
        Me.CMD_InizioData.TabIndex = 27
        Me.CMD_InizioData.Text = "..."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TXT_Fornitore)
        Me.GroupBox2.Controls.Add(Me.TXT_CodCLiente)
        Me.GroupBox2.Controls.Add(Me.CMD_ListaArticoli)
        Me.GroupBox2.Controls.Add(Me.CMD_Cliente)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TXT_CodFornitore)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TXT_CodArticolo)
        Me.GroupBox2.Controls.Add(Me.TXT_Articolo)
        Me.GroupBox2.Controls.Add(Me.CMD_ListaFornitori)
        Me.GroupBox2.Controls.Add(Me.TXT_Cliente)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 112)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(312, 104)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        '
        'GPB_Movimento
        '
        Me.GPB_Movimento.Controls.Add(Me.CHK_Prova)
        Me.GPB_Movimento.Controls.Add(Me.CHK_ResoCompensato)
        Me.GPB_Movimento.Controls.Add(Me.CHK_ProvaVenduta)
        Me.GPB_Movimento.Controls.Add(Me.CHK_ProvaResa)
        Me.GPB_Movimento.Controls.Add(Me.CHK_Reso)
        Me.GPB_Movimento.Controls.Add(Me.CHK_Scarico)
        Me.GPB_Movimento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GPB_Movimento.Location = New System.Drawing.Point(328, 48)
        Me.GPB_Movimento.Name = "GPB_Movimento"
        Me.GPB_Movimento.Size = New System.Drawing.Size(224, 168)
        Me.GPB_Movimento.TabIndex = 35
        Me.GPB_Movimento.TabStop = False
        Me.GPB_Movimento.Text = "Movimento da Ricercare"
        '
        'CHK_Prova
        '
        Me.CHK_Prova.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CHK_Prova.Checked = True
        Me.CHK_Prova.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_Prova.Location = New System.Drawing.Point(24, 72)
        Me.CHK_Prova.Name = "CHK_Prova"
        Me.CHK_Prova.Size = New System.Drawing.Size(184, 16)
        Me.CHK_Prova.TabIndex = 5
        Me.CHK_Prova.Text = "Prova"
        '
        'CHK_ResoCompensato
        '
        Me.CHK_ResoCompensato.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CHK_ResoCompensato.Checked = True
        Me.CHK_ResoCompensato.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_ResoCompensato.Location = New System.Drawing.Point(24, 144)
        Me.CHK_ResoCompensato.Name = "CHK_ResoCompensato"
        Me.CHK_ResoCompensato.Size = New System.Drawing.Size(184, 16)
        Me.CHK_ResoCompensato.TabIndex = 4
        Me.CHK_ResoCompensato.Text = "Reso Compensato"
        '
        'CHK_ProvaVenduta
        '
        Me.CHK_ProvaVenduta.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CHK_ProvaVenduta.Checked = True
        Me.CHK_ProvaVenduta.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_ProvaVenduta.Location = New System.Drawing.Point(24, 120)
        Me.CHK_ProvaVenduta.Name = "CHK_ProvaVenduta"
        Me.CHK_ProvaVenduta.Size = New System.Drawing.Size(184, 16)
        Me.CHK_ProvaVenduta.TabIndex = 3
        Me.CHK_ProvaVenduta.Text = "Prova Venduta"
        '
        'CHK_ProvaResa
        '
        Me.CHK_ProvaResa.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CHK_ProvaResa.Checked = True
        Me.CHK_ProvaResa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_ProvaResa.Location = New System.Drawing.Point(24, 96)
        Me.CHK_ProvaResa.Name = "CHK_ProvaResa"
        Me.CHK_ProvaResa.Size = New System.Drawing.Size(184, 16)
        Me.CHK_ProvaResa.TabIndex = 2
        Me.CHK_ProvaResa.Text = "Prova Resa"
        '
        'CHK_Reso
        '
        Me.CHK_Reso.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CHK_Reso.Checked = True
        Me.CHK_Reso.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_Reso.Location = New System.Drawing.Point(24, 48)
        Me.CHK_Reso.Name = "CHK_Reso"
        Me.CHK_Reso.Size = New System.Drawing.Size(184, 16)
        Me.CHK_Reso.TabIndex = 1
        Me.CHK_Reso.Text = "Reso"
        '
        'CHK_Scarico
        '
        Me.CHK_Scarico.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CHK_Scarico.Checked = True
        Me.CHK_Scarico.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_Scarico.Location = New System.Drawing.Point(24, 24)
        Me.CHK_Scarico.Name = "CHK_Scarico"
        Me.CHK_Scarico.Size = New System.Drawing.Size(184, 16)
        Me.CHK_Scarico.TabIndex = 0
        Me.CHK_Scarico.Text = "Scarico"
        '
        'TXT_TipoStampa
        '
        Me.TXT_TipoStampa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_TipoStampa.Items.AddRange(New Object() {"Preventivo", "Fattura", "D.d.T"})
        Me.TXT_TipoStampa.Location = New System.Drawing.Point(416, 224)
        Me.TXT_TipoStampa.Name = "TXT_TipoStampa"
        Me.TXT_TipoStampa.Size = New System.Drawing.Size(136, 21)
        Me.TXT_TipoStampa.TabIndex = 36
        '
        'CBB_Data
        '
        Me.CBB_Data.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBB_Data.Enabled = False
        Me.CBB_Data.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBB_Data.Items.AddRange(New Object() {"Data", "Giorno", "Mese", "Trimestre", "Anno"})
        Me.CBB_Data.Location = New System.Drawing.Point(464, 248)
        Me.CBB_Data.Name = "CBB_Data"
        Me.CBB_Data.Size = New System.Drawing.Size(88, 21)
        Me.CBB_Data.TabIndex = 37
        Me.CBB_Data.Text = "Data"
        '
        'label
        '
        Me.label.AutoSize = True
        Me.label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.label.Location = New System.Drawing.Point(336, 256)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(118, 13)
        Me.label.TabIndex = 38
        Me.label.Text = "Raggruppa Ricerca per"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(336, 224)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Tipo Stampa"
        '
        'CHK_Grafico
        '
        Me.CHK_Grafico.AutoSize = True
        Me.CHK_Grafico.Location = New System.Drawing.Point(136, 12)
        Me.CHK_Grafico.Name = "CHK_Grafico"
        Me.CHK_Grafico.Size = New System.Drawing.Size(97, 17)
        Me.CHK_Grafico.TabIndex = 40
        Me.CHK_Grafico.Text = "Stampa grafico"
        Me.CHK_Grafico.UseVisualStyleBackColor = True
        '
        'FRM_Stampe
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(560, 310)
        Me.Controls.Add(Me.CHK_Grafico)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.label)
        Me.Controls.Add(Me.CBB_Data)
        Me.Controls.Add(Me.TXT_TipoStampa)
        Me.Controls.Add(Me.GPB_Movimento)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CBB_Stampe)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Stampe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stampe"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GPB_Movimento.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
