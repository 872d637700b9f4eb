<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_ImpostazioniFattura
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
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TXT_ProgressivoStampa As System.Windows.Forms.TextBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TXT_Magazzino As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CodMagazzino As System.Windows.Forms.TextBox
    Friend WithEvents CMD_ListaMagazzini As System.Windows.Forms.Button

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_ImpostazioniFattura))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_ProgressivoStampa = New System.Windows.Forms.TextBox()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TXT_Magazzino = New System.Windows.Forms.TextBox()
        Me.TXT_CodMagazzino = New System.Windows.Forms.TextBox()
        Me.CMD_ListaMagazzini = New System.Windows.Forms.Button()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Imposta Progressivo Per questa stampa"
        '
        'TXT_ProgressivoStampa
        '
        Me.TXT_ProgressivoStampa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_ProgressivoStampa, "Attenzione il progressivo per stampa rimarra' invariato se si cambia il Tipo di s" & _
        "tampa. Controllare prima il tipo di stampa che si effettura ed il progressivo da" & _
        " cui si vuole partire")
        Me.TXT_ProgressivoStampa.Location = New System.Drawing.Point(224, 48)
        Me.TXT_ProgressivoStampa.Name = "TXT_ProgressivoStampa"
        Me.HelpProvider1.SetShowHelp(Me.TXT_ProgressivoStampa, True)
        Me.TXT_ProgressivoStampa.Size = New System.Drawing.Size(104, 20)
        Me.TXT_ProgressivoStampa.TabIndex = 1
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 120)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.HelpProvider1.SetShowHelp(Me.StatusBar1, True)
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(352, 22)
        Me.StatusBar1.TabIndex = 2
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 235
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
        Me.ToolBar1.Size = New System.Drawing.Size(352, 42)
        Me.ToolBar1.TabIndex = 3
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 4
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Imposta"
        Me.ToolBarButton1.Text = "Imposta"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 2
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Esc"
        Me.ToolBarButton2.Text = "Esc"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(16, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(124, 13)
        Me.Label18.TabIndex = 85
        Me.Label18.Text = "Magazzino per lo scarico"
        '
        'TXT_Magazzino
        '
        Me.TXT_Magazzino.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Magazzino.Location = New System.Drawing.Point(152, 88)
        Me.TXT_Magazzino.Name = "TXT_Magazzino"
        Me.TXT_Magazzino.Size = New System.Drawing.Size(128, 20)
        Me.TXT_Magazzino.TabIndex = 86
        Me.TXT_Magazzino.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_CodMagazzino
        '
        Me.TXT_CodMagazzino.Location = New System.Drawing.Point(320, 88)
        Me.TXT_CodMagazzino.Name = "TXT_CodMagazzino"
        Me.TXT_CodMagazzino.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodMagazzino.TabIndex = 88
        Me.TXT_CodMagazzino.Visible = False
        '
        'CMD_ListaMagazzini
        '
        Me.CMD_ListaMagazzini.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CMD_ListaMagazzini.Location = New System.Drawing.Point(288, 88)
        Me.CMD_ListaMagazzini.Name = "CMD_ListaMagazzini"
        Me.CMD_ListaMagazzini.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaMagazzini.TabIndex = 87
        Me.CMD_ListaMagazzini.Text = "..."
        Me.CMD_ListaMagazzini.UseVisualStyleBackColor = False
        '
        'FRM_ImpostazioniFattura
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(352, 142)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TXT_Magazzino)
        Me.Controls.Add(Me.TXT_CodMagazzino)
        Me.Controls.Add(Me.CMD_ListaMagazzini)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.TXT_ProgressivoStampa)
        Me.Controls.Add(Me.Label1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_ImpostazioniFattura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impostazioni Fattura"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
