<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_ProdottiCorrelati
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'Form-Designer benötigt diese Methode.
    'Sie kann mit dem Form-Designer geändert werden.
    'Verwenden Sie nicht den Code-Editor zum Ändern.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_ProdottiCorrelati))
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.CMD_Rimuovi = New System.Windows.Forms.Button
        Me.CMD_Aggiungi = New System.Windows.Forms.Button
        Me.TXT_DescArticolo = New System.Windows.Forms.TextBox
        Me.LST_Articoli = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TXT_Rcodarticolo = New System.Windows.Forms.TextBox
        Me.LBL_Descrizione = New System.Windows.Forms.Label
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.iu = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CMD_Rimuovi
        '
        Me.CMD_Rimuovi.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_Rimuovi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMD_Rimuovi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.CMD_Rimuovi, "")
        Me.CMD_Rimuovi.Location = New System.Drawing.Point(362, 165)
        Me.CMD_Rimuovi.Name = "CMD_Rimuovi"
        Me.HelpProvider1.SetShowHelp(Me.CMD_Rimuovi, True)
        Me.CMD_Rimuovi.Size = New System.Drawing.Size(48, 24)
        Me.CMD_Rimuovi.TabIndex = 40
        Me.CMD_Rimuovi.Text = "Canc"
        Me.CMD_Rimuovi.UseVisualStyleBackColor = False
        '
        'CMD_Aggiungi
        '
        Me.CMD_Aggiungi.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_Aggiungi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMD_Aggiungi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.CMD_Aggiungi, "")
        Me.CMD_Aggiungi.Location = New System.Drawing.Point(362, 125)
        Me.CMD_Aggiungi.Name = "CMD_Aggiungi"
        Me.HelpProvider1.SetShowHelp(Me.CMD_Aggiungi, True)
        Me.CMD_Aggiungi.Size = New System.Drawing.Size(48, 24)
        Me.CMD_Aggiungi.TabIndex = 39
        Me.CMD_Aggiungi.Text = "Ins"
        Me.CMD_Aggiungi.UseVisualStyleBackColor = False
        '
        'TXT_DescArticolo
        '
        Me.TXT_DescArticolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_DescArticolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_DescArticolo, "Supercategoria di riferimento, se non è stata selezionata dalla lista al salvatagg" & _
                "io verra aggiunta come nuova")
        Me.TXT_DescArticolo.Location = New System.Drawing.Point(100, 52)
        Me.TXT_DescArticolo.Name = "TXT_DescArticolo"
        Me.HelpProvider1.SetShowHelp(Me.TXT_DescArticolo, True)
        Me.TXT_DescArticolo.Size = New System.Drawing.Size(256, 21)
        Me.TXT_DescArticolo.TabIndex = 35
        '
        'LST_Articoli
        '
        Me.LST_Articoli.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.LST_Articoli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LST_Articoli.FullRowSelect = True
        Me.LST_Articoli.GridLines = True
        Me.HelpProvider1.SetHelpString(Me.LST_Articoli, "")
        Me.LST_Articoli.Location = New System.Drawing.Point(12, 125)
        Me.LST_Articoli.Name = "LST_Articoli"
        Me.HelpProvider1.SetShowHelp(Me.LST_Articoli, True)
        Me.LST_Articoli.Size = New System.Drawing.Size(344, 272)
        Me.LST_Articoli.TabIndex = 32
        Me.LST_Articoli.UseCompatibleStateImageBehavior = False
        Me.LST_Articoli.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Codice"
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Descrizione"
        Me.ColumnHeader2.Width = 300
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
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(76, 54)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(19, 14)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 42
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(12, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(131, 15)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Elenco articoli correlati"
        '
        'TXT_Rcodarticolo
        '
        Me.TXT_Rcodarticolo.Enabled = False
        Me.TXT_Rcodarticolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Rcodarticolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Rcodarticolo.Location = New System.Drawing.Point(362, 54)
        Me.TXT_Rcodarticolo.Name = "TXT_Rcodarticolo"
        Me.TXT_Rcodarticolo.Size = New System.Drawing.Size(40, 21)
        Me.TXT_Rcodarticolo.TabIndex = 38
        Me.TXT_Rcodarticolo.Visible = False
        '
        'LBL_Descrizione
        '
        Me.LBL_Descrizione.AutoSize = True
        Me.LBL_Descrizione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Descrizione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Descrizione.Location = New System.Drawing.Point(4, 54)
        Me.LBL_Descrizione.Name = "LBL_Descrizione"
        Me.LBL_Descrizione.Size = New System.Drawing.Size(72, 15)
        Me.LBL_Descrizione.TabIndex = 33
        Me.LBL_Descrizione.Text = "Descrizione"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 403)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.iu, Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(428, 22)
        Me.StatusBar1.TabIndex = 31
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
        Me.StatusBarPanel1.Width = 231
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton5, Me.ToolBarButton1, Me.ToolBarButton6, Me.ToolBarButton3, Me.ToolBarButton2, Me.ToolBarButton4})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(428, 46)
        Me.ToolBar1.TabIndex = 37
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
        Me.ToolBarButton1.ImageIndex = 3
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Salva"
        Me.ToolBarButton1.Text = "Salva"
        Me.ToolBarButton1.Visible = False
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 6
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Lista"
        Me.ToolBarButton6.Text = "Lista"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 4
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
        Me.ToolBarButton4.ImageIndex = 1
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Tag = "Esc"
        Me.ToolBarButton4.Text = "Esc"
        '
        'FRM_ProdottiCorrelati
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(428, 425)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CMD_Rimuovi)
        Me.Controls.Add(Me.CMD_Aggiungi)
        Me.Controls.Add(Me.TXT_Rcodarticolo)
        Me.Controls.Add(Me.TXT_DescArticolo)
        Me.Controls.Add(Me.LBL_Descrizione)
        Me.Controls.Add(Me.LST_Articoli)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_ProdottiCorrelati"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ProdottiCorrelati"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents CMD_Rimuovi As System.Windows.Forms.Button
    Friend WithEvents CMD_Aggiungi As System.Windows.Forms.Button
    Friend WithEvents TXT_DescArticolo As System.Windows.Forms.TextBox
    Friend WithEvents LST_Articoli As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TXT_Rcodarticolo As System.Windows.Forms.TextBox
    Friend WithEvents LBL_Descrizione As System.Windows.Forms.Label
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents iu As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
End Class
