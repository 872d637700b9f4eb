<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Sicurezza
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Sicurezza))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton9 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton11 = New System.Windows.Forms.ToolBarButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.CHK_NegaAvviaArticoli = New System.Windows.Forms.CheckBox()
        Me.CHK_PassAvvioGesionale = New System.Windows.Forms.CheckBox()
        Me.CHK_NegaAvviaAnagrafiche = New System.Windows.Forms.CheckBox()
        Me.CHK_LoginAmministrazione = New System.Windows.Forms.CheckBox()
        Me.TXT_CodAnagrafiche = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CMD_ListaAnagrafiche = New System.Windows.Forms.Button()
        Me.TXT_Anagrafiche = New System.Windows.Forms.TextBox()
        Me.CBB_TipoUtente = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 407)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(400, 24)
        Me.StatusBar1.TabIndex = 26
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
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton9, Me.ToolBarButton11})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(400, 42)
        Me.ToolBar1.TabIndex = 25
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 2
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Nuovo"
        Me.ToolBarButton1.Text = "Nuovo"
        Me.ToolBarButton1.ToolTipText = "prepara per un nuovo inserimento, o una nuova ricerca"
        Me.ToolBarButton1.Visible = False
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 6
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Salva"
        Me.ToolBarButton2.Text = "Salva"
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
        'CHK_NegaAvviaArticoli
        '
        Me.CHK_NegaAvviaArticoli.AutoSize = True
        Me.HelpProvider1.SetHelpString(Me.CHK_NegaAvviaArticoli, "")
        Me.CHK_NegaAvviaArticoli.Location = New System.Drawing.Point(6, 19)
        Me.CHK_NegaAvviaArticoli.Name = "CHK_NegaAvviaArticoli"
        Me.HelpProvider1.SetShowHelp(Me.CHK_NegaAvviaArticoli, True)
        Me.CHK_NegaAvviaArticoli.Size = New System.Drawing.Size(149, 17)
        Me.CHK_NegaAvviaArticoli.TabIndex = 0
        Me.CHK_NegaAvviaArticoli.Text = "nega avvio modulo articoli"
        Me.CHK_NegaAvviaArticoli.UseVisualStyleBackColor = True
        '
        'CHK_PassAvvioGesionale
        '
        Me.CHK_PassAvvioGesionale.AutoSize = True
        Me.HelpProvider1.SetHelpString(Me.CHK_PassAvvioGesionale, "per avviare il programma sarà necessario identificarsi")
        Me.CHK_PassAvvioGesionale.Location = New System.Drawing.Point(6, 19)
        Me.CHK_PassAvvioGesionale.Name = "CHK_PassAvvioGesionale"
        Me.HelpProvider1.SetShowHelp(Me.CHK_PassAvvioGesionale, True)
        Me.CHK_PassAvvioGesionale.Size = New System.Drawing.Size(185, 17)
        Me.CHK_PassAvvioGesionale.TabIndex = 1
        Me.CHK_PassAvvioGesionale.Text = "Richiedi login su avvio Gestionale"
        Me.CHK_PassAvvioGesionale.UseVisualStyleBackColor = True
        '
        'CHK_NegaAvviaAnagrafiche
        '
        Me.CHK_NegaAvviaAnagrafiche.AutoSize = True
        Me.HelpProvider1.SetHelpString(Me.CHK_NegaAvviaAnagrafiche, "")
        Me.CHK_NegaAvviaAnagrafiche.Location = New System.Drawing.Point(6, 42)
        Me.CHK_NegaAvviaAnagrafiche.Name = "CHK_NegaAvviaAnagrafiche"
        Me.HelpProvider1.SetShowHelp(Me.CHK_NegaAvviaAnagrafiche, True)
        Me.CHK_NegaAvviaAnagrafiche.Size = New System.Drawing.Size(176, 17)
        Me.CHK_NegaAvviaAnagrafiche.TabIndex = 1
        Me.CHK_NegaAvviaAnagrafiche.Text = "nega avvio modulo Anagrafiche"
        Me.CHK_NegaAvviaAnagrafiche.UseVisualStyleBackColor = True
        '
        'CHK_LoginAmministrazione
        '
        Me.CHK_LoginAmministrazione.AutoSize = True
        Me.HelpProvider1.SetHelpString(Me.CHK_LoginAmministrazione, "per avviare la schermata di amministrazione sara' necessario loggarsi")
        Me.CHK_LoginAmministrazione.Location = New System.Drawing.Point(6, 42)
        Me.CHK_LoginAmministrazione.Name = "CHK_LoginAmministrazione"
        Me.HelpProvider1.SetShowHelp(Me.CHK_LoginAmministrazione, True)
        Me.CHK_LoginAmministrazione.Size = New System.Drawing.Size(209, 17)
        Me.CHK_LoginAmministrazione.TabIndex = 2
        Me.CHK_LoginAmministrazione.Text = "Richiedi login su avvio amministrazione"
        Me.CHK_LoginAmministrazione.UseVisualStyleBackColor = True
        '
        'TXT_CodAnagrafiche
        '
        Me.TXT_CodAnagrafiche.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_CodAnagrafiche.Location = New System.Drawing.Point(307, 13)
        Me.TXT_CodAnagrafiche.Name = "TXT_CodAnagrafiche"
        Me.TXT_CodAnagrafiche.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodAnagrafiche.TabIndex = 30
        Me.TXT_CodAnagrafiche.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(27, 13)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "Utente"
        '
        'CMD_ListaAnagrafiche
        '
        Me.CMD_ListaAnagrafiche.Location = New System.Drawing.Point(275, 13)
        Me.CMD_ListaAnagrafiche.Name = "CMD_ListaAnagrafiche"
        Me.CMD_ListaAnagrafiche.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaAnagrafiche.TabIndex = 29
        Me.CMD_ListaAnagrafiche.Text = "..."
        '
        'TXT_Anagrafiche
        '
        Me.TXT_Anagrafiche.Enabled = False
        Me.TXT_Anagrafiche.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Anagrafiche.Location = New System.Drawing.Point(107, 13)
        Me.TXT_Anagrafiche.Name = "TXT_Anagrafiche"
        Me.TXT_Anagrafiche.Size = New System.Drawing.Size(160, 20)
        Me.TXT_Anagrafiche.TabIndex = 28
        '
        'CBB_TipoUtente
        '
        Me.CBB_TipoUtente.FormattingEnabled = True
        Me.CBB_TipoUtente.Items.AddRange(New Object() {"Amministratore", "User"})
        Me.CBB_TipoUtente.Location = New System.Drawing.Point(107, 49)
        Me.CBB_TipoUtente.Name = "CBB_TipoUtente"
        Me.CBB_TipoUtente.Size = New System.Drawing.Size(192, 21)
        Me.CBB_TipoUtente.TabIndex = 31
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(27, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Tipo Utente"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CHK_NegaAvviaAnagrafiche)
        Me.GroupBox1.Controls.Add(Me.CHK_NegaAvviaArticoli)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 113)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 103)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "opzioni moduli"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CHK_LoginAmministrazione)
        Me.GroupBox2.Controls.Add(Me.CHK_PassAvvioGesionale)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(215, 108)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Gestionale"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(371, 345)
        Me.TabControl1.TabIndex = 35
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(363, 319)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Generale"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(189, 220)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(163, 84)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Attenzione, ricordarsi di impostare un username e password per il proprio account" & _
            " altrimenti se selezionate queste opzioni non sara' possibile accedere"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.TXT_Anagrafiche)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.CMD_ListaAnagrafiche)
        Me.TabPage2.Controls.Add(Me.CBB_TipoUtente)
        Me.TabPage2.Controls.Add(Me.TXT_CodAnagrafiche)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(363, 319)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Utente"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(194, 238)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(163, 69)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Attenzione, per utilizzare queste impostazioni è necessario impostare il login al" & _
            "l'avvio del programma, in modo da poter autenticare l'utente"
        '
        'FRM_Sicurezza
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 431)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Sicurezza"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sicurezza"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton9 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton11 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TXT_CodAnagrafiche As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CMD_ListaAnagrafiche As System.Windows.Forms.Button
    Friend WithEvents TXT_Anagrafiche As System.Windows.Forms.TextBox
    Friend WithEvents CBB_TipoUtente As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CHK_PassAvvioGesionale As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_NegaAvviaArticoli As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CHK_NegaAvviaAnagrafiche As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CHK_LoginAmministrazione As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
