<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_ListaDocumentiPagare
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

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CMD_FineData As System.Windows.Forms.Button
    Friend WithEvents TXT_FIneData As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CMD_InizioData As System.Windows.Forms.Button
    Friend WithEvents TXT_InizioData As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXT_Nominativo As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Ricerca As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXT_TipoStampa As System.Windows.Forms.ComboBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents CMD_ListaAnagrafiche As System.Windows.Forms.Button
    Friend WithEvents TXT_CodCLiente As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CMD_DaDataCarico As System.Windows.Forms.Button
    Friend WithEvents TXT_RicercaCarico As System.Windows.Forms.TextBox
    Friend WithEvents LST_DocumentiCarico As System.Windows.Forms.ListView
    Friend WithEvents TXT_FOrnitoreCarico As System.Windows.Forms.TextBox
    Friend WithEvents TXT_DaDataCarico As System.Windows.Forms.TextBox
    Friend WithEvents CMD_AdataCarico As System.Windows.Forms.Button
    Friend WithEvents TXT_AdataCarico As System.Windows.Forms.TextBox
    Friend WithEvents CMD_ListaFornitoriCarico As System.Windows.Forms.Button
    Friend WithEvents ToolBar3 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton8 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton9 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton10 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar2 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton11 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton12 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton13 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton14 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton15 As System.Windows.Forms.ToolBarButton
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBar2 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel4 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents CBB_TipoStampaCarico As System.Windows.Forms.ComboBox
    Friend WithEvents TXT_CodFornitore As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_ListaDocumentiPagare))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CMD_FineData = New System.Windows.Forms.Button()
        Me.TXT_FIneData = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CMD_InizioData = New System.Windows.Forms.Button()
        Me.TXT_InizioData = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXT_Nominativo = New System.Windows.Forms.TextBox()
        Me.TXT_Ricerca = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_TipoStampa = New System.Windows.Forms.ComboBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.CMD_ListaAnagrafiche = New System.Windows.Forms.Button()
        Me.TXT_CodCLiente = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton8 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton9 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton10 = New System.Windows.Forms.ToolBarButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TXT_CodFornitore = New System.Windows.Forms.TextBox()
        Me.StatusBar2 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel4 = New System.Windows.Forms.StatusBarPanel()
        Me.ToolBar3 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.CMD_DaDataCarico = New System.Windows.Forms.Button()
        Me.CBB_TipoStampaCarico = New System.Windows.Forms.ComboBox()
        Me.TXT_RicercaCarico = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LST_DocumentiCarico = New System.Windows.Forms.ListView()
        Me.TXT_FOrnitoreCarico = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXT_DaDataCarico = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CMD_AdataCarico = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TXT_AdataCarico = New System.Windows.Forms.TextBox()
        Me.CMD_ListaFornitoriCarico = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ToolBar2 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton11 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton12 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton13 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton14 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton15 = New System.Windows.Forms.ToolBarButton()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label5.Location = New System.Drawing.Point(248, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "A Data"
        '
        'CMD_FineData
        '
        Me.CMD_FineData.Location = New System.Drawing.Point(368, 88)
        Me.CMD_FineData.Name = "CMD_FineData"
        Me.CMD_FineData.Size = New System.Drawing.Size(24, 16)
        Me.CMD_FineData.TabIndex = 38
        Me.CMD_FineData.Text = "..."
        '
        'TXT_FIneData
        '
        Me.TXT_FIneData.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_FIneData.Location = New System.Drawing.Point(296, 88)
        Me.TXT_FIneData.Name = "TXT_FIneData"
        Me.TXT_FIneData.Size = New System.Drawing.Size(64, 20)
        Me.TXT_FIneData.TabIndex = 37
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label4.Location = New System.Drawing.Point(248, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "Da Data"
        '
        'CMD_InizioData
        '
        Me.CMD_InizioData.Location = New System.Drawing.Point(368, 64)
        Me.CMD_InizioData.Name = "CMD_InizioData"
        Me.CMD_InizioData.Size = New System.Drawing.Size(24, 16)
        Me.CMD_InizioData.TabIndex = 35
        Me.CMD_InizioData.Text = "..."
        '
        'TXT_InizioData
        '
        Me.TXT_InizioData.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_InizioData.Location = New System.Drawing.Point(296, 64)
        Me.TXT_InizioData.Name = "TXT_InizioData"
        Me.TXT_InizioData.Size = New System.Drawing.Size(64, 20)
        Me.TXT_InizioData.TabIndex = 34
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label3.Location = New System.Drawing.Point(400, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Cliente"
        '
        'TXT_Nominativo
        '
        Me.TXT_Nominativo.BackColor = System.Drawing.Color.White
        Me.TXT_Nominativo.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Nominativo.Location = New System.Drawing.Point(472, 88)
        Me.TXT_Nominativo.Name = "TXT_Nominativo"
        Me.TXT_Nominativo.Size = New System.Drawing.Size(112, 20)
        Me.TXT_Nominativo.TabIndex = 32
        '
        'TXT_Ricerca
        '
        Me.TXT_Ricerca.BackColor = System.Drawing.Color.White
        Me.TXT_Ricerca.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Ricerca.Location = New System.Drawing.Point(136, 80)
        Me.TXT_Ricerca.Name = "TXT_Ricerca"
        Me.TXT_Ricerca.Size = New System.Drawing.Size(96, 20)
        Me.TXT_Ricerca.TabIndex = 29
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label2.Location = New System.Drawing.Point(400, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Tipo Stampe"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label1.Location = New System.Drawing.Point(8, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Ricerca per "
        '
        'TXT_TipoStampa
        '
        Me.TXT_TipoStampa.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_TipoStampa.Items.AddRange(New Object() {"Fattura", "D.d.T"})
        Me.TXT_TipoStampa.Location = New System.Drawing.Point(472, 56)
        Me.TXT_TipoStampa.Name = "TXT_TipoStampa"
        Me.TXT_TipoStampa.Size = New System.Drawing.Size(136, 21)
        Me.TXT_TipoStampa.TabIndex = 27
        Me.TXT_TipoStampa.Text = "Fattura"
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.CheckBoxes = True
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(8, 112)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(640, 264)
        Me.ListView1.TabIndex = 26
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'CMD_ListaAnagrafiche
        '
        Me.CMD_ListaAnagrafiche.Location = New System.Drawing.Point(584, 88)
        Me.CMD_ListaAnagrafiche.Name = "CMD_ListaAnagrafiche"
        Me.CMD_ListaAnagrafiche.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaAnagrafiche.TabIndex = 41
        Me.CMD_ListaAnagrafiche.Text = "..."
        '
        'TXT_CodCLiente
        '
        Me.TXT_CodCLiente.Location = New System.Drawing.Point(608, 96)
        Me.TXT_CodCLiente.Name = "TXT_CodCLiente"
        Me.TXT_CodCLiente.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodCLiente.TabIndex = 42
        Me.TXT_CodCLiente.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(672, 432)
        Me.TabControl1.TabIndex = 43
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.StatusBar1)
        Me.TabPage1.Controls.Add(Me.ToolBar1)
        Me.TabPage1.Controls.Add(Me.CMD_InizioData)
        Me.TabPage1.Controls.Add(Me.TXT_TipoStampa)
        Me.TabPage1.Controls.Add(Me.TXT_Ricerca)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.ListView1)
        Me.TabPage1.Controls.Add(Me.TXT_Nominativo)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TXT_InizioData)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.CMD_FineData)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TXT_CodCLiente)
        Me.TabPage1.Controls.Add(Me.TXT_FIneData)
        Me.TabPage1.Controls.Add(Me.CMD_ListaAnagrafiche)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(664, 406)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Scarico"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 382)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(664, 24)
        Me.StatusBar1.TabIndex = 58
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
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton6, Me.ToolBarButton7, Me.ToolBarButton8, Me.ToolBarButton9, Me.ToolBarButton10})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(664, 42)
        Me.ToolBar1.TabIndex = 57
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 0
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Salva"
        Me.ToolBarButton6.Text = "Salva"
        '
        'ToolBarButton7
        '
        Me.ToolBarButton7.ImageIndex = 3
        Me.ToolBarButton7.Name = "ToolBarButton7"
        Me.ToolBarButton7.Tag = "Stampa"
        Me.ToolBarButton7.Text = "Stampa"
        '
        'ToolBarButton8
        '
        Me.ToolBarButton8.Name = "ToolBarButton8"
        Me.ToolBarButton8.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton9
        '
        Me.ToolBarButton9.ImageIndex = 2
        Me.ToolBarButton9.Name = "ToolBarButton9"
        Me.ToolBarButton9.Tag = "Cerca"
        Me.ToolBarButton9.Text = "Cerca"
        '
        'ToolBarButton10
        '
        Me.ToolBarButton10.ImageIndex = 1
        Me.ToolBarButton10.Name = "ToolBarButton10"
        Me.ToolBarButton10.Tag = "Esc"
        Me.ToolBarButton10.Text = "Esc"
        Me.ToolBarButton10.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TXT_CodFornitore)
        Me.TabPage2.Controls.Add(Me.StatusBar2)
        Me.TabPage2.Controls.Add(Me.ToolBar3)
        Me.TabPage2.Controls.Add(Me.CMD_DaDataCarico)
        Me.TabPage2.Controls.Add(Me.CBB_TipoStampaCarico)
        Me.TabPage2.Controls.Add(Me.TXT_RicercaCarico)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.LST_DocumentiCarico)
        Me.TabPage2.Controls.Add(Me.TXT_FOrnitoreCarico)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.TXT_DaDataCarico)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.CMD_AdataCarico)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.TXT_AdataCarico)
        Me.TabPage2.Controls.Add(Me.CMD_ListaFornitoriCarico)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(664, 406)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Carico"
        '
        'TXT_CodFornitore
        '
        Me.TXT_CodFornitore.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_CodFornitore.Location = New System.Drawing.Point(608, 88)
        Me.TXT_CodFornitore.Name = "TXT_CodFornitore"
        Me.TXT_CodFornitore.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodFornitore.TabIndex = 59
        Me.TXT_CodFornitore.Visible = False
        '
        'StatusBar2
        '
        Me.StatusBar2.Location = New System.Drawing.Point(0, 382)
        Me.StatusBar2.Name = "StatusBar2"
        Me.StatusBar2.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel3, Me.StatusBarPanel4})
        Me.StatusBar2.ShowPanels = True
        Me.StatusBar2.Size = New System.Drawing.Size(664, 24)
        Me.StatusBar2.TabIndex = 58
        '
        'StatusBarPanel3
        '
        Me.StatusBarPanel3.Name = "StatusBarPanel3"
        Me.StatusBarPanel3.Width = 200
        '
        'StatusBarPanel4
        '
        Me.StatusBarPanel4.Name = "StatusBarPanel4"
        '
        'ToolBar3
        '
        Me.ToolBar3.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar3.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton5, Me.ToolBarButton1, Me.ToolBarButton4, Me.ToolBarButton3, Me.ToolBarButton2})
        Me.ToolBar3.DropDownArrows = True
        Me.ToolBar3.ImageList = Me.ImageList1
        Me.ToolBar3.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar3.Name = "ToolBar3"
        Me.ToolBar3.ShowToolTips = True
        Me.ToolBar3.Size = New System.Drawing.Size(664, 42)
        Me.ToolBar3.TabIndex = 56
        '
        'ToolBarButton5
        '
        Me.ToolBarButton5.ImageIndex = 0
        Me.ToolBarButton5.Name = "ToolBarButton5"
        Me.ToolBarButton5.Tag = "Salva"
        Me.ToolBarButton5.Text = "Salva"
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 3
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Stampa"
        Me.ToolBarButton1.Text = "Stampa"
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 2
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Tag = "Cerca"
        Me.ToolBarButton3.Text = "Cerca"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 1
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Esc"
        Me.ToolBarButton2.Text = "Esc"
        Me.ToolBarButton2.Visible = False
        '
        'CMD_DaDataCarico
        '
        Me.CMD_DaDataCarico.Location = New System.Drawing.Point(368, 64)
        Me.CMD_DaDataCarico.Name = "CMD_DaDataCarico"
        Me.CMD_DaDataCarico.Size = New System.Drawing.Size(24, 16)
        Me.CMD_DaDataCarico.TabIndex = 50
        Me.CMD_DaDataCarico.Text = "..."
        '
        'CBB_TipoStampaCarico
        '
        Me.CBB_TipoStampaCarico.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CBB_TipoStampaCarico.Items.AddRange(New Object() {"Fattura Acquisto", "D.d.T"})
        Me.CBB_TipoStampaCarico.Location = New System.Drawing.Point(472, 56)
        Me.CBB_TipoStampaCarico.Name = "CBB_TipoStampaCarico"
        Me.CBB_TipoStampaCarico.Size = New System.Drawing.Size(136, 21)
        Me.CBB_TipoStampaCarico.TabIndex = 43
        '
        'TXT_RicercaCarico
        '
        Me.TXT_RicercaCarico.BackColor = System.Drawing.Color.White
        Me.TXT_RicercaCarico.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_RicercaCarico.Location = New System.Drawing.Point(136, 80)
        Me.TXT_RicercaCarico.Name = "TXT_RicercaCarico"
        Me.TXT_RicercaCarico.Size = New System.Drawing.Size(96, 20)
        Me.TXT_RicercaCarico.TabIndex = 44
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label6.Location = New System.Drawing.Point(400, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Fornitore"
        '
        'LST_DocumentiCarico
        '
        Me.LST_DocumentiCarico.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LST_DocumentiCarico.CheckBoxes = True
        Me.LST_DocumentiCarico.FullRowSelect = True
        Me.LST_DocumentiCarico.GridLines = True
        Me.LST_DocumentiCarico.Location = New System.Drawing.Point(8, 112)
        Me.LST_DocumentiCarico.MultiSelect = False
        Me.LST_DocumentiCarico.Name = "LST_DocumentiCarico"
        Me.LST_DocumentiCarico.Size = New System.Drawing.Size(640, 264)
        Me.LST_DocumentiCarico.TabIndex = 42
        Me.LST_DocumentiCarico.UseCompatibleStateImageBehavior = False
        Me.LST_DocumentiCarico.View = System.Windows.Forms.View.Details
        '
        'TXT_FOrnitoreCarico
        '
        Me.TXT_FOrnitoreCarico.BackColor = System.Drawing.Color.White
        Me.TXT_FOrnitoreCarico.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_FOrnitoreCarico.Location = New System.Drawing.Point(472, 88)
        Me.TXT_FOrnitoreCarico.Name = "TXT_FOrnitoreCarico"
        Me.TXT_FOrnitoreCarico.Size = New System.Drawing.Size(112, 20)
        Me.TXT_FOrnitoreCarico.TabIndex = 47
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label7.Location = New System.Drawing.Point(400, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "Tipo Stampe"
        '
        'TXT_DaDataCarico
        '
        Me.TXT_DaDataCarico.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_DaDataCarico.Location = New System.Drawing.Point(296, 64)
        Me.TXT_DaDataCarico.Name = "TXT_DaDataCarico"
        Me.TXT_DaDataCarico.Size = New System.Drawing.Size(64, 20)
        Me.TXT_DaDataCarico.TabIndex = 49
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label8.Location = New System.Drawing.Point(248, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 16)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "A Data"
        '
        'CMD_AdataCarico
        '
        Me.CMD_AdataCarico.Location = New System.Drawing.Point(368, 88)
        Me.CMD_AdataCarico.Name = "CMD_AdataCarico"
        Me.CMD_AdataCarico.Size = New System.Drawing.Size(24, 16)
        Me.CMD_AdataCarico.TabIndex = 53
        Me.CMD_AdataCarico.Text = "..."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label9.Location = New System.Drawing.Point(8, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 13)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "Ricerca per "
        '
        'TXT_AdataCarico
        '
        Me.TXT_AdataCarico.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_AdataCarico.Location = New System.Drawing.Point(296, 88)
        Me.TXT_AdataCarico.Name = "TXT_AdataCarico"
        Me.TXT_AdataCarico.Size = New System.Drawing.Size(64, 20)
        Me.TXT_AdataCarico.TabIndex = 52
        '
        'CMD_ListaFornitoriCarico
        '
        Me.CMD_ListaFornitoriCarico.Location = New System.Drawing.Point(584, 88)
        Me.CMD_ListaFornitoriCarico.Name = "CMD_ListaFornitoriCarico"
        Me.CMD_ListaFornitoriCarico.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaFornitoriCarico.TabIndex = 55
        Me.CMD_ListaFornitoriCarico.Text = "..."
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label10.Location = New System.Drawing.Point(248, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 16)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "Da Data"
        '
        'ToolBar2
        '
        Me.ToolBar2.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar2.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton11, Me.ToolBarButton12, Me.ToolBarButton13, Me.ToolBarButton14, Me.ToolBarButton15})
        Me.ToolBar2.DropDownArrows = True
        Me.ToolBar2.ImageList = Me.ImageList1
        Me.ToolBar2.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar2.Name = "ToolBar2"
        Me.ToolBar2.ShowToolTips = True
        Me.ToolBar2.Size = New System.Drawing.Size(688, 42)
        Me.ToolBar2.TabIndex = 58
        '
        'ToolBarButton11
        '
        Me.ToolBarButton11.ImageIndex = 0
        Me.ToolBarButton11.Name = "ToolBarButton11"
        Me.ToolBarButton11.Tag = "Salva"
        Me.ToolBarButton11.Text = "Salva"
        Me.ToolBarButton11.Visible = False
        '
        'ToolBarButton12
        '
        Me.ToolBarButton12.ImageIndex = 3
        Me.ToolBarButton12.Name = "ToolBarButton12"
        Me.ToolBarButton12.Tag = "Stampa"
        Me.ToolBarButton12.Text = "Stampa"
        Me.ToolBarButton12.Visible = False
        '
        'ToolBarButton13
        '
        Me.ToolBarButton13.Name = "ToolBarButton13"
        Me.ToolBarButton13.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButton13.Visible = False
        '
        'ToolBarButton14
        '
        Me.ToolBarButton14.ImageIndex = 2
        Me.ToolBarButton14.Name = "ToolBarButton14"
        Me.ToolBarButton14.Tag = "Cerca"
        Me.ToolBarButton14.Text = "Cerca"
        Me.ToolBarButton14.Visible = False
        '
        'ToolBarButton15
        '
        Me.ToolBarButton15.ImageIndex = 1
        Me.ToolBarButton15.Name = "ToolBarButton15"
        Me.ToolBarButton15.Tag = "Esc"
        Me.ToolBarButton15.Text = "Esc"
        '
        'FRM_ListaDocumentiPagare
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(688, 485)
        Me.Controls.Add(Me.ToolBar2)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "FRM_ListaDocumentiPagare"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ListaCheckvb"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
