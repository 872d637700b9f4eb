<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Anagrafica
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Anagrafiche As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TXT_Note As System.Windows.Forms.TextBox
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMD_Documento As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CMD_Data As System.Windows.Forms.Button
    Friend WithEvents TXT_Nominativo As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Documento As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CodiceDocumento As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Provincia As System.Windows.Forms.TextBox
    Friend WithEvents TXT_EMail As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Cap As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Citta As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Indirizzo As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CodDocumento As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Telefono As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Cellulare As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Provincia As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TXT_Fido As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TXT_LuogoNascita As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CapNascita As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CodNazionalita As System.Windows.Forms.TextBox
    Friend WithEvents TXT_provinciaNascita As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Nazionalita As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Citta As System.Windows.Forms.Button
    Friend WithEvents ToolBarButton8 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton9 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton10 As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMD_CittaNascita As System.Windows.Forms.Button
    Friend WithEvents CMD_ProvinciaNascita As System.Windows.Forms.Button
    Friend WithEvents CMD_Nazionalita As System.Windows.Forms.Button
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TXT_CodFiscale As System.Windows.Forms.TextBox
    Friend WithEvents TXT_RigaNominativo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CHK_PersonaFisica As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_EsenteIVa As System.Windows.Forms.CheckBox
    Friend WithEvents TXT_Sconto As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TXT_IvaPredefinita As System.Windows.Forms.TextBox
    Friend WithEvents TXT_DataNascita As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CBB_Listino As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TXT_Password As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Username As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CHK_Cliente As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Trasportatore As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_FOrnitore As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Mediatore As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Vettore As System.Windows.Forms.CheckBox
    Friend WithEvents TXT_Partiva As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TXT_Descrizione2 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents CHK_Personale As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Agente As System.Windows.Forms.CheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Anagrafica))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TXT_Nominativo = New System.Windows.Forms.TextBox
        Me.TXT_Documento = New System.Windows.Forms.TextBox
        Me.TXT_CodiceDocumento = New System.Windows.Forms.TextBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.TXT_CodFiscale = New System.Windows.Forms.TextBox
        Me.TXT_RigaNominativo = New System.Windows.Forms.TextBox
        Me.CBB_Listino = New System.Windows.Forms.ComboBox
        Me.CHK_Cliente = New System.Windows.Forms.CheckBox
        Me.CHK_Trasportatore = New System.Windows.Forms.CheckBox
        Me.CHK_FOrnitore = New System.Windows.Forms.CheckBox
        Me.TXT_Password = New System.Windows.Forms.TextBox
        Me.TXT_Username = New System.Windows.Forms.TextBox
        Me.CHK_Mediatore = New System.Windows.Forms.CheckBox
        Me.CHK_Vettore = New System.Windows.Forms.CheckBox
        Me.TXT_Partiva = New System.Windows.Forms.TextBox
        Me.TXT_Descrizione2 = New System.Windows.Forms.TextBox
        Me.CHK_Personale = New System.Windows.Forms.CheckBox
        Me.CHK_Agente = New System.Windows.Forms.CheckBox
        Me.CMD_Citta = New System.Windows.Forms.Button
        Me.CMD_Provincia = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TXT_Telefono = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TXT_Cellulare = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TXT_Provincia = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TXT_EMail = New System.Windows.Forms.TextBox
        Me.TXT_Cap = New System.Windows.Forms.TextBox
        Me.TXT_Citta = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TXT_Indirizzo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TXT_DataNascita = New System.Windows.Forms.TextBox
        Me.CMD_CittaNascita = New System.Windows.Forms.Button
        Me.CMD_ProvinciaNascita = New System.Windows.Forms.Button
        Me.CMD_Data = New System.Windows.Forms.Button
        Me.TXT_LuogoNascita = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TXT_CapNascita = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TXT_CodNazionalita = New System.Windows.Forms.TextBox
        Me.CMD_Nazionalita = New System.Windows.Forms.Button
        Me.TXT_provinciaNascita = New System.Windows.Forms.TextBox
        Me.TXT_Nazionalita = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label21 = New System.Windows.Forms.Label
        Me.TXT_IvaPredefinita = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TXT_Sconto = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.CHK_EsenteIVa = New System.Windows.Forms.CheckBox
        Me.CHK_PersonaFisica = New System.Windows.Forms.CheckBox
        Me.TXT_Fido = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.CMD_Documento = New System.Windows.Forms.Button
        Me.TXT_CodDocumento = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TXT_Note = New System.Windows.Forms.TextBox
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.Anagrafiche = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton10 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton9 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton8 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.Anagrafiche, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label2.Location = New System.Drawing.Point(24, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Nominativo"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label3.Location = New System.Drawing.Point(8, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Documento"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Codice Documento"
        '
        'TXT_Nominativo
        '
        Me.TXT_Nominativo.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.HelpProvider1.SetHelpKeyword(Me.TXT_Nominativo, "")
        Me.HelpProvider1.SetHelpString(Me.TXT_Nominativo, "Nome del Cliente o Ragione Sociale della Ditta")
        Me.TXT_Nominativo.Location = New System.Drawing.Point(152, 64)
        Me.TXT_Nominativo.MaxLength = 50
        Me.TXT_Nominativo.Name = "TXT_Nominativo"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Nominativo, True)
        Me.TXT_Nominativo.Size = New System.Drawing.Size(312, 20)
        Me.TXT_Nominativo.TabIndex = 0
        '
        'TXT_Documento
        '
        Me.TXT_Documento.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.HelpProvider1.SetHelpKeyword(Me.TXT_Documento, "")
        Me.HelpProvider1.SetHelpString(Me.TXT_Documento, "Tipo di Documento di identita' spingere il Pulsante per visualizzare la Lista")
        Me.TXT_Documento.Location = New System.Drawing.Point(120, 40)
        Me.TXT_Documento.MaxLength = 50
        Me.TXT_Documento.Name = "TXT_Documento"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Documento, True)
        Me.TXT_Documento.Size = New System.Drawing.Size(232, 20)
        Me.TXT_Documento.TabIndex = 2
        '
        'TXT_CodiceDocumento
        '
        Me.TXT_CodiceDocumento.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.HelpProvider1.SetHelpKeyword(Me.TXT_CodiceDocumento, "")
        Me.HelpProvider1.SetHelpString(Me.TXT_CodiceDocumento, "Codice del Documento di identita'")
        Me.TXT_CodiceDocumento.Location = New System.Drawing.Point(120, 64)
        Me.TXT_CodiceDocumento.Name = "TXT_CodiceDocumento"
        Me.HelpProvider1.SetShowHelp(Me.TXT_CodiceDocumento, True)
        Me.TXT_CodiceDocumento.Size = New System.Drawing.Size(312, 20)
        Me.TXT_CodiceDocumento.TabIndex = 4
        '
        'TXT_CodFiscale
        '
        Me.TXT_CodFiscale.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.HelpProvider1.SetHelpString(Me.TXT_CodFiscale, "in questa casella  possibile inserire sia il codice fiscale, sia la partita iva")
        Me.TXT_CodFiscale.Location = New System.Drawing.Point(368, 128)
        Me.TXT_CodFiscale.MaxLength = 20
        Me.TXT_CodFiscale.Name = "TXT_CodFiscale"
        Me.HelpProvider1.SetShowHelp(Me.TXT_CodFiscale, True)
        Me.TXT_CodFiscale.Size = New System.Drawing.Size(96, 20)
        Me.TXT_CodFiscale.TabIndex = 2
        '
        'TXT_RigaNominativo
        '
        Me.TXT_RigaNominativo.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.HelpProvider1.SetHelpKeyword(Me.TXT_RigaNominativo, "")
        Me.HelpProvider1.SetHelpString(Me.TXT_RigaNominativo, "Nel caso di una ditta, immettere qui intestazione")
        Me.TXT_RigaNominativo.Location = New System.Drawing.Point(152, 88)
        Me.TXT_RigaNominativo.MaxLength = 50
        Me.TXT_RigaNominativo.Name = "TXT_RigaNominativo"
        Me.HelpProvider1.SetShowHelp(Me.TXT_RigaNominativo, True)
        Me.TXT_RigaNominativo.Size = New System.Drawing.Size(312, 20)
        Me.TXT_RigaNominativo.TabIndex = 1
        '
        'CBB_Listino
        '
        Me.HelpProvider1.SetHelpString(Me.CBB_Listino, "Determina il listino prezzi da associare a questo cliente")
        Me.CBB_Listino.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.CBB_Listino.Location = New System.Drawing.Point(384, 96)
        Me.CBB_Listino.Name = "CBB_Listino"
        Me.HelpProvider1.SetShowHelp(Me.CBB_Listino, True)
        Me.CBB_Listino.Size = New System.Drawing.Size(48, 21)
        Me.CBB_Listino.TabIndex = 35
        Me.CBB_Listino.Text = "1"
        '
        'CHK_Cliente
        '
        Me.CHK_Cliente.Checked = True
        Me.CHK_Cliente.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_Cliente.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_Cliente, "selezionando questa opzione, questo utente verra visualizzato nella lista dei clienti e verra trattato come un cliente")
        Me.CHK_Cliente.Location = New System.Drawing.Point(16, 8)
        Me.CHK_Cliente.Name = "CHK_Cliente"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Cliente, True)
        Me.CHK_Cliente.Size = New System.Drawing.Size(104, 24)
        Me.CHK_Cliente.TabIndex = 0
        Me.CHK_Cliente.Text = "Cliente"
        '
        'CHK_Trasportatore
        '
        Me.CHK_Trasportatore.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_Trasportatore, "selezionando questa opzione, questo utente verra visualizzato nella lista dei trasportatorii e verra trattato come un trasportatore")
        Me.CHK_Trasportatore.Location = New System.Drawing.Point(16, 56)
        Me.CHK_Trasportatore.Name = "CHK_Trasportatore"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Trasportatore, True)
        Me.CHK_Trasportatore.Size = New System.Drawing.Size(104, 24)
        Me.CHK_Trasportatore.TabIndex = 2
        Me.CHK_Trasportatore.Text = "Trasportatore"
        '
        'CHK_FOrnitore
        '
        Me.CHK_FOrnitore.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_FOrnitore, "selezionando questa opzione, questo utente verra visualizzato nella lista dei forntori e verra trattato come un fornitore")
        Me.CHK_FOrnitore.Location = New System.Drawing.Point(16, 32)
        Me.CHK_FOrnitore.Name = "CHK_FOrnitore"
        Me.HelpProvider1.SetShowHelp(Me.CHK_FOrnitore, True)
        Me.CHK_FOrnitore.Size = New System.Drawing.Size(104, 24)
        Me.CHK_FOrnitore.TabIndex = 3
        Me.CHK_FOrnitore.Text = "Fornitore"
        '
        'TXT_Password
        '
        Me.TXT_Password.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.HelpProvider1.SetHelpKeyword(Me.TXT_Password, "")
        Me.HelpProvider1.SetHelpString(Me.TXT_Password, "Password per accedere al sito web")
        Me.TXT_Password.Location = New System.Drawing.Point(344, 80)
        Me.TXT_Password.MaxLength = 50
        Me.TXT_Password.Name = "TXT_Password"
        Me.TXT_Password.PasswordChar = "*"c
        Me.HelpProvider1.SetShowHelp(Me.TXT_Password, True)
        Me.TXT_Password.Size = New System.Drawing.Size(120, 20)
        Me.TXT_Password.TabIndex = 16
        '
        'TXT_Username
        '
        Me.TXT_Username.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.HelpProvider1.SetHelpKeyword(Me.TXT_Username, "")
        Me.HelpProvider1.SetHelpString(Me.TXT_Username, "Username per l'accesso al sito web")
        Me.TXT_Username.Location = New System.Drawing.Point(344, 56)
        Me.TXT_Username.MaxLength = 50
        Me.TXT_Username.Name = "TXT_Username"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Username, True)
        Me.TXT_Username.Size = New System.Drawing.Size(120, 20)
        Me.TXT_Username.TabIndex = 14
        '
        'CHK_Mediatore
        '
        Me.CHK_Mediatore.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_Mediatore, "selezionando questa opzione, questo utente verra visualizzato nella lista dei mediatori e verra trattato come mediatore")
        Me.CHK_Mediatore.Location = New System.Drawing.Point(16, 104)
        Me.CHK_Mediatore.Name = "CHK_Mediatore"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Mediatore, True)
        Me.CHK_Mediatore.Size = New System.Drawing.Size(104, 24)
        Me.CHK_Mediatore.TabIndex = 18
        Me.CHK_Mediatore.Text = "Mediatore"
        '
        'CHK_Vettore
        '
        Me.CHK_Vettore.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_Vettore, "selezionando questa opzione, questo utente verra visualizzato nella lista dei vettori e verra trattato come un vettore")
        Me.CHK_Vettore.Location = New System.Drawing.Point(16, 128)
        Me.CHK_Vettore.Name = "CHK_Vettore"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Vettore, True)
        Me.CHK_Vettore.Size = New System.Drawing.Size(104, 24)
        Me.CHK_Vettore.TabIndex = 19
        Me.CHK_Vettore.Text = "Vettore"
        '
        'TXT_Partiva
        '
        Me.TXT_Partiva.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.HelpProvider1.SetHelpString(Me.TXT_Partiva, "in questa casella  possibile inserire sia il codice fiscale, sia la partita iva")
        Me.TXT_Partiva.Location = New System.Drawing.Point(152, 136)
        Me.TXT_Partiva.MaxLength = 20
        Me.TXT_Partiva.Name = "TXT_Partiva"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Partiva, True)
        Me.TXT_Partiva.Size = New System.Drawing.Size(208, 20)
        Me.TXT_Partiva.TabIndex = 28
        '
        'TXT_Descrizione2
        '
        Me.TXT_Descrizione2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.HelpProvider1.SetHelpString(Me.TXT_Descrizione2, "in questa casella  possibile inserire sia il codice fiscale, sia la partita iva")
        Me.TXT_Descrizione2.Location = New System.Drawing.Point(152, 112)
        Me.TXT_Descrizione2.MaxLength = 20
        Me.TXT_Descrizione2.Name = "TXT_Descrizione2"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Descrizione2, True)
        Me.TXT_Descrizione2.Size = New System.Drawing.Size(312, 20)
        Me.TXT_Descrizione2.TabIndex = 30
        '
        'CHK_Personale
        '
        Me.CHK_Personale.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_Personale, "selezionando questa opzione, questo utente verra visualizzato nella lista del personale  e verra trattato come personale")
        Me.CHK_Personale.Location = New System.Drawing.Point(120, 8)
        Me.CHK_Personale.Name = "CHK_Personale"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Personale, True)
        Me.CHK_Personale.Size = New System.Drawing.Size(104, 24)
        Me.CHK_Personale.TabIndex = 20
        Me.CHK_Personale.Text = "Personale"
        '
        'CHK_Agente
        '
        Me.CHK_Agente.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_Agente, "selezionando questa opzione, questo utente verra visualizzato nella lista degli Agenti e verra trattato come un Agente")
        Me.CHK_Agente.Location = New System.Drawing.Point(16, 80)
        Me.CHK_Agente.Name = "CHK_Agente"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Agente, True)
        Me.CHK_Agente.Size = New System.Drawing.Size(72, 24)
        Me.CHK_Agente.TabIndex = 21
        Me.CHK_Agente.Text = "Agente"
        '
        'CMD_Citta
        '
        Me.HelpProvider1.SetHelpString(Me.CMD_Citta, "visualizza la lista delle città salvate nel database")
        Me.CMD_Citta.Location = New System.Drawing.Point(400, 48)
        Me.CMD_Citta.Name = "CMD_Citta"
        Me.HelpProvider1.SetShowHelp(Me.CMD_Citta, True)
        Me.CMD_Citta.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Citta.TabIndex = 5
        Me.CMD_Citta.Text = "..."
        '
        'CMD_Provincia
        '
        Me.HelpProvider1.SetHelpString(Me.CMD_Provincia, "Visualizza la lista delle provincie contenute nel database")
        Me.CMD_Provincia.Location = New System.Drawing.Point(400, 72)
        Me.CMD_Provincia.Name = "CMD_Provincia"
        Me.HelpProvider1.SetShowHelp(Me.CMD_Provincia, True)
        Me.CMD_Provincia.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Provincia.TabIndex = 8
        Me.CMD_Provincia.Text = ".."
        '
        'TabControl1
        '
        Me.TabControl1.CausesValidation = False
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 160)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(488, 184)
        Me.TabControl1.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CMD_Citta)
        Me.TabPage1.Controls.Add(Me.CMD_Provincia)
        Me.TabPage1.Controls.Add(Me.TXT_Telefono)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.TXT_Cellulare)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.TXT_Provincia)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.TXT_EMail)
        Me.TabPage1.Controls.Add(Me.TXT_Cap)
        Me.TabPage1.Controls.Add(Me.TXT_Citta)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TXT_Indirizzo)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TXT_CodFiscale)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(480, 158)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Recapiti"
        '
        'TXT_Telefono
        '
        Me.TXT_Telefono.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Telefono.Location = New System.Drawing.Point(232, 128)
        Me.TXT_Telefono.MaxLength = 20
        Me.TXT_Telefono.Name = "TXT_Telefono"
        Me.TXT_Telefono.Size = New System.Drawing.Size(72, 20)
        Me.TXT_Telefono.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(176, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Telefono"
        '
        'TXT_Cellulare
        '
        Me.TXT_Cellulare.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Cellulare.Location = New System.Drawing.Point(72, 128)
        Me.TXT_Cellulare.MaxLength = 20
        Me.TXT_Cellulare.Name = "TXT_Cellulare"
        Me.TXT_Cellulare.Size = New System.Drawing.Size(96, 20)
        Me.TXT_Cellulare.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Cellulare"
        '
        'TXT_Provincia
        '
        Me.TXT_Provincia.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Provincia.Location = New System.Drawing.Point(232, 72)
        Me.TXT_Provincia.MaxLength = 50
        Me.TXT_Provincia.Name = "TXT_Provincia"
        Me.TXT_Provincia.Size = New System.Drawing.Size(144, 20)
        Me.TXT_Provincia.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(152, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 16)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Provincia"
        '
        'TXT_EMail
        '
        Me.TXT_EMail.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_EMail.Location = New System.Drawing.Point(72, 104)
        Me.TXT_EMail.MaxLength = 50
        Me.TXT_EMail.Name = "TXT_EMail"
        Me.TXT_EMail.Size = New System.Drawing.Size(392, 20)
        Me.TXT_EMail.TabIndex = 9
        '
        'TXT_Cap
        '
        Me.TXT_Cap.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Cap.Location = New System.Drawing.Point(72, 72)
        Me.TXT_Cap.MaxLength = 5
        Me.TXT_Cap.Name = "TXT_Cap"
        Me.TXT_Cap.Size = New System.Drawing.Size(56, 20)
        Me.TXT_Cap.TabIndex = 6
        '
        'TXT_Citta
        '
        Me.TXT_Citta.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Citta.Location = New System.Drawing.Point(72, 48)
        Me.TXT_Citta.MaxLength = 50
        Me.TXT_Citta.Name = "TXT_Citta"
        Me.TXT_Citta.Size = New System.Drawing.Size(304, 20)
        Me.TXT_Citta.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "E-Mail"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "C.A.P."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Citta'"
        '
        'TXT_Indirizzo
        '
        Me.TXT_Indirizzo.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Indirizzo.Location = New System.Drawing.Point(72, 16)
        Me.TXT_Indirizzo.MaxLength = 50
        Me.TXT_Indirizzo.Name = "TXT_Indirizzo"
        Me.TXT_Indirizzo.Size = New System.Drawing.Size(392, 20)
        Me.TXT_Indirizzo.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Indirizzo"
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label17.Location = New System.Drawing.Point(312, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 16)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "Cod. Fisc"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TXT_DataNascita)
        Me.TabPage3.Controls.Add(Me.CMD_CittaNascita)
        Me.TabPage3.Controls.Add(Me.CMD_ProvinciaNascita)
        Me.TabPage3.Controls.Add(Me.CMD_Data)
        Me.TabPage3.Controls.Add(Me.TXT_LuogoNascita)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.TXT_CapNascita)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.TXT_CodNazionalita)
        Me.TabPage3.Controls.Add(Me.CMD_Nazionalita)
        Me.TabPage3.Controls.Add(Me.TXT_provinciaNascita)
        Me.TabPage3.Controls.Add(Me.TXT_Nazionalita)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(480, 158)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Nascita"
        '
        'TXT_DataNascita
        '
        Me.TXT_DataNascita.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_DataNascita.Location = New System.Drawing.Point(376, 48)
        Me.TXT_DataNascita.MaxLength = 12
        Me.TXT_DataNascita.Name = "TXT_DataNascita"
        Me.TXT_DataNascita.Size = New System.Drawing.Size(56, 20)
        Me.TXT_DataNascita.TabIndex = 18
        '
        'CMD_CittaNascita
        '
        Me.CMD_CittaNascita.Location = New System.Drawing.Point(296, 48)
        Me.CMD_CittaNascita.Name = "CMD_CittaNascita"
        Me.CMD_CittaNascita.Size = New System.Drawing.Size(24, 16)
        Me.CMD_CittaNascita.TabIndex = 17
        Me.CMD_CittaNascita.Text = "..."
        '
        'CMD_ProvinciaNascita
        '
        Me.CMD_ProvinciaNascita.Location = New System.Drawing.Point(296, 80)
        Me.CMD_ProvinciaNascita.Name = "CMD_ProvinciaNascita"
        Me.CMD_ProvinciaNascita.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ProvinciaNascita.TabIndex = 15
        Me.CMD_ProvinciaNascita.Text = "..."
        '
        'CMD_Data
        '
        Me.CMD_Data.Location = New System.Drawing.Point(448, 48)
        Me.CMD_Data.Name = "CMD_Data"
        Me.CMD_Data.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Data.TabIndex = 14
        Me.CMD_Data.Text = "..."
        '
        'TXT_LuogoNascita
        '
        Me.TXT_LuogoNascita.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_LuogoNascita.Location = New System.Drawing.Point(128, 48)
        Me.TXT_LuogoNascita.MaxLength = 50
        Me.TXT_LuogoNascita.Name = "TXT_LuogoNascita"
        Me.TXT_LuogoNascita.Size = New System.Drawing.Size(152, 20)
        Me.TXT_LuogoNascita.TabIndex = 4
        '
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label19.Location = New System.Drawing.Point(328, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 16)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Data Nascita"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.GroupBox1.Location = New System.Drawing.Point(360, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(112, 64)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sesso"
        '
        'RadioButton2
        '
        Me.RadioButton2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.RadioButton2.Location = New System.Drawing.Point(16, 40)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(80, 16)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Femminile"
        '
        'RadioButton1
        '
        Me.RadioButton1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.RadioButton1.Location = New System.Drawing.Point(16, 16)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(72, 16)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "Maschile"
        '
        'TXT_CapNascita
        '
        Me.TXT_CapNascita.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_CapNascita.Location = New System.Drawing.Point(128, 104)
        Me.TXT_CapNascita.MaxLength = 5
        Me.TXT_CapNascita.Name = "TXT_CapNascita"
        Me.TXT_CapNascita.Size = New System.Drawing.Size(72, 20)
        Me.TXT_CapNascita.TabIndex = 6
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label18.Location = New System.Drawing.Point(8, 104)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 16)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "C.A.P."
        '
        'TXT_CodNazionalita
        '
        Me.TXT_CodNazionalita.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_CodNazionalita.Location = New System.Drawing.Point(368, 16)
        Me.TXT_CodNazionalita.Name = "TXT_CodNazionalita"
        Me.TXT_CodNazionalita.Size = New System.Drawing.Size(56, 20)
        Me.TXT_CodNazionalita.TabIndex = 7
        Me.TXT_CodNazionalita.Visible = False
        '
        'CMD_Nazionalita
        '
        Me.CMD_Nazionalita.CausesValidation = False
        Me.CMD_Nazionalita.Location = New System.Drawing.Point(296, 16)
        Me.CMD_Nazionalita.Name = "CMD_Nazionalita"
        Me.CMD_Nazionalita.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Nazionalita.TabIndex = 6
        Me.CMD_Nazionalita.Text = "..."
        '
        'TXT_provinciaNascita
        '
        Me.TXT_provinciaNascita.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_provinciaNascita.Location = New System.Drawing.Point(128, 80)
        Me.TXT_provinciaNascita.MaxLength = 50
        Me.TXT_provinciaNascita.Name = "TXT_provinciaNascita"
        Me.TXT_provinciaNascita.Size = New System.Drawing.Size(152, 20)
        Me.TXT_provinciaNascita.TabIndex = 5
        '
        'TXT_Nazionalita
        '
        Me.TXT_Nazionalita.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Nazionalita.Location = New System.Drawing.Point(128, 16)
        Me.TXT_Nazionalita.MaxLength = 50
        Me.TXT_Nazionalita.Name = "TXT_Nazionalita"
        Me.TXT_Nazionalita.Size = New System.Drawing.Size(152, 20)
        Me.TXT_Nazionalita.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label16.Location = New System.Drawing.Point(8, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 24)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Provincia"
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label15.Location = New System.Drawing.Point(8, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 24)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Luogo Nascita"
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label14.Location = New System.Drawing.Point(8, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 16)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Nazionalita'"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.CBB_Listino)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.TXT_IvaPredefinita)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.TXT_Sconto)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.CHK_EsenteIVa)
        Me.TabPage4.Controls.Add(Me.CHK_PersonaFisica)
        Me.TabPage4.Controls.Add(Me.TXT_Fido)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.CMD_Documento)
        Me.TabPage4.Controls.Add(Me.TXT_CodiceDocumento)
        Me.TabPage4.Controls.Add(Me.TXT_CodDocumento)
        Me.TabPage4.Controls.Add(Me.TXT_Documento)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(480, 158)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Altri Dati"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label21.Location = New System.Drawing.Point(344, 96)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 13)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "Listino"
        '
        'TXT_IvaPredefinita
        '
        Me.TXT_IvaPredefinita.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_IvaPredefinita.Location = New System.Drawing.Point(264, 120)
        Me.TXT_IvaPredefinita.Name = "TXT_IvaPredefinita"
        Me.TXT_IvaPredefinita.Size = New System.Drawing.Size(64, 20)
        Me.TXT_IvaPredefinita.TabIndex = 32
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label20.Location = New System.Drawing.Point(176, 120)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(86, 13)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "Iva Predefinita %"
        '
        'TXT_Sconto
        '
        Me.TXT_Sconto.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Sconto.Location = New System.Drawing.Point(264, 96)
        Me.TXT_Sconto.Name = "TXT_Sconto"
        Me.TXT_Sconto.Size = New System.Drawing.Size(64, 20)
        Me.TXT_Sconto.TabIndex = 30
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label13.Location = New System.Drawing.Point(176, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Sconto %"
        '
        'CHK_EsenteIVa
        '
        Me.CHK_EsenteIVa.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CHK_EsenteIVa.Location = New System.Drawing.Point(32, 120)
        Me.CHK_EsenteIVa.Name = "CHK_EsenteIVa"
        Me.CHK_EsenteIVa.Size = New System.Drawing.Size(88, 16)
        Me.CHK_EsenteIVa.TabIndex = 29
        Me.CHK_EsenteIVa.Text = "Esente Iva"
        '
        'CHK_PersonaFisica
        '
        Me.CHK_PersonaFisica.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CHK_PersonaFisica.Location = New System.Drawing.Point(32, 96)
        Me.CHK_PersonaFisica.Name = "CHK_PersonaFisica"
        Me.CHK_PersonaFisica.Size = New System.Drawing.Size(104, 16)
        Me.CHK_PersonaFisica.TabIndex = 28
        Me.CHK_PersonaFisica.Text = "Persona Fisica"
        '
        'TXT_Fido
        '
        Me.TXT_Fido.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Fido.Location = New System.Drawing.Point(120, 8)
        Me.TXT_Fido.Name = "TXT_Fido"
        Me.TXT_Fido.Size = New System.Drawing.Size(208, 20)
        Me.TXT_Fido.TabIndex = 14
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label10.Location = New System.Drawing.Point(8, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Fido Cliente"
        '
        'CMD_Documento
        '
        Me.CMD_Documento.CausesValidation = False
        Me.CMD_Documento.Location = New System.Drawing.Point(360, 40)
        Me.CMD_Documento.Name = "CMD_Documento"
        Me.CMD_Documento.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Documento.TabIndex = 3
        Me.CMD_Documento.Text = "..."
        '
        'TXT_CodDocumento
        '
        Me.TXT_CodDocumento.Location = New System.Drawing.Point(392, 40)
        Me.TXT_CodDocumento.Name = "TXT_CodDocumento"
        Me.TXT_CodDocumento.Size = New System.Drawing.Size(40, 20)
        Me.TXT_CodDocumento.TabIndex = 11
        Me.TXT_CodDocumento.Visible = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.CHK_Agente)
        Me.TabPage5.Controls.Add(Me.CHK_Personale)
        Me.TabPage5.Controls.Add(Me.CHK_Vettore)
        Me.TabPage5.Controls.Add(Me.CHK_Mediatore)
        Me.TabPage5.Controls.Add(Me.TXT_Password)
        Me.TabPage5.Controls.Add(Me.TXT_Username)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Controls.Add(Me.Label23)
        Me.TabPage5.Controls.Add(Me.CHK_FOrnitore)
        Me.TabPage5.Controls.Add(Me.CHK_Trasportatore)
        Me.TabPage5.Controls.Add(Me.CHK_Cliente)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(480, 158)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Dettaglio"
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label22.Location = New System.Drawing.Point(280, 80)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 16)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "Password"
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label23.Location = New System.Drawing.Point(280, 56)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 16)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "Username"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TXT_Note)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(480, 158)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Note"
        '
        'TXT_Note
        '
        Me.TXT_Note.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Note.Location = New System.Drawing.Point(8, 8)
        Me.TXT_Note.Multiline = True
        Me.TXT_Note.Name = "TXT_Note"
        Me.TXT_Note.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_Note.Size = New System.Drawing.Size(464, 144)
        Me.TXT_Note.TabIndex = 14
        '
        'StatusBar1
        '
        Me.StatusBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar1.Location = New System.Drawing.Point(0, 351)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Anagrafiche, Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(506, 24)
        Me.StatusBar1.TabIndex = 9
        '
        'Anagrafiche
        '
        Me.Anagrafiche.Name = "Anagrafiche"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 389
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton10, Me.ToolBarButton3, Me.ToolBarButton5, Me.ToolBarButton6, Me.ToolBarButton9, Me.ToolBarButton8, Me.ToolBarButton7})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList2
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(506, 42)
        Me.ToolBar1.TabIndex = 10
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 2
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Nuovo"
        Me.ToolBarButton1.Text = "Nuovo"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 8
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Lista"
        Me.ToolBarButton2.Text = "Lista"
        '
        'ToolBarButton10
        '
        Me.ToolBarButton10.Name = "ToolBarButton10"
        Me.ToolBarButton10.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 16
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Tag = "Salva"
        Me.ToolBarButton3.Text = "Salva"
        '
        'ToolBarButton5
        '
        Me.ToolBarButton5.ImageIndex = 18
        Me.ToolBarButton5.Name = "ToolBarButton5"
        Me.ToolBarButton5.Tag = "Annulla"
        Me.ToolBarButton5.Text = "Annulla"
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 11
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Stampa"
        Me.ToolBarButton6.Text = "Stampa"
        Me.ToolBarButton6.Visible = False
        '
        'ToolBarButton9
        '
        Me.ToolBarButton9.Name = "ToolBarButton9"
        Me.ToolBarButton9.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton8
        '
        Me.ToolBarButton8.ImageIndex = 1
        Me.ToolBarButton8.Name = "ToolBarButton8"
        Me.ToolBarButton8.Tag = "Cancella"
        Me.ToolBarButton8.Text = "Cancella"
        '
        'ToolBarButton7
        '
        Me.ToolBarButton7.ImageIndex = 17
        Me.ToolBarButton7.Name = "ToolBarButton7"
        Me.ToolBarButton7.Tag = "Esc"
        Me.ToolBarButton7.Text = "Esc"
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
        Me.ImageList1.Images.SetKeyName(14, "")
        Me.ImageList1.Images.SetKeyName(15, "")
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label1.Location = New System.Drawing.Point(24, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Riga Nominativo"
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label24.Location = New System.Drawing.Point(24, 136)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 16)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "P. Iva"
        '
        'Label25
        '
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label25.Location = New System.Drawing.Point(24, 112)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 16)
        Me.Label25.TabIndex = 31
        Me.Label25.Text = "Descrizione 2"
        '
        'FRM_Anagrafica
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(506, 375)
        Me.Controls.Add(Me.TXT_Descrizione2)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TXT_Partiva)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TXT_RigaNominativo)
        Me.Controls.Add(Me.TXT_Nominativo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Anagrafica"
        Me.HelpProvider1.SetShowHelp(Me, False)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestione Anagrafica"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.Anagrafiche, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
