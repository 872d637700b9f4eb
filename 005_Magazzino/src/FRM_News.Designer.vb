<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_News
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_News))
        Me.TXT_Titolo = New System.Windows.Forms.TextBox
        Me.TXT_News = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.iu = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.TXT_Data = New System.Windows.Forms.TextBox
        Me.CMD_Data = New System.Windows.Forms.Button
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TLB_Form = New System.Windows.Forms.ToolBar
        Me.CMB_Nuovo = New System.Windows.Forms.ToolBarButton
        Me.CMB_Salva = New System.Windows.Forms.ToolBarButton
        Me.Separatore1 = New System.Windows.Forms.ToolBarButton
        Me.CMB_Modifica = New System.Windows.Forms.ToolBarButton
        Me.CMB_Annulla = New System.Windows.Forms.ToolBarButton
        Me.CMB_Cancella = New System.Windows.Forms.ToolBarButton
        Me.CMB_Indietro = New System.Windows.Forms.ToolBarButton
        Me.CMB_Avanti = New System.Windows.Forms.ToolBarButton
        Me.CMB_Lista = New System.Windows.Forms.ToolBarButton
        Me.Separatore2 = New System.Windows.Forms.ToolBarButton
        Me.CMB_Stampa = New System.Windows.Forms.ToolBarButton
        Me.CMB_Esci = New System.Windows.Forms.ToolBarButton
        Me.imagelist1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.iu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TXT_Titolo
        '
        Me.TXT_Titolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Titolo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpString(Me.TXT_Titolo, "Titolo della News da Salvare")
        Me.TXT_Titolo.Location = New System.Drawing.Point(16, 32)
        Me.TXT_Titolo.Name = "TXT_Titolo"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Titolo, True)
        Me.TXT_Titolo.Size = New System.Drawing.Size(264, 26)
        Me.TXT_Titolo.TabIndex = 1
        '
        'TXT_News
        '
        Me.TXT_News.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_News.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpString(Me.TXT_News, "testo Della news")
        Me.TXT_News.Location = New System.Drawing.Point(16, 88)
        Me.TXT_News.Multiline = True
        Me.TXT_News.Name = "TXT_News"
        Me.TXT_News.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HelpProvider1.SetShowHelp(Me.TXT_News, True)
        Me.TXT_News.Size = New System.Drawing.Size(416, 160)
        Me.TXT_News.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Titolo"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(16, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "News"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 328)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.iu, Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(496, 22)
        Me.StatusBar1.TabIndex = 7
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
        Me.StatusBarPanel1.Width = 299
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(296, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Data"
        '
        'TXT_Data
        '
        Me.TXT_Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Data.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpString(Me.TXT_Data, "Data della news")
        Me.TXT_Data.Location = New System.Drawing.Point(296, 32)
        Me.TXT_Data.Name = "TXT_Data"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Data, True)
        Me.TXT_Data.Size = New System.Drawing.Size(96, 26)
        Me.TXT_Data.TabIndex = 14
        '
        'CMD_Data
        '
        Me.CMD_Data.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMD_Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Data.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CMD_Data.Location = New System.Drawing.Point(400, 32)
        Me.CMD_Data.Name = "CMD_Data"
        Me.CMD_Data.Size = New System.Drawing.Size(32, 26)
        Me.CMD_Data.TabIndex = 15
        Me.CMD_Data.Text = "..."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TXT_Titolo)
        Me.GroupBox1.Controls.Add(Me.TXT_Data)
        Me.GroupBox1.Controls.Add(Me.TXT_News)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CMD_Data)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(448, 264)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        '
        'TLB_Form
        '
        Me.TLB_Form.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.TLB_Form.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.CMB_Nuovo, Me.CMB_Salva, Me.Separatore1, Me.CMB_Modifica, Me.CMB_Annulla, Me.CMB_Cancella, Me.CMB_Indietro, Me.CMB_Avanti, Me.CMB_Lista, Me.Separatore2, Me.CMB_Stampa, Me.CMB_Esci})
        Me.TLB_Form.ButtonSize = New System.Drawing.Size(53, 36)
        Me.TLB_Form.DropDownArrows = True
        Me.TLB_Form.ImageList = Me.ImageList2
        Me.TLB_Form.Location = New System.Drawing.Point(0, 0)
        Me.TLB_Form.Name = "TLB_Form"
        Me.TLB_Form.ShowToolTips = True
        Me.TLB_Form.Size = New System.Drawing.Size(496, 42)
        Me.TLB_Form.TabIndex = 192
        '
        'CMB_Nuovo
        '
        Me.CMB_Nuovo.ImageIndex = 2
        Me.CMB_Nuovo.Name = "CMB_Nuovo"
        Me.CMB_Nuovo.Tag = "Nuovo"
        Me.CMB_Nuovo.Text = "Nuovo"
        '
        'CMB_Salva
        '
        Me.CMB_Salva.ImageIndex = 16
        Me.CMB_Salva.Name = "CMB_Salva"
        Me.CMB_Salva.Tag = "Salva"
        Me.CMB_Salva.Text = "Salva"
        '
        'Separatore1
        '
        Me.Separatore1.Name = "Separatore1"
        Me.Separatore1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'CMB_Modifica
        '
        Me.CMB_Modifica.ImageIndex = 15
        Me.CMB_Modifica.Name = "CMB_Modifica"
        Me.CMB_Modifica.Tag = "Modifica"
        Me.CMB_Modifica.Text = "Modifica"
        '
        'CMB_Annulla
        '
        Me.CMB_Annulla.ImageIndex = 18
        Me.CMB_Annulla.Name = "CMB_Annulla"
        Me.CMB_Annulla.Tag = "Annulla"
        Me.CMB_Annulla.Text = "Annulla"
        '
        'CMB_Cancella
        '
        Me.CMB_Cancella.ImageIndex = 1
        Me.CMB_Cancella.Name = "CMB_Cancella"
        Me.CMB_Cancella.Tag = "Cancella"
        Me.CMB_Cancella.Text = "Cancella"
        '
        'CMB_Indietro
        '
        Me.CMB_Indietro.ImageIndex = 5
        Me.CMB_Indietro.Name = "CMB_Indietro"
        Me.CMB_Indietro.Tag = "-"
        Me.CMB_Indietro.Visible = False
        '
        'CMB_Avanti
        '
        Me.CMB_Avanti.ImageIndex = 6
        Me.CMB_Avanti.Name = "CMB_Avanti"
        Me.CMB_Avanti.Tag = "+"
        Me.CMB_Avanti.Visible = False
        '
        'CMB_Lista
        '
        Me.CMB_Lista.ImageIndex = 8
        Me.CMB_Lista.Name = "CMB_Lista"
        Me.CMB_Lista.Tag = "Lista"
        Me.CMB_Lista.Text = "Lista"
        '
        'Separatore2
        '
        Me.Separatore2.Name = "Separatore2"
        Me.Separatore2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'CMB_Stampa
        '
        Me.CMB_Stampa.ImageIndex = 7
        Me.CMB_Stampa.Name = "CMB_Stampa"
        Me.CMB_Stampa.Tag = "Stampa"
        Me.CMB_Stampa.Text = "Stampa"
        '
        'CMB_Esci
        '
        Me.CMB_Esci.ImageIndex = 17
        Me.CMB_Esci.Name = "CMB_Esci"
        Me.CMB_Esci.Tag = "Esc"
        Me.CMB_Esci.Text = "Esc"
        '
        'imagelist1
        '
        Me.imagelist1.ImageStream = CType(resources.GetObject("imagelist1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imagelist1.TransparentColor = System.Drawing.Color.Transparent
        Me.imagelist1.Images.SetKeyName(0, "")
        Me.imagelist1.Images.SetKeyName(1, "")
        Me.imagelist1.Images.SetKeyName(2, "")
        Me.imagelist1.Images.SetKeyName(3, "")
        Me.imagelist1.Images.SetKeyName(4, "")
        Me.imagelist1.Images.SetKeyName(5, "")
        Me.imagelist1.Images.SetKeyName(6, "")
        Me.imagelist1.Images.SetKeyName(7, "")
        Me.imagelist1.Images.SetKeyName(8, "")
        Me.imagelist1.Images.SetKeyName(9, "")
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
        Me.ImageList2.Images.SetKeyName(14, "shell32_dll_28.ico")
        Me.ImageList2.Images.SetKeyName(15, "shell32_dll_165.ico")
        Me.ImageList2.Images.SetKeyName(16, "media-floppyS.png")
        Me.ImageList2.Images.SetKeyName(17, "CancS.png")
        Me.ImageList2.Images.SetKeyName(18, "NewS.png")
        '
        'FRM_News
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(496, 350)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.TLB_Form)
        Me.ForeColor = System.Drawing.Color.Navy
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_News"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "News"
        CType(Me.iu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents iu As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TXT_Titolo As System.Windows.Forms.TextBox
    Friend WithEvents TXT_News As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXT_Data As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Data As System.Windows.Forms.Button
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TLB_Form As System.Windows.Forms.ToolBar
    Friend WithEvents CMB_Nuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMB_Salva As System.Windows.Forms.ToolBarButton
    Friend WithEvents Separatore1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMB_Modifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMB_Annulla As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMB_Cancella As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMB_Indietro As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMB_Avanti As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMB_Lista As System.Windows.Forms.ToolBarButton
    Friend WithEvents Separatore2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMB_Stampa As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMB_Esci As System.Windows.Forms.ToolBarButton
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents imagelist1 As System.Windows.Forms.ImageList
End Class
