<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_RigheSottocategoria
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents CMD_RimuoviCategoria As System.Windows.Forms.Button
    Friend WithEvents CMD_ListaSUperCategorie As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents iu As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents TXT_CodCat As System.Windows.Forms.TextBox
    Friend WithEvents TXT_categoria As System.Windows.Forms.TextBox
    Friend WithEvents CMD_AggiungiRaggruppamento As System.Windows.Forms.Button
    Friend WithEvents LST_Raggruppamenti As System.Windows.Forms.ListView
    Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Label2 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_RigheSottocategoria))
        Me.CMD_RimuoviCategoria = New System.Windows.Forms.Button
        Me.CMD_AggiungiRaggruppamento = New System.Windows.Forms.Button
        Me.TXT_CodCat = New System.Windows.Forms.TextBox
        Me.TXT_categoria = New System.Windows.Forms.TextBox
        Me.CMD_ListaSUperCategorie = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.LST_Raggruppamenti = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.iu = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.iu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CMD_RimuoviCategoria
        '
        Me.CMD_RimuoviCategoria.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_RimuoviCategoria.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMD_RimuoviCategoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.CMD_RimuoviCategoria, "Rimuove il Raggruppamento selezionato")
        Me.CMD_RimuoviCategoria.Location = New System.Drawing.Point(400, 176)
        Me.CMD_RimuoviCategoria.Name = "CMD_RimuoviCategoria"
        Me.HelpProvider1.SetShowHelp(Me.CMD_RimuoviCategoria, True)
        Me.CMD_RimuoviCategoria.Size = New System.Drawing.Size(48, 24)
        Me.CMD_RimuoviCategoria.TabIndex = 25
        Me.CMD_RimuoviCategoria.Text = "Canc"
        Me.CMD_RimuoviCategoria.UseVisualStyleBackColor = False
        '
        'CMD_AggiungiRaggruppamento
        '
        Me.CMD_AggiungiRaggruppamento.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_AggiungiRaggruppamento.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMD_AggiungiRaggruppamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.CMD_AggiungiRaggruppamento, "Consente di aggiungere un Raggruppamento a questa categoria, i raggruppamenti evidenziati in rosso fanno gia parte di questa Categoria")
        Me.CMD_AggiungiRaggruppamento.Location = New System.Drawing.Point(400, 144)
        Me.CMD_AggiungiRaggruppamento.Name = "CMD_AggiungiRaggruppamento"
        Me.HelpProvider1.SetShowHelp(Me.CMD_AggiungiRaggruppamento, True)
        Me.CMD_AggiungiRaggruppamento.Size = New System.Drawing.Size(48, 24)
        Me.CMD_AggiungiRaggruppamento.TabIndex = 24
        Me.CMD_AggiungiRaggruppamento.Text = "Ins"
        Me.CMD_AggiungiRaggruppamento.UseVisualStyleBackColor = False
        '
        'TXT_CodCat
        '
        Me.TXT_CodCat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_CodCat.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_CodCat.Location = New System.Drawing.Point(384, 80)
        Me.TXT_CodCat.Name = "TXT_CodCat"
        Me.TXT_CodCat.Size = New System.Drawing.Size(8, 21)
        Me.TXT_CodCat.TabIndex = 23
        Me.TXT_CodCat.Visible = False
        '
        'TXT_categoria
        '
        Me.TXT_categoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_categoria.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.HelpProvider1.SetHelpString(Me.TXT_categoria, "Descrizione della Categoria")
        Me.TXT_categoria.Location = New System.Drawing.Point(80, 80)
        Me.TXT_categoria.Name = "TXT_categoria"
        Me.HelpProvider1.SetShowHelp(Me.TXT_categoria, True)
        Me.TXT_categoria.Size = New System.Drawing.Size(272, 21)
        Me.TXT_categoria.TabIndex = 20
        '
        'CMD_ListaSUperCategorie
        '
        Me.CMD_ListaSUperCategorie.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMD_ListaSUperCategorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.CMD_ListaSUperCategorie, "Lista Categorie non ancora assegnate")
        Me.CMD_ListaSUperCategorie.Location = New System.Drawing.Point(360, 80)
        Me.CMD_ListaSUperCategorie.Name = "CMD_ListaSUperCategorie"
        Me.HelpProvider1.SetShowHelp(Me.CMD_ListaSUperCategorie, True)
        Me.CMD_ListaSUperCategorie.Size = New System.Drawing.Size(24, 21)
        Me.CMD_ListaSUperCategorie.TabIndex = 22
        Me.CMD_ListaSUperCategorie.Text = "..."
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label1.Location = New System.Drawing.Point(16, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Categoria"
        '
        'LST_Raggruppamenti
        '
        Me.LST_Raggruppamenti.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.LST_Raggruppamenti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LST_Raggruppamenti.FullRowSelect = True
        Me.LST_Raggruppamenti.GridLines = True
        Me.HelpProvider1.SetHelpString(Me.LST_Raggruppamenti, "Lista dei raggruppamenti inerenti a questa Categoria")
        Me.LST_Raggruppamenti.Location = New System.Drawing.Point(16, 144)
        Me.LST_Raggruppamenti.Name = "LST_Raggruppamenti"
        Me.HelpProvider1.SetShowHelp(Me.LST_Raggruppamenti, True)
        Me.LST_Raggruppamenti.Size = New System.Drawing.Size(376, 232)
        Me.LST_Raggruppamenti.TabIndex = 17
        Me.LST_Raggruppamenti.UseCompatibleStateImageBehavior = False
        Me.LST_Raggruppamenti.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Codice"
        Me.ColumnHeader1.Width = 1
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Sotto Categoria"
        Me.ColumnHeader2.Width = 295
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
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton5, Me.ToolBarButton1, Me.ToolBarButton6, Me.ToolBarButton3, Me.ToolBarButton7, Me.ToolBarButton2, Me.ToolBarButton4})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(456, 46)
        Me.ToolBar1.TabIndex = 26
        '
        'ToolBarButton5
        '
        Me.ToolBarButton5.ImageIndex = 5
        Me.ToolBarButton5.Name = "ToolBarButton5"
        Me.ToolBarButton5.Tag = "Nuovo"
        Me.ToolBarButton5.Text = "Nuovo"
        Me.ToolBarButton5.Visible = False
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 3
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Aggiorna"
        Me.ToolBarButton1.Text = "Aggiorna"
        Me.ToolBarButton1.Visible = False
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 6
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Lista"
        Me.ToolBarButton6.Text = "Lista"
        Me.ToolBarButton6.ToolTipText = "Lista Categorie con raggruppamenti assegnati"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 4
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Tag = "Cancella"
        Me.ToolBarButton3.Text = "Cancella"
        Me.ToolBarButton3.Visible = False
        '
        'ToolBarButton7
        '
        Me.ToolBarButton7.ImageIndex = 2
        Me.ToolBarButton7.Name = "ToolBarButton7"
        Me.ToolBarButton7.Tag = "Wizard"
        Me.ToolBarButton7.Text = "Wizard"
        Me.ToolBarButton7.ToolTipText = "Imposta automaticamente le sottocategorie per le categorie, in base alle sottocategorie che si è selezionato negli articoli e alle inerenti categorie"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.ImageIndex = 1
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Tag = "Esc"
        Me.ToolBarButton4.Text = "Esc"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 392)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.iu, Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(456, 22)
        Me.StatusBar1.TabIndex = 27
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
        Me.StatusBarPanel1.Width = 259
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label2.Location = New System.Drawing.Point(16, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 15)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Elenco Raggruppamenti dellaCategoria"
        '
        'FRM_RigheSottocategoria
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(456, 414)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TXT_CodCat)
        Me.Controls.Add(Me.TXT_categoria)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.CMD_RimuoviCategoria)
        Me.Controls.Add(Me.CMD_AggiungiRaggruppamento)
        Me.Controls.Add(Me.CMD_ListaSUperCategorie)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LST_Raggruppamenti)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_RigheSottocategoria"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RigheRaggruppamento"
        CType(Me.iu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
