<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_ListaOrdini
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_ListaOrdini))
		Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
		Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton()
		Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton()
		Me.CMD_ListaClienti = New System.Windows.Forms.Button()
		Me.Button2 = New System.Windows.Forms.Button()
		Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
		Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
		Me.TXT_CodArticolo = New System.Windows.Forms.TextBox()
		Me.Label18 = New System.Windows.Forms.Label()
		Me.TXT_Articolo = New System.Windows.Forms.TextBox()
		Me.TXT_DataFIne = New System.Windows.Forms.TextBox()
		Me.TXT_DataInizio = New System.Windows.Forms.TextBox()
		Me.TXT_CodCliente = New System.Windows.Forms.TextBox()
		Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton()
		Me.TXT_Cliente = New System.Windows.Forms.TextBox()
		Me.TXT_Ricerca = New System.Windows.Forms.TextBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Button1 = New System.Windows.Forms.Button()
		Me.Anagrafiche = New System.Windows.Forms.StatusBarPanel()
		Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
		Me.CMD_DataInizio = New System.Windows.Forms.Button()
		Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton()
		Me.ListView1 = New System.Windows.Forms.ListView()
		Me.StatusBar1 = New System.Windows.Forms.StatusBar()
		Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
		Me.Label7 = New System.Windows.Forms.Label()
		Me.ToolBar1 = New System.Windows.Forms.ToolBar()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.CHK_Dettaglio = New System.Windows.Forms.CheckBox()
		Me.PNL_Cliente = New System.Windows.Forms.Panel()
		Me.PNL_Articolo = New System.Windows.Forms.Panel()
		Me.PNL_Date = New System.Windows.Forms.Panel()
		CType(Me.Anagrafiche, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PNL_Cliente.SuspendLayout()
		Me.PNL_Articolo.SuspendLayout()
		Me.PNL_Date.SuspendLayout()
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
		'CMD_ListaClienti
		'
		Me.CMD_ListaClienti.Location = New System.Drawing.Point(186, 5)
		Me.CMD_ListaClienti.Name = "CMD_ListaClienti"
		Me.CMD_ListaClienti.Size = New System.Drawing.Size(24, 12)
		Me.CMD_ListaClienti.TabIndex = 135
		Me.CMD_ListaClienti.Text = "..."
		'
		'Button2
		'
		Me.Button2.Location = New System.Drawing.Point(189, 9)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(24, 15)
		Me.Button2.TabIndex = 134
		Me.Button2.Text = "..."
		'
		'ToolBarButton2
		'
		Me.ToolBarButton2.ImageIndex = 12
		Me.ToolBarButton2.Name = "ToolBarButton2"
		Me.ToolBarButton2.Tag = "Cerca"
		Me.ToolBarButton2.Text = "Cerca"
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
		'TXT_CodArticolo
		'
		Me.TXT_CodArticolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TXT_CodArticolo.Location = New System.Drawing.Point(213, 16)
		Me.TXT_CodArticolo.Name = "TXT_CodArticolo"
		Me.TXT_CodArticolo.Size = New System.Drawing.Size(8, 20)
		Me.TXT_CodArticolo.TabIndex = 131
		Me.TXT_CodArticolo.Visible = False
		'
		'Label18
		'
		Me.Label18.AutoSize = True
		Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label18.Location = New System.Drawing.Point(3, 12)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(39, 13)
		Me.Label18.TabIndex = 129
		Me.Label18.Text = "Cliente"
		'
		'TXT_Articolo
		'
		Me.TXT_Articolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TXT_Articolo.Location = New System.Drawing.Point(61, 9)
		Me.TXT_Articolo.Name = "TXT_Articolo"
		Me.TXT_Articolo.Size = New System.Drawing.Size(128, 20)
		Me.TXT_Articolo.TabIndex = 130
		'
		'TXT_DataFIne
		'
		Me.TXT_DataFIne.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TXT_DataFIne.Location = New System.Drawing.Point(68, 26)
		Me.TXT_DataFIne.Name = "TXT_DataFIne"
		Me.TXT_DataFIne.Size = New System.Drawing.Size(72, 20)
		Me.TXT_DataFIne.TabIndex = 118
		'
		'TXT_DataInizio
		'
		Me.TXT_DataInizio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TXT_DataInizio.Location = New System.Drawing.Point(68, 2)
		Me.TXT_DataInizio.Name = "TXT_DataInizio"
		Me.TXT_DataInizio.Size = New System.Drawing.Size(72, 20)
		Me.TXT_DataInizio.TabIndex = 116
		'
		'TXT_CodCliente
		'
		Me.TXT_CodCliente.Location = New System.Drawing.Point(44, 5)
		Me.TXT_CodCliente.Name = "TXT_CodCliente"
		Me.TXT_CodCliente.Size = New System.Drawing.Size(8, 20)
		Me.TXT_CodCliente.TabIndex = 126
		Me.TXT_CodCliente.Visible = False
		'
		'ToolBarButton6
		'
		Me.ToolBarButton6.ImageIndex = 11
		Me.ToolBarButton6.Name = "ToolBarButton6"
		Me.ToolBarButton6.Tag = "Stampa"
		Me.ToolBarButton6.Text = "Stampa"
		'
		'TXT_Cliente
		'
		Me.TXT_Cliente.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TXT_Cliente.Location = New System.Drawing.Point(58, 5)
		Me.TXT_Cliente.Name = "TXT_Cliente"
		Me.TXT_Cliente.Size = New System.Drawing.Size(128, 20)
		Me.TXT_Cliente.TabIndex = 120
		'
		'TXT_Ricerca
		'
		Me.TXT_Ricerca.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TXT_Ricerca.Location = New System.Drawing.Point(144, 60)
		Me.TXT_Ricerca.Name = "TXT_Ricerca"
		Me.TXT_Ricerca.Size = New System.Drawing.Size(144, 20)
		Me.TXT_Ricerca.TabIndex = 121
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label1.Location = New System.Drawing.Point(12, 60)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(121, 13)
		Me.Label1.TabIndex = 123
		Me.Label1.Text = "Ricerca Per Descrizione"
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(148, 26)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(24, 16)
		Me.Button1.TabIndex = 119
		Me.Button1.Text = "..."
		'
		'Anagrafiche
		'
		Me.Anagrafiche.Name = "Anagrafiche"
		'
		'StatusBarPanel1
		'
		Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
		Me.StatusBarPanel1.Name = "StatusBarPanel1"
		Me.StatusBarPanel1.Width = 603
		'
		'CMD_DataInizio
		'
		Me.CMD_DataInizio.Location = New System.Drawing.Point(148, 2)
		Me.CMD_DataInizio.Name = "CMD_DataInizio"
		Me.CMD_DataInizio.Size = New System.Drawing.Size(24, 16)
		Me.CMD_DataInizio.TabIndex = 117
		Me.CMD_DataInizio.Text = "..."
		'
		'ToolBarButton5
		'
		Me.ToolBarButton5.ImageIndex = 10
		Me.ToolBarButton5.Name = "ToolBarButton5"
		Me.ToolBarButton5.Tag = "Annulla"
		Me.ToolBarButton5.Text = "Annulla"
		Me.ToolBarButton5.Visible = False
		'
		'ListView1
		'
		Me.ListView1.AllowColumnReorder = True
		Me.ListView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
							Or System.Windows.Forms.AnchorStyles.Left) _
							Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.ListView1.FullRowSelect = True
		Me.ListView1.GridLines = True
		Me.ListView1.HideSelection = False
		Me.ListView1.Location = New System.Drawing.Point(6, 94)
		Me.ListView1.MultiSelect = False
		Me.ListView1.Name = "ListView1"
		Me.ListView1.Size = New System.Drawing.Size(696, 253)
		Me.ListView1.TabIndex = 115
		Me.ListView1.UseCompatibleStateImageBehavior = False
		Me.ListView1.View = System.Windows.Forms.View.Details
		'
		'StatusBar1
		'
		Me.StatusBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StatusBar1.Location = New System.Drawing.Point(0, 365)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Anagrafiche, Me.StatusBarPanel1})
		Me.StatusBar1.ShowPanels = True
		Me.StatusBar1.Size = New System.Drawing.Size(720, 24)
		Me.StatusBar1.TabIndex = 124
		'
		'ToolBarButton1
		'
		Me.ToolBarButton1.ImageIndex = 15
		Me.ToolBarButton1.Name = "ToolBarButton1"
		Me.ToolBarButton1.Tag = "Seleziona"
		Me.ToolBarButton1.Text = "Seleziona"
		Me.ToolBarButton1.Visible = False
		'
		'Label8
		'
		Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label8.Location = New System.Drawing.Point(4, 26)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(64, 16)
		Me.Label8.TabIndex = 128
		Me.Label8.Text = "Data Fine"
		'
		'ImageList3
		'
		Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
		Me.ImageList3.Images.SetKeyName(0, "")
		Me.ImageList3.Images.SetKeyName(1, "")
		Me.ImageList3.Images.SetKeyName(2, "")
		Me.ImageList3.Images.SetKeyName(3, "")
		Me.ImageList3.Images.SetKeyName(4, "")
		Me.ImageList3.Images.SetKeyName(5, "")
		Me.ImageList3.Images.SetKeyName(6, "")
		Me.ImageList3.Images.SetKeyName(7, "")
		Me.ImageList3.Images.SetKeyName(8, "")
		Me.ImageList3.Images.SetKeyName(9, "")
		Me.ImageList3.Images.SetKeyName(10, "")
		Me.ImageList3.Images.SetKeyName(11, "")
		Me.ImageList3.Images.SetKeyName(12, "")
		Me.ImageList3.Images.SetKeyName(13, "")
		Me.ImageList3.Images.SetKeyName(14, "")
		Me.ImageList3.Images.SetKeyName(15, "")
		'
		'Label7
		'
		Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label7.Location = New System.Drawing.Point(4, 2)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(64, 16)
		Me.Label7.TabIndex = 127
		Me.Label7.Text = "Data inizio"
		'
		'ToolBar1
		'
		Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
		Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton5, Me.ToolBarButton6, Me.ToolBarButton2, Me.ToolBarButton3, Me.ToolBarButton7})
		Me.ToolBar1.ButtonSize = New System.Drawing.Size(53, 36)
		Me.ToolBar1.DropDownArrows = True
		Me.ToolBar1.ImageList = Me.ImageList3
		Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
		Me.ToolBar1.Name = "ToolBar1"
		Me.ToolBar1.ShowToolTips = True
		Me.ToolBar1.Size = New System.Drawing.Size(720, 42)
		Me.ToolBar1.TabIndex = 122
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2.Location = New System.Drawing.Point(3, 11)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(42, 13)
		Me.Label2.TabIndex = 136
		Me.Label2.Text = "Articolo"
		'
		'CHK_Dettaglio
		'
		Me.CHK_Dettaglio.AutoSize = True
		Me.CHK_Dettaglio.ForeColor = System.Drawing.Color.Navy
		Me.CHK_Dettaglio.Location = New System.Drawing.Point(323, 13)
		Me.CHK_Dettaglio.Name = "CHK_Dettaglio"
		Me.CHK_Dettaglio.Size = New System.Drawing.Size(156, 17)
		Me.CHK_Dettaglio.TabIndex = 137
		Me.CHK_Dettaglio.Text = "Visualizza: Ordini / dettaglio"
		Me.CHK_Dettaglio.UseVisualStyleBackColor = True
		'
		'PNL_Cliente
		'
		Me.PNL_Cliente.Controls.Add(Me.CMD_ListaClienti)
		Me.PNL_Cliente.Controls.Add(Me.TXT_Cliente)
		Me.PNL_Cliente.Controls.Add(Me.Label18)
		Me.PNL_Cliente.Controls.Add(Me.TXT_CodCliente)
		Me.PNL_Cliente.Location = New System.Drawing.Point(494, 22)
		Me.PNL_Cliente.Name = "PNL_Cliente"
		Me.PNL_Cliente.Size = New System.Drawing.Size(212, 29)
		Me.PNL_Cliente.TabIndex = 138
		'
		'PNL_Articolo
		'
		Me.PNL_Articolo.Controls.Add(Me.Label2)
		Me.PNL_Articolo.Controls.Add(Me.TXT_Articolo)
		Me.PNL_Articolo.Controls.Add(Me.TXT_CodArticolo)
		Me.PNL_Articolo.Controls.Add(Me.Button2)
		Me.PNL_Articolo.Location = New System.Drawing.Point(495, 57)
		Me.PNL_Articolo.Name = "PNL_Articolo"
		Me.PNL_Articolo.Size = New System.Drawing.Size(221, 32)
		Me.PNL_Articolo.TabIndex = 139
		'
		'PNL_Date
		'
		Me.PNL_Date.Controls.Add(Me.Label7)
		Me.PNL_Date.Controls.Add(Me.Label8)
		Me.PNL_Date.Controls.Add(Me.CMD_DataInizio)
		Me.PNL_Date.Controls.Add(Me.Button1)
		Me.PNL_Date.Controls.Add(Me.TXT_DataFIne)
		Me.PNL_Date.Controls.Add(Me.TXT_DataInizio)
		Me.PNL_Date.Location = New System.Drawing.Point(313, 34)
		Me.PNL_Date.Name = "PNL_Date"
		Me.PNL_Date.Size = New System.Drawing.Size(175, 51)
		Me.PNL_Date.TabIndex = 140
		'
		'FRM_ListaOrdini
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(720, 389)
		Me.Controls.Add(Me.PNL_Date)
		Me.Controls.Add(Me.PNL_Articolo)
		Me.Controls.Add(Me.PNL_Cliente)
		Me.Controls.Add(Me.CHK_Dettaglio)
		Me.Controls.Add(Me.TXT_Ricerca)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.ListView1)
		Me.Controls.Add(Me.StatusBar1)
		Me.Controls.Add(Me.ToolBar1)
		Me.Name = "FRM_ListaOrdini"
		Me.Text = "FRM_ListaOrdini"
		CType(Me.Anagrafiche, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PNL_Cliente.ResumeLayout(False)
		Me.PNL_Cliente.PerformLayout()
		Me.PNL_Articolo.ResumeLayout(False)
		Me.PNL_Articolo.PerformLayout()
		Me.PNL_Date.ResumeLayout(False)
		Me.PNL_Date.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
	Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
	Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
	Friend WithEvents CMD_ListaClienti As System.Windows.Forms.Button
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
	Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
	Friend WithEvents TXT_CodArticolo As System.Windows.Forms.TextBox
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents TXT_Articolo As System.Windows.Forms.TextBox
	Friend WithEvents TXT_DataFIne As System.Windows.Forms.TextBox
	Friend WithEvents TXT_DataInizio As System.Windows.Forms.TextBox
	Friend WithEvents TXT_CodCliente As System.Windows.Forms.TextBox
	Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
	Friend WithEvents TXT_Cliente As System.Windows.Forms.TextBox
	Friend WithEvents TXT_Ricerca As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Anagrafiche As System.Windows.Forms.StatusBarPanel
	Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
	Friend WithEvents CMD_DataInizio As System.Windows.Forms.Button
	Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
	Friend WithEvents ListView1 As System.Windows.Forms.ListView
	Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
	Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents CHK_Dettaglio As System.Windows.Forms.CheckBox
	Friend WithEvents PNL_Cliente As System.Windows.Forms.Panel
	Friend WithEvents PNL_Articolo As System.Windows.Forms.Panel
	Friend WithEvents PNL_Date As System.Windows.Forms.Panel
End Class
