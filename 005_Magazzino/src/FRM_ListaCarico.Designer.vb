<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_ListaCarico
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

    'È richiesta da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents TXT_Ricerca As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TXT_DataFIne As System.Windows.Forms.TextBox
    Friend WithEvents TXT_DataInizio As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CMD_DataInizio As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents TXT_CodFornitore As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Fornitore As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CodMagazzino As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Magazzino As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CMD_ListaFornitori As System.Windows.Forms.Button
    Friend WithEvents CMD_Magazzino As System.Windows.Forms.Button
    Friend WithEvents TXT_TOTFatture As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TXT_TOTIva As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_ListaCarico))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.TXT_Ricerca = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.TXT_DataFIne = New System.Windows.Forms.TextBox()
        Me.TXT_DataInizio = New System.Windows.Forms.TextBox()
        Me.TXT_CodFornitore = New System.Windows.Forms.TextBox()
        Me.TXT_Fornitore = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CMD_DataInizio = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CMD_ListaFornitori = New System.Windows.Forms.Button()
        Me.TXT_CodMagazzino = New System.Windows.Forms.TextBox()
        Me.TXT_Magazzino = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CMD_Magazzino = New System.Windows.Forms.Button()
        Me.TXT_TOTFatture = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXT_TOTIva = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ListView1
        '
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(8, 96)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(696, 336)
        Me.ListView1.TabIndex = 19
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'TXT_Ricerca
        '
        Me.TXT_Ricerca.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Ricerca.Location = New System.Drawing.Point(144, 64)
        Me.TXT_Ricerca.Name = "TXT_Ricerca"
        Me.TXT_Ricerca.Size = New System.Drawing.Size(120, 20)
        Me.TXT_Ricerca.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Ricerca Per Descrizione"
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton6, Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton7})
        Me.ToolBar1.ButtonSize = New System.Drawing.Size(53, 36)
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(712, 42)
        Me.ToolBar1.TabIndex = 20
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 11
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Stampa"
        Me.ToolBarButton6.Text = "Stampa"
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 12
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Cerca"
        Me.ToolBarButton1.Text = "Cerca"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton7
        '
        Me.ToolBarButton7.ImageIndex = 1
        Me.ToolBarButton7.Name = "ToolBarButton7"
        Me.ToolBarButton7.Tag = "Esc"
        Me.ToolBarButton7.Text = "Esc"
        '
        'StatusBar1
        '
        Me.StatusBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar1.Location = New System.Drawing.Point(0, 438)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(712, 24)
        Me.StatusBar1.TabIndex = 21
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
        'TXT_DataFIne
        '
        Me.TXT_DataFIne.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_DataFIne.Location = New System.Drawing.Point(384, 72)
        Me.TXT_DataFIne.Name = "TXT_DataFIne"
        Me.TXT_DataFIne.Size = New System.Drawing.Size(72, 20)
        Me.TXT_DataFIne.TabIndex = 81
        '
        'TXT_DataInizio
        '
        Me.TXT_DataInizio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_DataInizio.Location = New System.Drawing.Point(384, 48)
        Me.TXT_DataInizio.Name = "TXT_DataInizio"
        Me.TXT_DataInizio.Size = New System.Drawing.Size(72, 20)
        Me.TXT_DataInizio.TabIndex = 80
        '
        'TXT_CodFornitore
        '
        Me.TXT_CodFornitore.Location = New System.Drawing.Point(688, 48)
        Me.TXT_CodFornitore.Name = "TXT_CodFornitore"
        Me.TXT_CodFornitore.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodFornitore.TabIndex = 86
        Me.TXT_CodFornitore.Visible = False
        '
        'TXT_Fornitore
        '
        Me.TXT_Fornitore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Fornitore.Location = New System.Drawing.Point(544, 48)
        Me.TXT_Fornitore.Name = "TXT_Fornitore"
        Me.TXT_Fornitore.Size = New System.Drawing.Size(104, 20)
        Me.TXT_Fornitore.TabIndex = 82
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(496, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 85
        Me.Label2.Text = "Fornitore"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(464, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 16)
        Me.Button1.TabIndex = 92
        Me.Button1.Text = "..."
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(320, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 16)
        Me.Label8.TabIndex = 91
        Me.Label8.Text = "Data Fine"
        '
        'CMD_DataInizio
        '
        Me.CMD_DataInizio.Location = New System.Drawing.Point(464, 48)
        Me.CMD_DataInizio.Name = "CMD_DataInizio"
        Me.CMD_DataInizio.Size = New System.Drawing.Size(24, 16)
        Me.CMD_DataInizio.TabIndex = 90
        Me.CMD_DataInizio.Text = "..."
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(320, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 16)
        Me.Label7.TabIndex = 89
        Me.Label7.Text = "Data inizio"
        '
        'CMD_ListaFornitori
        '
        Me.CMD_ListaFornitori.Location = New System.Drawing.Point(656, 48)
        Me.CMD_ListaFornitori.Name = "CMD_ListaFornitori"
        Me.CMD_ListaFornitori.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaFornitori.TabIndex = 87
        Me.CMD_ListaFornitori.Text = "..."
        '
        'TXT_CodMagazzino
        '
        Me.TXT_CodMagazzino.Location = New System.Drawing.Point(688, 72)
        Me.TXT_CodMagazzino.Name = "TXT_CodMagazzino"
        Me.TXT_CodMagazzino.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodMagazzino.TabIndex = 95
        Me.TXT_CodMagazzino.Visible = False
        '
        'TXT_Magazzino
        '
        Me.TXT_Magazzino.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Magazzino.Location = New System.Drawing.Point(544, 72)
        Me.TXT_Magazzino.Name = "TXT_Magazzino"
        Me.TXT_Magazzino.Size = New System.Drawing.Size(104, 20)
        Me.TXT_Magazzino.TabIndex = 93
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(496, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "Magazzino"
        '
        'CMD_Magazzino
        '
        Me.CMD_Magazzino.Location = New System.Drawing.Point(656, 72)
        Me.CMD_Magazzino.Name = "CMD_Magazzino"
        Me.CMD_Magazzino.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Magazzino.TabIndex = 96
        Me.CMD_Magazzino.Text = "..."
        '
        'TXT_TOTFatture
        '
        Me.TXT_TOTFatture.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_TOTFatture.Location = New System.Drawing.Point(632, 440)
        Me.TXT_TOTFatture.Name = "TXT_TOTFatture"
        Me.TXT_TOTFatture.Size = New System.Drawing.Size(64, 20)
        Me.TXT_TOTFatture.TabIndex = 99
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(560, 440)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 100
        Me.Label4.Text = "TOT. Stampe"
        '
        'TXT_TOTIva
        '
        Me.TXT_TOTIva.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_TOTIva.Location = New System.Drawing.Point(464, 440)
        Me.TXT_TOTIva.Name = "TXT_TOTIva"
        Me.TXT_TOTIva.Size = New System.Drawing.Size(64, 20)
        Me.TXT_TOTIva.TabIndex = 97
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(408, 440)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 98
        Me.Label6.Text = "TOT. iva"
        '
        'FRM_ListaCarico
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(712, 462)
        Me.Controls.Add(Me.TXT_TOTFatture)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TXT_TOTIva)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TXT_CodMagazzino)
        Me.Controls.Add(Me.TXT_Magazzino)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CMD_Magazzino)
        Me.Controls.Add(Me.TXT_DataFIne)
        Me.Controls.Add(Me.TXT_DataInizio)
        Me.Controls.Add(Me.TXT_CodFornitore)
        Me.Controls.Add(Me.TXT_Fornitore)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CMD_DataInizio)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CMD_ListaFornitori)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.TXT_Ricerca)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FRM_ListaCarico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
