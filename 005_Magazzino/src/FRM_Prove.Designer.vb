<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Prove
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents TXT_Data As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Nominativo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CBB_Movimento As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TXT_Quantita As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXT_Prezzo As System.Windows.Forms.TextBox
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMD_ListaAnagrafiche As System.Windows.Forms.Button
    Friend WithEvents TXT_CodCliente As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Data As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TXT_Articolo As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CodArticolo As System.Windows.Forms.TextBox
    Friend WithEvents CMD_ListaArticoli As System.Windows.Forms.Button
    Friend WithEvents TXT_Pagato As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FRM_Prove))
        Me.TXT_Data = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TXT_Nominativo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TXT_Articolo = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.CBB_Movimento = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TXT_Quantita = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TXT_Prezzo = New System.Windows.Forms.TextBox
        Me.CMD_ListaAnagrafiche = New System.Windows.Forms.Button
        Me.TXT_CodCliente = New System.Windows.Forms.TextBox
        Me.CMD_Data = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TXT_CodArticolo = New System.Windows.Forms.TextBox
        Me.CMD_ListaArticoli = New System.Windows.Forms.Button
        Me.TXT_Pagato = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TXT_Data
        '
        Me.TXT_Data.BackColor = System.Drawing.Color.White
        Me.TXT_Data.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TXT_Data.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Data.Location = New System.Drawing.Point(64, 16)
        Me.TXT_Data.Name = "TXT_Data"
        Me.TXT_Data.ReadOnly = True
        Me.TXT_Data.Size = New System.Drawing.Size(64, 20)
        Me.TXT_Data.TabIndex = 1
        Me.TXT_Data.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Data"
        '
        'TXT_Nominativo
        '
        Me.TXT_Nominativo.BackColor = System.Drawing.Color.White
        Me.TXT_Nominativo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TXT_Nominativo.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Nominativo.Location = New System.Drawing.Point(64, 72)
        Me.TXT_Nominativo.Name = "TXT_Nominativo"
        Me.TXT_Nominativo.ReadOnly = True
        Me.TXT_Nominativo.Size = New System.Drawing.Size(136, 20)
        Me.TXT_Nominativo.TabIndex = 5
        Me.TXT_Nominativo.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Cliente"
        '
        'TXT_Articolo
        '
        Me.TXT_Articolo.BackColor = System.Drawing.Color.White
        Me.TXT_Articolo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TXT_Articolo.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Articolo.Location = New System.Drawing.Point(64, 104)
        Me.TXT_Articolo.Name = "TXT_Articolo"
        Me.TXT_Articolo.ReadOnly = True
        Me.TXT_Articolo.Size = New System.Drawing.Size(136, 20)
        Me.TXT_Articolo.TabIndex = 7
        Me.TXT_Articolo.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label3.Location = New System.Drawing.Point(8, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Articolo"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 206)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(432, 24)
        Me.StatusBar1.TabIndex = 11
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Width = 200
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton3, Me.ToolBarButton4})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(432, 42)
        Me.ToolBar1.TabIndex = 12
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 0
        Me.ToolBarButton1.Tag = "salva"
        Me.ToolBarButton1.Text = "Salva"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 2
        Me.ToolBarButton3.Tag = "help"
        Me.ToolBarButton3.Text = "Help"
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.ImageIndex = 1
        Me.ToolBarButton4.Tag = "esc"
        Me.ToolBarButton4.Text = "Esc"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label4.Location = New System.Drawing.Point(8, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 16)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Movimento"
        '
        'CBB_Movimento
        '
        Me.CBB_Movimento.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CBB_Movimento.Items.AddRange(New Object() {"Prova", My.Resources._FRM_Prove.Scarico, "Reso da Prova"})
        Me.CBB_Movimento.Location = New System.Drawing.Point(128, 136)
        Me.CBB_Movimento.Name = "CBB_Movimento"
        Me.CBB_Movimento.Size = New System.Drawing.Size(120, 21)
        Me.CBB_Movimento.TabIndex = 14
        Me.CBB_Movimento.Text = "Prova"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label5.Location = New System.Drawing.Point(8, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Quantita"
        '
        'TXT_Quantita
        '
        Me.TXT_Quantita.BackColor = System.Drawing.Color.White
        Me.TXT_Quantita.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TXT_Quantita.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Quantita.Location = New System.Drawing.Point(64, 48)
        Me.TXT_Quantita.Name = "TXT_Quantita"
        Me.TXT_Quantita.ReadOnly = True
        Me.TXT_Quantita.Size = New System.Drawing.Size(80, 20)
        Me.TXT_Quantita.TabIndex = 16
        Me.TXT_Quantita.Text = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label6.Location = New System.Drawing.Point(8, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 16)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Prezzo"
        '
        'TXT_Prezzo
        '
        Me.TXT_Prezzo.BackColor = System.Drawing.Color.White
        Me.TXT_Prezzo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TXT_Prezzo.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Prezzo.Location = New System.Drawing.Point(64, 80)
        Me.TXT_Prezzo.Name = "TXT_Prezzo"
        Me.TXT_Prezzo.ReadOnly = True
        Me.TXT_Prezzo.Size = New System.Drawing.Size(80, 20)
        Me.TXT_Prezzo.TabIndex = 18
        Me.TXT_Prezzo.Text = ""
        '
        'CMD_ListaAnagrafiche
        '
        Me.CMD_ListaAnagrafiche.Location = New System.Drawing.Point(208, 72)
        Me.CMD_ListaAnagrafiche.Name = "CMD_ListaAnagrafiche"
        Me.CMD_ListaAnagrafiche.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaAnagrafiche.TabIndex = 19
        Me.CMD_ListaAnagrafiche.Text = "..."
        '
        'TXT_CodCliente
        '
        Me.TXT_CodCliente.Location = New System.Drawing.Point(240, 72)
        Me.TXT_CodCliente.Name = "TXT_CodCliente"
        Me.TXT_CodCliente.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodCliente.TabIndex = 20
        Me.TXT_CodCliente.Text = ""
        Me.TXT_CodCliente.Visible = False
        '
        'CMD_Data
        '
        Me.CMD_Data.Location = New System.Drawing.Point(128, 16)
        Me.CMD_Data.Name = "CMD_Data"
        Me.CMD_Data.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Data.TabIndex = 21
        Me.CMD_Data.Text = "..."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CMD_Data)
        Me.GroupBox1.Controls.Add(Me.TXT_Data)
        Me.GroupBox1.Controls.Add(Me.TXT_Prezzo)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TXT_Quantita)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(264, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(160, 104)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'TXT_CodArticolo
        '
        Me.TXT_CodArticolo.Location = New System.Drawing.Point(240, 104)
        Me.TXT_CodArticolo.Name = "TXT_CodArticolo"
        Me.TXT_CodArticolo.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodArticolo.TabIndex = 24
        Me.TXT_CodArticolo.Text = ""
        Me.TXT_CodArticolo.Visible = False
        '
        'CMD_ListaArticoli
        '
        Me.CMD_ListaArticoli.Location = New System.Drawing.Point(208, 104)
        Me.CMD_ListaArticoli.Name = "CMD_ListaArticoli"
        Me.CMD_ListaArticoli.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaArticoli.TabIndex = 23
        Me.CMD_ListaArticoli.Text = "..."
        '
        'TXT_Pagato
        '
        Me.TXT_Pagato.BackColor = System.Drawing.Color.White
        Me.TXT_Pagato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TXT_Pagato.Enabled = False
        Me.TXT_Pagato.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.HelpProvider1.SetHelpString(Me.TXT_Pagato, "Il prezzo pagato verra' aggiunto al totale Scontrino nel  movimento con la data della prova ")
        Me.TXT_Pagato.Location = New System.Drawing.Point(328, 168)
        Me.TXT_Pagato.Name = "TXT_Pagato"
        Me.TXT_Pagato.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.TXT_Pagato, True)
        Me.TXT_Pagato.Size = New System.Drawing.Size(80, 20)
        Me.TXT_Pagato.TabIndex = 26
        Me.TXT_Pagato.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Enabled = False
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label7.Location = New System.Drawing.Point(272, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Pagato"
        '
        'FRM_Prove
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(432, 230)
        Me.Controls.Add(Me.TXT_Pagato)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TXT_CodArticolo)
        Me.Controls.Add(Me.CMD_ListaArticoli)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TXT_CodCliente)
        Me.Controls.Add(Me.CMD_ListaAnagrafiche)
        Me.Controls.Add(Me.CBB_Movimento)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TXT_Articolo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TXT_Nominativo)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Prove"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prove"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
