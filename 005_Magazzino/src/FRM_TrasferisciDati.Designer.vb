<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_TrasferisciDati
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_TrasferisciDati))
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.CHK_Anagrafiche = New System.Windows.Forms.CheckBox()
        Me.CMD_DaDatabase = New System.Windows.Forms.Button()
        Me.CMD_ADatabase = New System.Windows.Forms.Button()
        Me.CMD_RIprendi = New System.Windows.Forms.Button()
        Me.CMD_Sospendi = New System.Windows.Forms.Button()
        Me.CMD_Ferma = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TXT_DaDatabase = New System.Windows.Forms.TextBox()
        Me.TXT_Adatabase = New System.Windows.Forms.TextBox()
        Me.LBL_Stato = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.CHK_ModalitaPagamento = New System.Windows.Forms.CheckBox()
        Me.CHK_Magazzini = New System.Windows.Forms.CheckBox()
        Me.CHK_Fatture = New System.Windows.Forms.CheckBox()
        Me.CHK_Giacenze = New System.Windows.Forms.CheckBox()
        Me.CHK_SottoCategorie = New System.Windows.Forms.CheckBox()
        Me.CHK_ScontiPromozioni = New System.Windows.Forms.CheckBox()
        Me.CHK_Categoria = New System.Windows.Forms.CheckBox()
        Me.CHK_banche = New System.Windows.Forms.CheckBox()
        Me.CHK_Articoli = New System.Windows.Forms.CheckBox()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.Anagrafiche = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.Anagrafiche, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CHK_Anagrafiche
        '
        Me.CHK_Anagrafiche.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_Anagrafiche, "")
        Me.CHK_Anagrafiche.Location = New System.Drawing.Point(24, 174)
        Me.CHK_Anagrafiche.Name = "CHK_Anagrafiche"
        Me.HelpProvider1.SetShowHelp(Me.CHK_Anagrafiche, True)
        Me.CHK_Anagrafiche.Size = New System.Drawing.Size(96, 24)
        Me.CHK_Anagrafiche.TabIndex = 43
        Me.CHK_Anagrafiche.Text = "Anagrafiche"
        '
        'CMD_DaDatabase
        '
        Me.CMD_DaDatabase.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_DaDatabase.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMD_DaDatabase.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CMD_DaDatabase, "Permette di selezionare il database dove prelevare i dati")
        Me.CMD_DaDatabase.Location = New System.Drawing.Point(353, 281)
        Me.CMD_DaDatabase.Name = "CMD_DaDatabase"
        Me.HelpProvider1.SetShowHelp(Me.CMD_DaDatabase, True)
        Me.CMD_DaDatabase.Size = New System.Drawing.Size(37, 18)
        Me.CMD_DaDatabase.TabIndex = 38
        Me.CMD_DaDatabase.Text = "..."
        Me.CMD_DaDatabase.UseVisualStyleBackColor = False
        '
        'CMD_ADatabase
        '
        Me.CMD_ADatabase.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_ADatabase.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMD_ADatabase.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CMD_ADatabase, "Permette di selezionare il database dove inserire i dati")
        Me.CMD_ADatabase.Location = New System.Drawing.Point(353, 305)
        Me.CMD_ADatabase.Name = "CMD_ADatabase"
        Me.HelpProvider1.SetShowHelp(Me.CMD_ADatabase, True)
        Me.CMD_ADatabase.Size = New System.Drawing.Size(37, 20)
        Me.CMD_ADatabase.TabIndex = 36
        Me.CMD_ADatabase.Text = "..."
        Me.CMD_ADatabase.UseVisualStyleBackColor = False
        '
        'CMD_RIprendi
        '
        Me.CMD_RIprendi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HelpProvider1.SetHelpString(Me.CMD_RIprendi, "Riprende l'operazione sospesa")
        Me.CMD_RIprendi.Location = New System.Drawing.Point(401, 222)
        Me.CMD_RIprendi.Name = "CMD_RIprendi"
        Me.HelpProvider1.SetShowHelp(Me.CMD_RIprendi, True)
        Me.CMD_RIprendi.Size = New System.Drawing.Size(64, 24)
        Me.CMD_RIprendi.TabIndex = 66
        Me.CMD_RIprendi.Text = "Riprendi"
        Me.CMD_RIprendi.Visible = False
        '
        'CMD_Sospendi
        '
        Me.CMD_Sospendi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HelpProvider1.SetHelpString(Me.CMD_Sospendi, "sospende l'operazione in corso")
        Me.CMD_Sospendi.Location = New System.Drawing.Point(313, 222)
        Me.CMD_Sospendi.Name = "CMD_Sospendi"
        Me.HelpProvider1.SetShowHelp(Me.CMD_Sospendi, True)
        Me.CMD_Sospendi.Size = New System.Drawing.Size(64, 24)
        Me.CMD_Sospendi.TabIndex = 65
        Me.CMD_Sospendi.Text = "Sospendi"
        Me.CMD_Sospendi.Visible = False
        '
        'CMD_Ferma
        '
        Me.CMD_Ferma.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HelpProvider1.SetHelpString(Me.CMD_Ferma, "Ferma l'operazione in corso")
        Me.CMD_Ferma.Location = New System.Drawing.Point(225, 222)
        Me.CMD_Ferma.Name = "CMD_Ferma"
        Me.HelpProvider1.SetShowHelp(Me.CMD_Ferma, True)
        Me.CMD_Ferma.Size = New System.Drawing.Size(72, 24)
        Me.CMD_Ferma.TabIndex = 64
        Me.CMD_Ferma.Text = "Ferma"
        Me.CMD_Ferma.Visible = False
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
        'TXT_DaDatabase
        '
        Me.TXT_DaDatabase.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_DaDatabase.Location = New System.Drawing.Point(111, 281)
        Me.TXT_DaDatabase.Name = "TXT_DaDatabase"
        Me.TXT_DaDatabase.Size = New System.Drawing.Size(236, 20)
        Me.TXT_DaDatabase.TabIndex = 37
        '
        'TXT_Adatabase
        '
        Me.TXT_Adatabase.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Adatabase.Location = New System.Drawing.Point(111, 307)
        Me.TXT_Adatabase.Name = "TXT_Adatabase"
        Me.TXT_Adatabase.Size = New System.Drawing.Size(236, 20)
        Me.TXT_Adatabase.TabIndex = 35
        '
        'LBL_Stato
        '
        Me.LBL_Stato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Stato.ForeColor = System.Drawing.Color.Navy
        Me.LBL_Stato.Location = New System.Drawing.Point(225, 198)
        Me.LBL_Stato.Name = "LBL_Stato"
        Me.LBL_Stato.Size = New System.Drawing.Size(240, 24)
        Me.LBL_Stato.TabIndex = 63
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(225, 174)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(240, 16)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 62
        '
        'CHK_ModalitaPagamento
        '
        Me.CHK_ModalitaPagamento.ForeColor = System.Drawing.Color.Navy
        Me.CHK_ModalitaPagamento.Location = New System.Drawing.Point(152, 96)
        Me.CHK_ModalitaPagamento.Name = "CHK_ModalitaPagamento"
        Me.CHK_ModalitaPagamento.Size = New System.Drawing.Size(128, 24)
        Me.CHK_ModalitaPagamento.TabIndex = 61
        Me.CHK_ModalitaPagamento.Text = "Modalita Pagamento"
        '
        'CHK_Magazzini
        '
        Me.CHK_Magazzini.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Magazzini.Location = New System.Drawing.Point(152, 120)
        Me.CHK_Magazzini.Name = "CHK_Magazzini"
        Me.CHK_Magazzini.Size = New System.Drawing.Size(104, 24)
        Me.CHK_Magazzini.TabIndex = 60
        Me.CHK_Magazzini.Text = "Magazzini"
        '
        'CHK_Fatture
        '
        Me.CHK_Fatture.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Fatture.Location = New System.Drawing.Point(24, 144)
        Me.CHK_Fatture.Name = "CHK_Fatture"
        Me.CHK_Fatture.Size = New System.Drawing.Size(104, 24)
        Me.CHK_Fatture.TabIndex = 59
        Me.CHK_Fatture.Text = "Fatture"
        '
        'CHK_Giacenze
        '
        Me.CHK_Giacenze.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Giacenze.Location = New System.Drawing.Point(24, 120)
        Me.CHK_Giacenze.Name = "CHK_Giacenze"
        Me.CHK_Giacenze.Size = New System.Drawing.Size(104, 24)
        Me.CHK_Giacenze.TabIndex = 58
        Me.CHK_Giacenze.Text = "Giacenze"
        '
        'CHK_SottoCategorie
        '
        Me.CHK_SottoCategorie.ForeColor = System.Drawing.Color.Navy
        Me.CHK_SottoCategorie.Location = New System.Drawing.Point(152, 72)
        Me.CHK_SottoCategorie.Name = "CHK_SottoCategorie"
        Me.CHK_SottoCategorie.Size = New System.Drawing.Size(104, 24)
        Me.CHK_SottoCategorie.TabIndex = 57
        Me.CHK_SottoCategorie.Text = "Sotto Categorie"
        '
        'CHK_ScontiPromozioni
        '
        Me.CHK_ScontiPromozioni.ForeColor = System.Drawing.Color.Navy
        Me.CHK_ScontiPromozioni.Location = New System.Drawing.Point(152, 48)
        Me.CHK_ScontiPromozioni.Name = "CHK_ScontiPromozioni"
        Me.CHK_ScontiPromozioni.Size = New System.Drawing.Size(136, 24)
        Me.CHK_ScontiPromozioni.TabIndex = 56
        Me.CHK_ScontiPromozioni.Text = "Sconti e promozioni"
        '
        'CHK_Categoria
        '
        Me.CHK_Categoria.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Categoria.Location = New System.Drawing.Point(24, 96)
        Me.CHK_Categoria.Name = "CHK_Categoria"
        Me.CHK_Categoria.Size = New System.Drawing.Size(104, 24)
        Me.CHK_Categoria.TabIndex = 55
        Me.CHK_Categoria.Text = "Categoria"
        '
        'CHK_banche
        '
        Me.CHK_banche.ForeColor = System.Drawing.Color.Navy
        Me.CHK_banche.Location = New System.Drawing.Point(24, 72)
        Me.CHK_banche.Name = "CHK_banche"
        Me.CHK_banche.Size = New System.Drawing.Size(104, 24)
        Me.CHK_banche.TabIndex = 54
        Me.CHK_banche.Text = "Banche"
        '
        'CHK_Articoli
        '
        Me.CHK_Articoli.ForeColor = System.Drawing.Color.Navy
        Me.CHK_Articoli.Location = New System.Drawing.Point(24, 48)
        Me.CHK_Articoli.Name = "CHK_Articoli"
        Me.CHK_Articoli.Size = New System.Drawing.Size(104, 24)
        Me.CHK_Articoli.TabIndex = 53
        Me.CHK_Articoli.Text = "Articoli"
        '
        'StatusBar1
        '
        Me.StatusBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar1.Location = New System.Drawing.Point(0, 340)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Anagrafiche, Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(495, 24)
        Me.StatusBar1.TabIndex = 51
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
        Me.StatusBarPanel1.Width = 278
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
        Me.ToolBar1.Size = New System.Drawing.Size(495, 42)
        Me.ToolBar1.TabIndex = 52
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 10
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Trasferisci"
        Me.ToolBarButton6.Text = "Trasferisci"
        Me.ToolBarButton6.ToolTipText = "Esporta gli elementi selezionati"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 2
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Tag = "Esc"
        Me.ToolBarButton3.Text = "Esc"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(26, 283)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "Da database"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(26, 314)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "A database"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.RestoreDirectory = True
        Me.OpenFileDialog1.ShowHelp = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(329, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(154, 101)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "Attenzione il trasferimento dati da un database all'altro,puo' prvocare la perdit" & _
            "a di dati nel caso fossero correlate delle tabelle alla quale si sta agendo"
        '
        'FRM_TrasferisciDati
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(495, 364)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TXT_Adatabase)
        Me.Controls.Add(Me.CMD_ADatabase)
        Me.Controls.Add(Me.TXT_DaDatabase)
        Me.Controls.Add(Me.CHK_Anagrafiche)
        Me.Controls.Add(Me.CMD_DaDatabase)
        Me.Controls.Add(Me.CMD_RIprendi)
        Me.Controls.Add(Me.CMD_Sospendi)
        Me.Controls.Add(Me.CMD_Ferma)
        Me.Controls.Add(Me.LBL_Stato)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.CHK_ModalitaPagamento)
        Me.Controls.Add(Me.CHK_Magazzini)
        Me.Controls.Add(Me.CHK_Fatture)
        Me.Controls.Add(Me.CHK_Giacenze)
        Me.Controls.Add(Me.CHK_SottoCategorie)
        Me.Controls.Add(Me.CHK_ScontiPromozioni)
        Me.Controls.Add(Me.CHK_Categoria)
        Me.Controls.Add(Me.CHK_banche)
        Me.Controls.Add(Me.CHK_Articoli)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_TrasferisciDati"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TrasferisciDati"
        CType(Me.Anagrafiche, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents CHK_Anagrafiche As System.Windows.Forms.CheckBox
    Friend WithEvents CMD_DaDatabase As System.Windows.Forms.Button
    Friend WithEvents CMD_ADatabase As System.Windows.Forms.Button
    Friend WithEvents CMD_RIprendi As System.Windows.Forms.Button
    Friend WithEvents CMD_Sospendi As System.Windows.Forms.Button
    Friend WithEvents CMD_Ferma As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TXT_DaDatabase As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Adatabase As System.Windows.Forms.TextBox
    Friend WithEvents LBL_Stato As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents CHK_ModalitaPagamento As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Magazzini As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Fatture As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Giacenze As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_SottoCategorie As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_ScontiPromozioni As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Categoria As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_banche As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Articoli As System.Windows.Forms.CheckBox
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents Anagrafiche As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
