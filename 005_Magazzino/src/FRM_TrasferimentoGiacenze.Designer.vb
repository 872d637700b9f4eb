<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_TrasferimentoGiacenze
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
    'Non modificarla utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_TrasferimentoGiacenze))
        Me.CMD_ListaDaMagazzini = New System.Windows.Forms.Button()
        Me.TXT_CodDaMagazzino = New System.Windows.Forms.TextBox()
        Me.LBL_DaMagazzino = New System.Windows.Forms.Label()
        Me.TXT_DAMagazzino = New System.Windows.Forms.TextBox()
        Me.CMD_ListaaMagazzini = New System.Windows.Forms.Button()
        Me.TXT_CodAMagazzino = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_AMagazzino = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.COL_Rcodarticolo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COL_RcodTipologia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COL_Articolo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_Tipologia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COL_Effettiva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COl_QTA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.Toolb_Salva = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarEsc = New System.Windows.Forms.ToolBarButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CMD_ListaDaMagazzini
        '
        Me.CMD_ListaDaMagazzini.Location = New System.Drawing.Point(268, 60)
        Me.CMD_ListaDaMagazzini.Name = "CMD_ListaDaMagazzini"
        Me.CMD_ListaDaMagazzini.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaDaMagazzini.TabIndex = 33
        Me.CMD_ListaDaMagazzini.Text = "..."
        '
        'TXT_CodDaMagazzino
        '
        Me.TXT_CodDaMagazzino.Location = New System.Drawing.Point(298, 60)
        Me.TXT_CodDaMagazzino.Name = "TXT_CodDaMagazzino"
        Me.TXT_CodDaMagazzino.Size = New System.Drawing.Size(10, 20)
        Me.TXT_CodDaMagazzino.TabIndex = 32
        Me.TXT_CodDaMagazzino.Visible = False
        '
        'LBL_DaMagazzino
        '
        Me.LBL_DaMagazzino.AutoSize = True
        Me.LBL_DaMagazzino.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_DaMagazzino.Location = New System.Drawing.Point(15, 60)
        Me.LBL_DaMagazzino.Name = "LBL_DaMagazzino"
        Me.LBL_DaMagazzino.Size = New System.Drawing.Size(75, 13)
        Me.LBL_DaMagazzino.TabIndex = 31
        Me.LBL_DaMagazzino.Text = "Da Magazzino"
        '
        'TXT_DAMagazzino
        '
        Me.TXT_DAMagazzino.BackColor = System.Drawing.Color.White
        Me.TXT_DAMagazzino.Enabled = False
        Me.TXT_DAMagazzino.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_DAMagazzino.Location = New System.Drawing.Point(100, 60)
        Me.TXT_DAMagazzino.Name = "TXT_DAMagazzino"
        Me.TXT_DAMagazzino.Size = New System.Drawing.Size(160, 20)
        Me.TXT_DAMagazzino.TabIndex = 30
        '
        'CMD_ListaaMagazzini
        '
        Me.CMD_ListaaMagazzini.Location = New System.Drawing.Point(268, 86)
        Me.CMD_ListaaMagazzini.Name = "CMD_ListaaMagazzini"
        Me.CMD_ListaaMagazzini.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaaMagazzini.TabIndex = 37
        Me.CMD_ListaaMagazzini.Text = "..."
        '
        'TXT_CodAMagazzino
        '
        Me.TXT_CodAMagazzino.Location = New System.Drawing.Point(298, 86)
        Me.TXT_CodAMagazzino.Name = "TXT_CodAMagazzino"
        Me.TXT_CodAMagazzino.Size = New System.Drawing.Size(10, 20)
        Me.TXT_CodAMagazzino.TabIndex = 36
        Me.TXT_CodAMagazzino.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(15, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "A Magazzino"
        '
        'TXT_AMagazzino
        '
        Me.TXT_AMagazzino.BackColor = System.Drawing.Color.White
        Me.TXT_AMagazzino.Enabled = False
        Me.TXT_AMagazzino.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_AMagazzino.Location = New System.Drawing.Point(100, 86)
        Me.TXT_AMagazzino.Name = "TXT_AMagazzino"
        Me.TXT_AMagazzino.Size = New System.Drawing.Size(160, 20)
        Me.TXT_AMagazzino.TabIndex = 34
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COL_Rcodarticolo, Me.COL_RcodTipologia, Me.COL_Articolo, Me.Col_Tipologia, Me.COL_Effettiva, Me.COl_QTA})
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView1.Location = New System.Drawing.Point(12, 132)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(543, 434)
        Me.DataGridView1.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.DataGridView1, "premere invio o spostarsi di cella per confermare la quantità")
        '
        'COL_Rcodarticolo
        '
        Me.COL_Rcodarticolo.DataPropertyName = "Rcodarticolo"
        Me.COL_Rcodarticolo.HeaderText = "Rcodarticolo"
        Me.COL_Rcodarticolo.Name = "COL_Rcodarticolo"
        Me.COL_Rcodarticolo.Visible = False
        '
        'COL_RcodTipologia
        '
        Me.COL_RcodTipologia.HeaderText = "CodTipologia"
        Me.COL_RcodTipologia.Name = "COL_RcodTipologia"
        Me.COL_RcodTipologia.Visible = False
        '
        'COL_Articolo
        '
        Me.COL_Articolo.DataPropertyName = "Descrizione"
        Me.COL_Articolo.HeaderText = "Articolo"
        Me.COL_Articolo.Name = "COL_Articolo"
        Me.COL_Articolo.ReadOnly = True
        Me.COL_Articolo.Width = 190
        '
        'Col_Tipologia
        '
        Me.Col_Tipologia.HeaderText = "Tipologia"
        Me.Col_Tipologia.Name = "Col_Tipologia"
        Me.Col_Tipologia.ReadOnly = True
        '
        'COL_Effettiva
        '
        Me.COL_Effettiva.HeaderText = "Giacenza"
        Me.COL_Effettiva.Name = "COL_Effettiva"
        Me.COL_Effettiva.ReadOnly = True
        Me.COL_Effettiva.Width = 90
        '
        'COl_QTA
        '
        Me.COl_QTA.HeaderText = "Q.ta"
        Me.COl_QTA.MaxInputLength = 3
        Me.COl_QTA.Name = "COl_QTA"
        Me.COl_QTA.ToolTipText = resources.GetString("COl_QTA.ToolTipText")
        Me.COl_QTA.Width = 90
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
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.Toolb_Salva, Me.ToolBarEsc})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(567, 42)
        Me.ToolBar1.TabIndex = 39
        '
        'Toolb_Salva
        '
        Me.Toolb_Salva.ImageIndex = 10
        Me.Toolb_Salva.Name = "ToolBarButton2"
        Me.Toolb_Salva.Tag = "Salva"
        Me.Toolb_Salva.Text = "Salva"
        '
        'ToolBarEsc
        '
        Me.ToolBarEsc.ImageIndex = 11
        Me.ToolBarEsc.Name = "ToolBarButton10"
        Me.ToolBarEsc.Tag = "Esci"
        Me.ToolBarEsc.Text = "Esci"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(15, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(243, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Giacenze del magazzino di partenza trasferimento "
        '
        'FRM_TrasferimentoGiacenze
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 582)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.CMD_ListaaMagazzini)
        Me.Controls.Add(Me.TXT_CodAMagazzino)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TXT_AMagazzino)
        Me.Controls.Add(Me.CMD_ListaDaMagazzini)
        Me.Controls.Add(Me.TXT_CodDaMagazzino)
        Me.Controls.Add(Me.LBL_DaMagazzino)
        Me.Controls.Add(Me.TXT_DAMagazzino)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_TrasferimentoGiacenze"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TrasferimentoGiacenze"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CMD_ListaDaMagazzini As System.Windows.Forms.Button
    Friend WithEvents TXT_CodDaMagazzino As System.Windows.Forms.TextBox
    Friend WithEvents LBL_DaMagazzino As System.Windows.Forms.Label
    Friend WithEvents TXT_DAMagazzino As System.Windows.Forms.TextBox
    Friend WithEvents CMD_ListaaMagazzini As System.Windows.Forms.Button
    Friend WithEvents TXT_CodAMagazzino As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXT_AMagazzino As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents Toolb_Salva As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarEsc As System.Windows.Forms.ToolBarButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents COL_Rcodarticolo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COL_RcodTipologia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COL_Articolo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_Tipologia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COL_Effettiva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COl_QTA As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
