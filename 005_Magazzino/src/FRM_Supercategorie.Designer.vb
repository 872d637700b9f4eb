<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Supercategorie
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

    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents iu As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LST_Categorie As System.Windows.Forms.ListView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents TXT_CodSUpercategoria As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Supercategoria As System.Windows.Forms.TextBox
    Friend WithEvents CMD_AggiungiCategoria As System.Windows.Forms.Button
    Friend WithEvents CMD_RimuoviCategoria As System.Windows.Forms.Button
    Friend WithEvents TXT_Immagine As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CMD_Immagine As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents IMG_Immagine As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Supercategorie))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.iu = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.LST_Categorie = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXT_Supercategoria = New System.Windows.Forms.TextBox()
        Me.TXT_Immagine = New System.Windows.Forms.TextBox()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.TXT_CodSUpercategoria = New System.Windows.Forms.TextBox()
        Me.CMD_AggiungiCategoria = New System.Windows.Forms.Button()
        Me.CMD_RimuoviCategoria = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.CMD_Immagine = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.IMG_Immagine = New System.Windows.Forms.PictureBox()
        CType(Me.iu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IMG_Immagine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 392)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.iu, Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(544, 22)
        Me.StatusBar1.TabIndex = 5
        '
        'iu
        '
        Me.iu.Name = "iu"
        Me.iu.Width = 180
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 347
        '
        'LST_Categorie
        '
        Me.LST_Categorie.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.LST_Categorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LST_Categorie.FullRowSelect = True
        Me.LST_Categorie.GridLines = True
        Me.HelpProvider1.SetHelpString(Me.LST_Categorie, "Lista delle categorie riferite alla supercategoria selezionata")
        Me.LST_Categorie.Location = New System.Drawing.Point(16, 152)
        Me.LST_Categorie.Name = "LST_Categorie"
        Me.HelpProvider1.SetShowHelp(Me.LST_Categorie, True)
        Me.LST_Categorie.Size = New System.Drawing.Size(456, 232)
        Me.LST_Categorie.TabIndex = 6
        Me.LST_Categorie.UseCompatibleStateImageBehavior = False
        Me.LST_Categorie.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Codice"
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Categoria"
        Me.ColumnHeader2.Width = 300
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(128, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 15)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Descrizione"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(128, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 15)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Immagine"
        '
        'TXT_Supercategoria
        '
        Me.TXT_Supercategoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Supercategoria.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Supercategoria, "Supercategoria di riferimento, se non è stata selezionata dalla lista al salvataggio verra aggiunta come nuova")
        Me.TXT_Supercategoria.Location = New System.Drawing.Point(224, 62)
        Me.TXT_Supercategoria.Name = "TXT_Supercategoria"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Supercategoria, True)
        Me.TXT_Supercategoria.Size = New System.Drawing.Size(256, 21)
        Me.TXT_Supercategoria.TabIndex = 10
        '
        'TXT_Immagine
        '
        Me.TXT_Immagine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Immagine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Immagine.Location = New System.Drawing.Point(224, 94)
        Me.TXT_Immagine.Name = "TXT_Immagine"
        Me.TXT_Immagine.Size = New System.Drawing.Size(209, 21)
        Me.TXT_Immagine.TabIndex = 11
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton5, Me.ToolBarButton1, Me.ToolBarButton6, Me.ToolBarButton3, Me.ToolBarButton2, Me.ToolBarButton4})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList2
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(544, 42)
        Me.ToolBar1.TabIndex = 12
        '
        'ToolBarButton5
        '
        Me.ToolBarButton5.ImageIndex = 5
        Me.ToolBarButton5.Name = "ToolBarButton5"
        Me.ToolBarButton5.Tag = "Nuovo"
        Me.ToolBarButton5.Text = "Nuovo"
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 6
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Salva"
        Me.ToolBarButton1.Text = "Salva"
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 0
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Lista"
        Me.ToolBarButton6.Text = "Lista"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 1
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Tag = "Cancella"
        Me.ToolBarButton3.Text = "Cancella"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.ImageIndex = 7
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Tag = "Esc"
        Me.ToolBarButton4.Text = "Esc"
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
        '
        'TXT_CodSUpercategoria
        '
        Me.TXT_CodSUpercategoria.Enabled = False
        Me.TXT_CodSUpercategoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_CodSUpercategoria.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_CodSUpercategoria.Location = New System.Drawing.Point(56, 62)
        Me.TXT_CodSUpercategoria.Name = "TXT_CodSUpercategoria"
        Me.TXT_CodSUpercategoria.Size = New System.Drawing.Size(40, 21)
        Me.TXT_CodSUpercategoria.TabIndex = 14
        '
        'CMD_AggiungiCategoria
        '
        Me.CMD_AggiungiCategoria.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_AggiungiCategoria.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMD_AggiungiCategoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.CMD_AggiungiCategoria, "lista categorie, quelle con colore rosso nella lista fanno gia parte di questa supercategoria")
        Me.CMD_AggiungiCategoria.Location = New System.Drawing.Point(480, 152)
        Me.CMD_AggiungiCategoria.Name = "CMD_AggiungiCategoria"
        Me.HelpProvider1.SetShowHelp(Me.CMD_AggiungiCategoria, True)
        Me.CMD_AggiungiCategoria.Size = New System.Drawing.Size(48, 24)
        Me.CMD_AggiungiCategoria.TabIndex = 15
        Me.CMD_AggiungiCategoria.Text = "Ins"
        Me.CMD_AggiungiCategoria.UseVisualStyleBackColor = False
        '
        'CMD_RimuoviCategoria
        '
        Me.CMD_RimuoviCategoria.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_RimuoviCategoria.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMD_RimuoviCategoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.CMD_RimuoviCategoria, "rimuove la Categoria selezionata per questa supercategoria")
        Me.CMD_RimuoviCategoria.Location = New System.Drawing.Point(480, 192)
        Me.CMD_RimuoviCategoria.Name = "CMD_RimuoviCategoria"
        Me.HelpProvider1.SetShowHelp(Me.CMD_RimuoviCategoria, True)
        Me.CMD_RimuoviCategoria.Size = New System.Drawing.Size(48, 24)
        Me.CMD_RimuoviCategoria.TabIndex = 16
        Me.CMD_RimuoviCategoria.Text = "Canc"
        Me.CMD_RimuoviCategoria.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(16, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 15)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Cod."
        '
        'CMD_Immagine
        '
        Me.CMD_Immagine.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_Immagine.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMD_Immagine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.CMD_Immagine, "")
        Me.CMD_Immagine.Location = New System.Drawing.Point(439, 94)
        Me.CMD_Immagine.Name = "CMD_Immagine"
        Me.HelpProvider1.SetShowHelp(Me.CMD_Immagine, True)
        Me.CMD_Immagine.Size = New System.Drawing.Size(41, 19)
        Me.CMD_Immagine.TabIndex = 31
        Me.CMD_Immagine.Text = "..."
        Me.CMD_Immagine.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(16, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(218, 15)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Elenco Categorie della Supercategoria"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(200, 64)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(19, 14)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'IMG_Immagine
        '
        Me.IMG_Immagine.Location = New System.Drawing.Point(486, 67)
        Me.IMG_Immagine.Name = "IMG_Immagine"
        Me.IMG_Immagine.Size = New System.Drawing.Size(49, 48)
        Me.IMG_Immagine.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.IMG_Immagine.TabIndex = 141
        Me.IMG_Immagine.TabStop = False
        '
        'FRM_Supercategorie
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(544, 414)
        Me.Controls.Add(Me.IMG_Immagine)
        Me.Controls.Add(Me.CMD_Immagine)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CMD_RimuoviCategoria)
        Me.Controls.Add(Me.CMD_AggiungiCategoria)
        Me.Controls.Add(Me.TXT_CodSUpercategoria)
        Me.Controls.Add(Me.TXT_Immagine)
        Me.Controls.Add(Me.TXT_Supercategoria)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LST_Categorie)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Supercategorie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Supercategorie"
        CType(Me.iu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IMG_Immagine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
