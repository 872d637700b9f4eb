Partial Class FRM_CategoriaMerceologica
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolSalva As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolLista As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolAnnulla As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton8 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton9 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton10 As System.Windows.Forms.ToolBarButton
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents TXT_NoteCategoria As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CategoriaMerceologica As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CodCategoria As System.Windows.Forms.TextBox
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TXT_Immagine As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CMD_ImgCategoria As System.Windows.Forms.Button
    Friend WithEvents IMG_Categoria As System.Windows.Forms.PictureBox
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_CategoriaMerceologica))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TXT_NoteCategoria = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TXT_CodCategoria = New System.Windows.Forms.TextBox
        Me.TXT_CategoriaMerceologica = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolNuovo = New System.Windows.Forms.ToolBarButton
        Me.ToolSalva = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.ToolLista = New System.Windows.Forms.ToolBarButton
        Me.ToolModifica = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton
        Me.ToolAnnulla = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton8 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton9 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton10 = New System.Windows.Forms.ToolBarButton
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.TXT_Immagine = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CMD_ImgCategoria = New System.Windows.Forms.Button
        Me.IMG_Categoria = New System.Windows.Forms.PictureBox
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IMG_Categoria, System.ComponentModel.ISupportInitialize).BeginInit()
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
        '
        'TXT_NoteCategoria
        '
        Me.TXT_NoteCategoria.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_NoteCategoria.Location = New System.Drawing.Point(86, 126)
        Me.TXT_NoteCategoria.Multiline = True
        Me.TXT_NoteCategoria.Name = "TXT_NoteCategoria"
        Me.TXT_NoteCategoria.Size = New System.Drawing.Size(290, 48)
        Me.TXT_NoteCategoria.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(0, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Note Categoria"
        '
        'TXT_CodCategoria
        '
        Me.TXT_CodCategoria.Location = New System.Drawing.Point(400, 64)
        Me.TXT_CodCategoria.Name = "TXT_CodCategoria"
        Me.TXT_CodCategoria.Size = New System.Drawing.Size(16, 20)
        Me.TXT_CodCategoria.TabIndex = 10
        Me.TXT_CodCategoria.Visible = False
        '
        'TXT_CategoriaMerceologica
        '
        Me.TXT_CategoriaMerceologica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_CategoriaMerceologica.Location = New System.Drawing.Point(88, 64)
        Me.TXT_CategoriaMerceologica.MaxLength = 50
        Me.TXT_CategoriaMerceologica.Name = "TXT_CategoriaMerceologica"
        Me.TXT_CategoriaMerceologica.Size = New System.Drawing.Size(304, 20)
        Me.TXT_CategoriaMerceologica.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(0, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Categoria"
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolNuovo, Me.ToolSalva, Me.ToolBarButton3, Me.ToolLista, Me.ToolModifica, Me.ToolBarButton6, Me.ToolAnnulla, Me.ToolBarButton8, Me.ToolBarButton9, Me.ToolBarButton10})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(449, 42)
        Me.ToolBar1.TabIndex = 7
        '
        'ToolNuovo
        '
        Me.ToolNuovo.ImageIndex = 8
        Me.ToolNuovo.Name = "ToolBarButton1"
        Me.ToolNuovo.Tag = "Nuovo"
        Me.ToolNuovo.Text = "Nuovo"
        '
        'ToolSalva
        '
        Me.ToolSalva.ImageIndex = 6
        Me.ToolSalva.Name = "ToolBarButton2"
        Me.ToolSalva.Tag = "Salva"
        Me.ToolSalva.Text = "Salva"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolLista
        '
        Me.ToolLista.ImageIndex = 0
        Me.ToolLista.Name = "ToolBarButton4"
        Me.ToolLista.Tag = "Lista"
        Me.ToolLista.Text = "Lista"
        '
        'ToolModifica
        '
        Me.ToolModifica.ImageIndex = 3
        Me.ToolModifica.Name = "ToolBarButton5"
        Me.ToolModifica.Tag = "Modifica"
        Me.ToolModifica.Text = "Modifica"
        Me.ToolModifica.Visible = False
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 4
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Stampa"
        Me.ToolBarButton6.Text = "Stampa"
        '
        'ToolAnnulla
        '
        Me.ToolAnnulla.ImageIndex = 5
        Me.ToolAnnulla.Name = "ToolBarButton7"
        Me.ToolAnnulla.Tag = "Annulla"
        Me.ToolAnnulla.Text = "Annulla"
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
        Me.ToolBarButton9.Tag = "Cancella"
        Me.ToolBarButton9.Text = "Cancella"
        '
        'ToolBarButton10
        '
        Me.ToolBarButton10.ImageIndex = 7
        Me.ToolBarButton10.Name = "ToolBarButton10"
        Me.ToolBarButton10.Tag = "Esc"
        Me.ToolBarButton10.Text = "Esc"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 190)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(449, 24)
        Me.StatusBar1.TabIndex = 13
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
        'TXT_Immagine
        '
        Me.TXT_Immagine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Immagine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Immagine.Location = New System.Drawing.Point(88, 90)
        Me.TXT_Immagine.Name = "TXT_Immagine"
        Me.TXT_Immagine.Size = New System.Drawing.Size(256, 21)
        Me.TXT_Immagine.TabIndex = 15
        Me.TXT_Immagine.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(0, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 15)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Immagine"
        Me.Label3.Visible = False
        '
        'CMD_ImgCategoria
        '
        Me.CMD_ImgCategoria.Location = New System.Drawing.Point(352, 90)
        Me.CMD_ImgCategoria.Name = "CMD_ImgCategoria"
        Me.CMD_ImgCategoria.Size = New System.Drawing.Size(26, 20)
        Me.CMD_ImgCategoria.TabIndex = 16
        Me.CMD_ImgCategoria.Text = "..."
        Me.CMD_ImgCategoria.UseVisualStyleBackColor = True
        Me.CMD_ImgCategoria.Visible = False
        '
        'IMG_Categoria
        '
        Me.IMG_Categoria.Location = New System.Drawing.Point(384, 90)
        Me.IMG_Categoria.Name = "IMG_Categoria"
        Me.IMG_Categoria.Size = New System.Drawing.Size(57, 50)
        Me.IMG_Categoria.TabIndex = 17
        Me.IMG_Categoria.TabStop = False
        Me.IMG_Categoria.Visible = False
        '
        'FRM_CategoriaMerceologica
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(449, 214)
        Me.Controls.Add(Me.IMG_Categoria)
        Me.Controls.Add(Me.CMD_ImgCategoria)
        Me.Controls.Add(Me.TXT_Immagine)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.TXT_NoteCategoria)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TXT_CodCategoria)
        Me.Controls.Add(Me.TXT_CategoriaMerceologica)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolBar1)
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_CategoriaMerceologica"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Categoria Merceologica"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IMG_Categoria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
