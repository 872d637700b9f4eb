<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_ListaVendita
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

    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents Anagrafiche As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TXT_Ricerca As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
    Friend WithEvents TXT_DataFIne As System.Windows.Forms.TextBox
    Friend WithEvents TXT_DataInizio As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CMD_DataInizio As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TXT_Cliente As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CodCliente As System.Windows.Forms.TextBox
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents TXT_CodAnagrafiche As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXT_TOT_Scontrini As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Personale As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents CMD_ListaClienti As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_ListaVendita))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.Anagrafiche = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.TXT_Ricerca = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton
        Me.TXT_DataFIne = New System.Windows.Forms.TextBox
        Me.TXT_DataInizio = New System.Windows.Forms.TextBox
        Me.TXT_CodCliente = New System.Windows.Forms.TextBox
        Me.TXT_Cliente = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.CMD_DataInizio = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.TXT_CodAnagrafiche = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TXT_Personale = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TXT_TOT_Scontrini = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.CMD_ListaClienti = New System.Windows.Forms.Button
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.Anagrafiche, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ListView1.Location = New System.Drawing.Point(8, 104)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(712, 256)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'StatusBar1
        '
        Me.StatusBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar1.Location = New System.Drawing.Point(0, 390)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Anagrafiche, Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(728, 24)
        Me.StatusBar1.TabIndex = 20
        '
        'Anagrafiche
        '
        Me.Anagrafiche.Name = "Anagrafiche"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 611
        '
        'TXT_Ricerca
        '
        Me.TXT_Ricerca.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Ricerca.Location = New System.Drawing.Point(152, 64)
        Me.TXT_Ricerca.Name = "TXT_Ricerca"
        Me.TXT_Ricerca.Size = New System.Drawing.Size(144, 20)
        Me.TXT_Ricerca.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label1.Location = New System.Drawing.Point(20, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Ricerca Per Descrizione"
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton5, Me.ToolBarButton6, Me.ToolBarButton2, Me.ToolBarButton3, Me.ToolBarButton7})
        Me.ToolBar1.ButtonSize = New System.Drawing.Size(53, 36)
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(728, 42)
        Me.ToolBar1.TabIndex = 17
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 15
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Seleziona"
        Me.ToolBarButton1.Text = "Seleziona"
        Me.ToolBarButton1.Visible = False
        '
        'ToolBarButton5
        '
        Me.ToolBarButton5.ImageIndex = 10
        Me.ToolBarButton5.Name = "ToolBarButton5"
        Me.ToolBarButton5.Tag = "Annulla"
        Me.ToolBarButton5.Text = "Annulla"
        Me.ToolBarButton5.Visible = False
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 11
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Stampa"
        Me.ToolBarButton6.Text = "Stampa"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 12
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Cerca"
        Me.ToolBarButton2.Text = "Cerca"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton7
        '
        Me.ToolBarButton7.ImageIndex = 1
        Me.ToolBarButton7.Name = "ToolBarButton7"
        Me.ToolBarButton7.Tag = "Esc"
        Me.ToolBarButton7.Text = "Esc"
        '
        'TXT_DataFIne
        '
        Me.TXT_DataFIne.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_DataFIne.Location = New System.Drawing.Point(392, 72)
        Me.TXT_DataFIne.Name = "TXT_DataFIne"
        Me.TXT_DataFIne.Size = New System.Drawing.Size(72, 20)
        Me.TXT_DataFIne.TabIndex = 4
        '
        'TXT_DataInizio
        '
        Me.TXT_DataInizio.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_DataInizio.Location = New System.Drawing.Point(392, 48)
        Me.TXT_DataInizio.Name = "TXT_DataInizio"
        Me.TXT_DataInizio.Size = New System.Drawing.Size(72, 20)
        Me.TXT_DataInizio.TabIndex = 2
        '
        'TXT_CodCliente
        '
        Me.TXT_CodCliente.Location = New System.Drawing.Point(712, 48)
        Me.TXT_CodCliente.Name = "TXT_CodCliente"
        Me.TXT_CodCliente.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodCliente.TabIndex = 101
        Me.TXT_CodCliente.Visible = False
        '
        'TXT_Cliente
        '
        Me.TXT_Cliente.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Cliente.Location = New System.Drawing.Point(560, 48)
        Me.TXT_Cliente.Name = "TXT_Cliente"
        Me.TXT_Cliente.Size = New System.Drawing.Size(128, 20)
        Me.TXT_Cliente.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label2.Location = New System.Drawing.Point(496, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "Cliente"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(472, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 16)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "..."
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label8.Location = New System.Drawing.Point(328, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 16)
        Me.Label8.TabIndex = 105
        Me.Label8.Text = "Data Fine"
        '
        'CMD_DataInizio
        '
        Me.CMD_DataInizio.Location = New System.Drawing.Point(472, 48)
        Me.CMD_DataInizio.Name = "CMD_DataInizio"
        Me.CMD_DataInizio.Size = New System.Drawing.Size(24, 16)
        Me.CMD_DataInizio.TabIndex = 3
        Me.CMD_DataInizio.Text = "..."
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label7.Location = New System.Drawing.Point(328, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 16)
        Me.Label7.TabIndex = 103
        Me.Label7.Text = "Data inizio"
        '
        'TXT_CodAnagrafiche
        '
        Me.TXT_CodAnagrafiche.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_CodAnagrafiche.Location = New System.Drawing.Point(712, 72)
        Me.TXT_CodAnagrafiche.Name = "TXT_CodAnagrafiche"
        Me.TXT_CodAnagrafiche.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodAnagrafiche.TabIndex = 109
        Me.TXT_CodAnagrafiche.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label18.Location = New System.Drawing.Point(496, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(54, 13)
        Me.Label18.TabIndex = 106
        Me.Label18.Text = "Personale"
        '
        'TXT_Personale
        '
        Me.TXT_Personale.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Personale.Location = New System.Drawing.Point(560, 72)
        Me.TXT_Personale.Name = "TXT_Personale"
        Me.TXT_Personale.Size = New System.Drawing.Size(128, 20)
        Me.TXT_Personale.TabIndex = 107
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label3.Location = New System.Drawing.Point(472, 368)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 110
        Me.Label3.Text = "TOT. Scontrini"
        '
        'TXT_TOT_Scontrini
        '
        Me.TXT_TOT_Scontrini.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_TOT_Scontrini.Location = New System.Drawing.Point(568, 368)
        Me.TXT_TOT_Scontrini.Name = "TXT_TOT_Scontrini"
        Me.TXT_TOT_Scontrini.Size = New System.Drawing.Size(64, 20)
        Me.TXT_TOT_Scontrini.TabIndex = 111
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(688, 72)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(24, 16)
        Me.Button2.TabIndex = 113
        Me.Button2.Text = "..."
        '
        'CMD_ListaClienti
        '
        Me.CMD_ListaClienti.Location = New System.Drawing.Point(688, 48)
        Me.CMD_ListaClienti.Name = "CMD_ListaClienti"
        Me.CMD_ListaClienti.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaClienti.TabIndex = 114
        Me.CMD_ListaClienti.Text = "..."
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
        Me.ImageList2.Images.SetKeyName(14, "")
        Me.ImageList2.Images.SetKeyName(15, "")
        '
        'FRM_ListaVendita
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(728, 414)
        Me.Controls.Add(Me.CMD_ListaClienti)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TXT_TOT_Scontrini)
        Me.Controls.Add(Me.TXT_CodAnagrafiche)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TXT_Personale)
        Me.Controls.Add(Me.TXT_DataFIne)
        Me.Controls.Add(Me.TXT_DataInizio)
        Me.Controls.Add(Me.TXT_CodCliente)
        Me.Controls.Add(Me.TXT_Cliente)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TXT_Ricerca)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CMD_DataInizio)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FRM_ListaVendita"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FRM_ListaVendita"
        CType(Me.Anagrafiche, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
