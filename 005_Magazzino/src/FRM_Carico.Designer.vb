<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Carico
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXT_Fornitore As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TXT_Magazzino As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CodFOrnitore As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CodMagazzino As System.Windows.Forms.TextBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents CBB_TipoDocumnto As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CMD_Fornitore As System.Windows.Forms.Button
    Friend WithEvents CMD_Magazzino As System.Windows.Forms.Button
    Friend WithEvents TXT_NumeroDocumento As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents nuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMD_DataCarico As System.Windows.Forms.Button
    Friend WithEvents TXT_DataCarico As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXT_NoteCarico As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents TBL_Cancella As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
    Friend WithEvents TXT_Totale As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ToolBarButton8 As System.Windows.Forms.ToolBarButton
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TXT_ImponibileCarico As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TXT_TOTivaCarico As System.Windows.Forms.TextBox
    Friend WithEvents CHK_Pagato As System.Windows.Forms.CheckBox
    Friend WithEvents TXT_CodPagamento As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents CMD_ListaPagamneti As System.Windows.Forms.Button
    Friend WithEvents TXT_Pagamento As System.Windows.Forms.TextBox

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata tramite l'utilizzo di Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Carico))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label1 = New System.Windows.Forms.Label
        Me.TXT_Fornitore = New System.Windows.Forms.TextBox
        Me.CMD_Fornitore = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.TXT_Magazzino = New System.Windows.Forms.TextBox
        Me.CMD_Magazzino = New System.Windows.Forms.Button
        Me.TXT_CodFOrnitore = New System.Windows.Forms.TextBox
        Me.TXT_CodMagazzino = New System.Windows.Forms.TextBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.CMD_ListaPagamneti = New System.Windows.Forms.Button
        Me.TXT_Pagamento = New System.Windows.Forms.TextBox
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.nuovo = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton8 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.CBB_TipoDocumnto = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TXT_NumeroDocumento = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.CMD_DataCarico = New System.Windows.Forms.Button
        Me.TXT_DataCarico = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TXT_NoteCarico = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TXT_Totale = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TXT_ImponibileCarico = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TXT_TOTivaCarico = New System.Windows.Forms.TextBox
        Me.CHK_Pagato = New System.Windows.Forms.CheckBox
        Me.TXT_CodPagamento = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DG_Seleziona = New System.Windows.Forms.DataGridViewButtonColumn
        Me.DG_CodRIgaDOcumento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Codarticolo = New System.Windows.Forms.DataGridViewTextBoxColumn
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
        Me.CHK_ArticoliDiFonritore = New System.Windows.Forms.CheckBox
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(34, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Fornitore"
        '
        'TXT_Fornitore
        '
        Me.TXT_Fornitore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Fornitore, "Fornitore dell'Articolo, se si seleziona il fornitore nella lista degli articoli ve" & _
                "ngono caricati solo gli articoli forniti dal soggetto selezionato")
        Me.TXT_Fornitore.Location = New System.Drawing.Point(106, 66)
        Me.TXT_Fornitore.Name = "TXT_Fornitore"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Fornitore, True)
        Me.TXT_Fornitore.Size = New System.Drawing.Size(256, 20)
        Me.TXT_Fornitore.TabIndex = 0
        '
        'CMD_Fornitore
        '
        Me.HelpProvider1.SetHelpString(Me.CMD_Fornitore, "consente di selezionare il fornitore")
        Me.CMD_Fornitore.Location = New System.Drawing.Point(368, 66)
        Me.CMD_Fornitore.Name = "CMD_Fornitore"
        Me.HelpProvider1.SetShowHelp(Me.CMD_Fornitore, True)
        Me.CMD_Fornitore.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Fornitore.TabIndex = 1
        Me.CMD_Fornitore.Text = "..."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(34, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Magazzino"
        '
        'TXT_Magazzino
        '
        Me.TXT_Magazzino.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Magazzino.Location = New System.Drawing.Point(106, 90)
        Me.TXT_Magazzino.Name = "TXT_Magazzino"
        Me.TXT_Magazzino.Size = New System.Drawing.Size(256, 20)
        Me.TXT_Magazzino.TabIndex = 2
        '
        'CMD_Magazzino
        '
        Me.CMD_Magazzino.Location = New System.Drawing.Point(368, 90)
        Me.CMD_Magazzino.Name = "CMD_Magazzino"
        Me.CMD_Magazzino.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Magazzino.TabIndex = 3
        Me.CMD_Magazzino.Text = "..."
        '
        'TXT_CodFOrnitore
        '
        Me.TXT_CodFOrnitore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_CodFOrnitore.Location = New System.Drawing.Point(398, 66)
        Me.TXT_CodFOrnitore.Name = "TXT_CodFOrnitore"
        Me.TXT_CodFOrnitore.Size = New System.Drawing.Size(10, 20)
        Me.TXT_CodFOrnitore.TabIndex = 6
        Me.TXT_CodFOrnitore.Visible = False
        '
        'TXT_CodMagazzino
        '
        Me.TXT_CodMagazzino.Location = New System.Drawing.Point(398, 90)
        Me.TXT_CodMagazzino.Name = "TXT_CodMagazzino"
        Me.TXT_CodMagazzino.Size = New System.Drawing.Size(10, 20)
        Me.TXT_CodMagazzino.TabIndex = 7
        Me.TXT_CodMagazzino.Visible = False
        '
        'CMD_ListaPagamneti
        '
        Me.CMD_ListaPagamneti.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.CMD_ListaPagamneti, "Visualizza la lista dei Anagrafiche inseriti, scegliendo un Cliente i campi corris" & _
                "pondenti verranno valorizzati automaticamente")
        Me.CMD_ListaPagamneti.Location = New System.Drawing.Point(288, 340)
        Me.CMD_ListaPagamneti.Name = "CMD_ListaPagamneti"
        Me.HelpProvider1.SetShowHelp(Me.CMD_ListaPagamneti, True)
        Me.CMD_ListaPagamneti.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaPagamneti.TabIndex = 78
        Me.CMD_ListaPagamneti.Text = "..."
        Me.CMD_ListaPagamneti.UseVisualStyleBackColor = False
        '
        'TXT_Pagamento
        '
        Me.TXT_Pagamento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Pagamento, "Nome del Cliente, se scelto dalla lista  viene inserito il nome ed il cognome")
        Me.TXT_Pagamento.Location = New System.Drawing.Point(184, 340)
        Me.TXT_Pagamento.Name = "TXT_Pagamento"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Pagamento, True)
        Me.TXT_Pagamento.Size = New System.Drawing.Size(104, 20)
        Me.TXT_Pagamento.TabIndex = 77
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.nuovo, Me.ToolBarButton1, Me.ToolBarButton7, Me.ToolBarButton6, Me.ToolBarButton2, Me.ToolBarButton5, Me.ToolBarButton8, Me.ToolBarButton4, Me.ToolBarButton3})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList2
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(775, 42)
        Me.ToolBar1.TabIndex = 8
        '
        'nuovo
        '
        Me.nuovo.ImageIndex = 2
        Me.nuovo.Name = "nuovo"
        Me.nuovo.Tag = "Nuovo"
        Me.nuovo.Text = "Nuovo"
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 16
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Salva"
        Me.ToolBarButton1.Text = "Salva"
        '
        'ToolBarButton7
        '
        Me.ToolBarButton7.Name = "ToolBarButton7"
        Me.ToolBarButton7.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 9
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Conferma"
        Me.ToolBarButton6.Text = "Conferma"
        Me.ToolBarButton6.ToolTipText = "Conferma la selezione dell'articolo"
        Me.ToolBarButton6.Visible = False
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 8
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Lista"
        Me.ToolBarButton2.Text = "Lista"
        Me.ToolBarButton2.ToolTipText = "Visualizza la lista dei Movimenti Effettuati"
        '
        'ToolBarButton5
        '
        Me.ToolBarButton5.ImageIndex = 1
        Me.ToolBarButton5.Name = "ToolBarButton5"
        Me.ToolBarButton5.Tag = "Cancella"
        Me.ToolBarButton5.Text = "Cancella"
        '
        'ToolBarButton8
        '
        Me.ToolBarButton8.ImageIndex = 10
        Me.ToolBarButton8.Name = "ToolBarButton8"
        Me.ToolBarButton8.Tag = "Rimuovi Riga"
        Me.ToolBarButton8.Text = "Rimuovi Riga"
        Me.ToolBarButton8.ToolTipText = "Rmuove la Riga Selezionata"
        Me.ToolBarButton8.Visible = False
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.ImageIndex = 3
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Tag = "Stampa"
        Me.ToolBarButton4.Text = "Stampa"
        Me.ToolBarButton4.ToolTipText = "Stampa la sessione di carico presente"
        Me.ToolBarButton4.Visible = False
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 17
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Tag = "Esc"
        Me.ToolBarButton3.Text = "Esc"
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
        'StatusBar1
        '
        Me.StatusBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar1.Location = New System.Drawing.Point(0, 386)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(775, 24)
        Me.StatusBar1.TabIndex = 9
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 300
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        '
        'CBB_TipoDocumnto
        '
        Me.CBB_TipoDocumnto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBB_TipoDocumnto.Items.AddRange(New Object() {"Fattura Acquisto", "DDTAcquisto", "Altri Acquisti", ""})
        Me.CBB_TipoDocumnto.Location = New System.Drawing.Point(106, 122)
        Me.CBB_TipoDocumnto.Name = "CBB_TipoDocumnto"
        Me.CBB_TipoDocumnto.Size = New System.Drawing.Size(136, 21)
        Me.CBB_TipoDocumnto.TabIndex = 6
        Me.CBB_TipoDocumnto.Text = "Fattura Acquisto"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(34, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Tipo Doc."
        '
        'TXT_NumeroDocumento
        '
        Me.TXT_NumeroDocumento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_NumeroDocumento.Location = New System.Drawing.Point(338, 122)
        Me.TXT_NumeroDocumento.Name = "TXT_NumeroDocumento"
        Me.TXT_NumeroDocumento.Size = New System.Drawing.Size(64, 20)
        Me.TXT_NumeroDocumento.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(258, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Numero Doc."
        '
        'CMD_DataCarico
        '
        Me.CMD_DataCarico.Location = New System.Drawing.Point(618, 66)
        Me.CMD_DataCarico.Name = "CMD_DataCarico"
        Me.CMD_DataCarico.Size = New System.Drawing.Size(24, 16)
        Me.CMD_DataCarico.TabIndex = 5
        Me.CMD_DataCarico.Text = "..."
        '
        'TXT_DataCarico
        '
        Me.TXT_DataCarico.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_DataCarico.Location = New System.Drawing.Point(530, 66)
        Me.TXT_DataCarico.Name = "TXT_DataCarico"
        Me.TXT_DataCarico.Size = New System.Drawing.Size(72, 20)
        Me.TXT_DataCarico.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(450, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "DataCarico"
        '
        'TXT_NoteCarico
        '
        Me.TXT_NoteCarico.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_NoteCarico.Location = New System.Drawing.Point(450, 106)
        Me.TXT_NoteCarico.Multiline = True
        Me.TXT_NoteCarico.Name = "TXT_NoteCarico"
        Me.TXT_NoteCarico.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_NoteCarico.Size = New System.Drawing.Size(208, 40)
        Me.TXT_NoteCarico.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(450, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Note Carico"
        '
        'TXT_Totale
        '
        Me.TXT_Totale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Totale.Location = New System.Drawing.Point(552, 348)
        Me.TXT_Totale.Name = "TXT_Totale"
        Me.TXT_Totale.Size = New System.Drawing.Size(80, 20)
        Me.TXT_Totale.TabIndex = 57
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(496, 348)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(37, 13)
        Me.Label15.TabIndex = 58
        Me.Label15.Text = "Totale"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(496, 300)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(54, 13)
        Me.Label18.TabIndex = 60
        Me.Label18.Text = "Imponibile"
        '
        'TXT_ImponibileCarico
        '
        Me.TXT_ImponibileCarico.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_ImponibileCarico.Location = New System.Drawing.Point(552, 300)
        Me.TXT_ImponibileCarico.Name = "TXT_ImponibileCarico"
        Me.TXT_ImponibileCarico.Size = New System.Drawing.Size(80, 20)
        Me.TXT_ImponibileCarico.TabIndex = 59
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(496, 324)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 13)
        Me.Label19.TabIndex = 62
        Me.Label19.Text = "TOT. iva"
        '
        'TXT_TOTivaCarico
        '
        Me.TXT_TOTivaCarico.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_TOTivaCarico.Location = New System.Drawing.Point(552, 324)
        Me.TXT_TOTivaCarico.Name = "TXT_TOTivaCarico"
        Me.TXT_TOTivaCarico.Size = New System.Drawing.Size(80, 20)
        Me.TXT_TOTivaCarico.TabIndex = 61
        '
        'CHK_Pagato
        '
        Me.CHK_Pagato.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Pagato.Location = New System.Drawing.Point(16, 340)
        Me.CHK_Pagato.Name = "CHK_Pagato"
        Me.CHK_Pagato.Size = New System.Drawing.Size(104, 24)
        Me.CHK_Pagato.TabIndex = 63
        Me.CHK_Pagato.Text = "Pagato"
        '
        'TXT_CodPagamento
        '
        Me.TXT_CodPagamento.Location = New System.Drawing.Point(312, 340)
        Me.TXT_CodPagamento.Name = "TXT_CodPagamento"
        Me.TXT_CodPagamento.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodPagamento.TabIndex = 80
        Me.TXT_CodPagamento.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(120, 340)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(61, 13)
        Me.Label26.TabIndex = 79
        Me.Label26.Text = "Pagamento"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToOrderColumns = True
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DG_Seleziona, Me.DG_CodRIgaDOcumento, Me.Codarticolo, Me.DG_Codarticolo, Me.DG_Descrizione, Me.DG_Tipologia, Me.DG_UnitaMisura, Me.DG_Quantita, Me.DG_Prezzo, Me.DG_ScontoUno, Me.DG_ScontoDue, Me.DG_Iva, Me.DG_Imponibile, Me.DG_Importo})
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView1.Location = New System.Drawing.Point(7, 152)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(768, 140)
        Me.DataGridView1.TabIndex = 104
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
        'Codarticolo
        '
        Me.Codarticolo.Frozen = True
        Me.Codarticolo.HeaderText = "Codarticolo"
        Me.Codarticolo.Name = "DG_RCodarticolo"
        Me.Codarticolo.ReadOnly = True
        Me.Codarticolo.Visible = False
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        Me.DG_Quantita.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG_Quantita.HeaderText = "Q.ta"
        Me.DG_Quantita.Name = "DG_Quantita"
        Me.DG_Quantita.Width = 39
        '
        'DG_Prezzo
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DG_Prezzo.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG_Prezzo.HeaderText = "Prezzo"
        Me.DG_Prezzo.Name = "DG_Prezzo"
        Me.DG_Prezzo.Width = 50
        '
        'DG_ScontoUno
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DG_ScontoUno.DefaultCellStyle = DataGridViewCellStyle4
        Me.DG_ScontoUno.HeaderText = "Sconto1"
        Me.DG_ScontoUno.Name = "DG_ScontoUno"
        Me.DG_ScontoUno.Width = 50
        '
        'DG_ScontoDue
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DG_ScontoDue.DefaultCellStyle = DataGridViewCellStyle5
        Me.DG_ScontoDue.HeaderText = "Sconto2"
        Me.DG_ScontoDue.Name = "DG_ScontoDue"
        Me.DG_ScontoDue.Width = 50
        '
        'DG_Iva
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DG_Iva.DefaultCellStyle = DataGridViewCellStyle6
        Me.DG_Iva.HeaderText = "Iva"
        Me.DG_Iva.Name = "DG_Iva"
        Me.DG_Iva.Width = 35
        '
        'DG_Imponibile
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DG_Imponibile.DefaultCellStyle = DataGridViewCellStyle7
        Me.DG_Imponibile.HeaderText = "Imponibile"
        Me.DG_Imponibile.Name = "DG_Imponibile"
        Me.DG_Imponibile.ReadOnly = True
        Me.DG_Imponibile.Width = 55
        '
        'DG_Importo
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.DG_Importo.DefaultCellStyle = DataGridViewCellStyle8
        Me.DG_Importo.HeaderText = "Importo"
        Me.DG_Importo.Name = "DG_Importo"
        Me.DG_Importo.ReadOnly = True
        Me.DG_Importo.Width = 45
        '
        'LBL_Messaggio
        '
        Me.LBL_Messaggio.AutoSize = True
        Me.LBL_Messaggio.ForeColor = System.Drawing.Color.Red
        Me.LBL_Messaggio.Location = New System.Drawing.Point(120, 303)
        Me.LBL_Messaggio.Name = "LBL_Messaggio"
        Me.LBL_Messaggio.Size = New System.Drawing.Size(57, 13)
        Me.LBL_Messaggio.TabIndex = 106
        Me.LBL_Messaggio.Text = "messaggio"
        Me.LBL_Messaggio.Visible = False
        '
        'TimerMessaggio
        '
        Me.TimerMessaggio.Interval = 1000
        '
        'CHK_ArticoliDiFonritore
        '
        Me.CHK_ArticoliDiFonritore.AutoSize = True
        Me.CHK_ArticoliDiFonritore.Location = New System.Drawing.Point(106, 43)
        Me.CHK_ArticoliDiFonritore.Name = "CHK_ArticoliDiFonritore"
        Me.CHK_ArticoliDiFonritore.Size = New System.Drawing.Size(225, 17)
        Me.CHK_ArticoliDiFonritore.TabIndex = 107
        Me.CHK_ArticoliDiFonritore.Text = "Carica solo articoli del fornitore selezionato"
        Me.CHK_ArticoliDiFonritore.UseVisualStyleBackColor = True
        '
        'FRM_Carico
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(775, 410)
        Me.Controls.Add(Me.CHK_ArticoliDiFonritore)
        Me.Controls.Add(Me.LBL_Messaggio)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TXT_CodPagamento)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.CMD_ListaPagamneti)
        Me.Controls.Add(Me.TXT_Pagamento)
        Me.Controls.Add(Me.CHK_Pagato)
        Me.Controls.Add(Me.TXT_TOTivaCarico)
        Me.Controls.Add(Me.TXT_ImponibileCarico)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TXT_Totale)
        Me.Controls.Add(Me.TXT_NoteCarico)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TXT_DataCarico)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TXT_NumeroDocumento)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TXT_CodMagazzino)
        Me.Controls.Add(Me.TXT_CodFOrnitore)
        Me.Controls.Add(Me.TXT_Magazzino)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TXT_Fornitore)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CMD_DataCarico)
        Me.Controls.Add(Me.CBB_TipoDocumnto)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.CMD_Magazzino)
        Me.Controls.Add(Me.CMD_Fornitore)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Carico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carico"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DG_Seleziona As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DG_CodRIgaDOcumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_RCodarticolo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Codarticolo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Descrizione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Tipologia As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DG_UnitaMisura As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Quantita As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Prezzo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Sconto1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Sconto2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Iva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Imponibile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Importo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LBL_Messaggio As System.Windows.Forms.Label
    Friend WithEvents TimerMessaggio As System.Windows.Forms.Timer
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents CHK_ArticoliDiFonritore As System.Windows.Forms.CheckBox
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Codarticolo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_ScontoUno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_ScontoDue As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
