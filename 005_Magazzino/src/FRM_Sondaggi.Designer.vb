<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Sondaggi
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Sondaggi))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TXT_CodSondaggio = New System.Windows.Forms.TextBox()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.TXT_Descrizione = New System.Windows.Forms.TextBox()
        Me.LBL_Descrizione = New System.Windows.Forms.Label()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton8 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton9 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton10 = New System.Windows.Forms.ToolBarButton()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.COL_codRigaSondaggio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COL_DescOpzione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COL_Voti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TXT_Data = New System.Windows.Forms.TextBox()
        Me.LBL_Data = New System.Windows.Forms.Label()
        Me.TXT_NumVoti = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CMD_Data = New System.Windows.Forms.Button()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'TXT_CodSondaggio
        '
        Me.TXT_CodSondaggio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_CodSondaggio.Location = New System.Drawing.Point(407, 33)
        Me.TXT_CodSondaggio.MaxLength = 50
        Me.TXT_CodSondaggio.Name = "TXT_CodSondaggio"
        Me.TXT_CodSondaggio.Size = New System.Drawing.Size(15, 20)
        Me.TXT_CodSondaggio.TabIndex = 39
        Me.TXT_CodSondaggio.Visible = False
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 308)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(464, 24)
        Me.StatusBar1.TabIndex = 38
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
        'TXT_Descrizione
        '
        Me.TXT_Descrizione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Descrizione.Location = New System.Drawing.Point(100, 62)
        Me.TXT_Descrizione.MaxLength = 100
        Me.TXT_Descrizione.Name = "TXT_Descrizione"
        Me.TXT_Descrizione.Size = New System.Drawing.Size(344, 20)
        Me.TXT_Descrizione.TabIndex = 37
        '
        'LBL_Descrizione
        '
        Me.LBL_Descrizione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Descrizione.Location = New System.Drawing.Point(12, 62)
        Me.LBL_Descrizione.Name = "LBL_Descrizione"
        Me.LBL_Descrizione.Size = New System.Drawing.Size(82, 20)
        Me.LBL_Descrizione.TabIndex = 36
        Me.LBL_Descrizione.Text = "Descrizione"
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton3, Me.ToolBarButton4, Me.ToolBarButton6, Me.ToolBarButton7, Me.ToolBarButton8, Me.ToolBarButton9, Me.ToolBarButton10})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(464, 42)
        Me.ToolBar1.TabIndex = 33
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 8
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Nuovo"
        Me.ToolBarButton1.Text = "Nuovo"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 6
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Salva"
        Me.ToolBarButton2.Text = "Salva"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.ImageIndex = 0
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Tag = "Lista"
        Me.ToolBarButton4.Text = "Lista"
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 4
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Stampa"
        Me.ToolBarButton6.Text = "Stampa"
        Me.ToolBarButton6.Visible = False
        '
        'ToolBarButton7
        '
        Me.ToolBarButton7.ImageIndex = 5
        Me.ToolBarButton7.Name = "ToolBarButton7"
        Me.ToolBarButton7.Tag = "Annulla"
        Me.ToolBarButton7.Text = "Annulla"
        Me.ToolBarButton7.Visible = False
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
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COL_codRigaSondaggio, Me.COL_DescOpzione, Me.COL_Voti})
        Me.DataGridView1.Location = New System.Drawing.Point(15, 152)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(429, 150)
        Me.DataGridView1.TabIndex = 40
        '
        'COL_codRigaSondaggio
        '
        Me.COL_codRigaSondaggio.HeaderText = ""
        Me.COL_codRigaSondaggio.Name = "COL_codRigaSondaggio"
        Me.COL_codRigaSondaggio.Visible = False
        '
        'COL_DescOpzione
        '
        Me.COL_DescOpzione.HeaderText = "Opzioni"
        Me.COL_DescOpzione.MinimumWidth = 200
        Me.COL_DescOpzione.Name = "COL_DescOpzione"
        Me.COL_DescOpzione.Width = 260
        '
        'COL_Voti
        '
        Me.COL_Voti.HeaderText = "Voti"
        Me.COL_Voti.Name = "COL_Voti"
        Me.COL_Voti.ReadOnly = True
        '
        'TXT_Data
        '
        Me.TXT_Data.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Data.Location = New System.Drawing.Point(100, 88)
        Me.TXT_Data.MaxLength = 10
        Me.TXT_Data.Name = "TXT_Data"
        Me.TXT_Data.Size = New System.Drawing.Size(110, 20)
        Me.TXT_Data.TabIndex = 42
        '
        'LBL_Data
        '
        Me.LBL_Data.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Data.Location = New System.Drawing.Point(12, 88)
        Me.LBL_Data.Name = "LBL_Data"
        Me.LBL_Data.Size = New System.Drawing.Size(82, 20)
        Me.LBL_Data.TabIndex = 41
        Me.LBL_Data.Text = "Data"
        '
        'TXT_NumVoti
        '
        Me.TXT_NumVoti.Enabled = False
        Me.TXT_NumVoti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_NumVoti.Location = New System.Drawing.Point(100, 114)
        Me.TXT_NumVoti.MaxLength = 100
        Me.TXT_NumVoti.Name = "TXT_NumVoti"
        Me.TXT_NumVoti.Size = New System.Drawing.Size(110, 20)
        Me.TXT_NumVoti.TabIndex = 44
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(12, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 20)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Tot voti"
        '
        'CMD_Data
        '
        Me.CMD_Data.Location = New System.Drawing.Point(217, 88)
        Me.CMD_Data.Name = "CMD_Data"
        Me.CMD_Data.Size = New System.Drawing.Size(23, 19)
        Me.CMD_Data.TabIndex = 45
        Me.CMD_Data.Text = "..."
        Me.CMD_Data.UseVisualStyleBackColor = True
        '
        'FRM_Sondaggi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 332)
        Me.Controls.Add(Me.CMD_Data)
        Me.Controls.Add(Me.TXT_NumVoti)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TXT_Data)
        Me.Controls.Add(Me.LBL_Data)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TXT_CodSondaggio)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.TXT_Descrizione)
        Me.Controls.Add(Me.LBL_Descrizione)
        Me.Controls.Add(Me.ToolBar1)
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Sondaggi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sondaggi"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TXT_CodSondaggio As System.Windows.Forms.TextBox
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TXT_Descrizione As System.Windows.Forms.TextBox
    Friend WithEvents LBL_Descrizione As System.Windows.Forms.Label
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton8 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton9 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton10 As System.Windows.Forms.ToolBarButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TXT_Data As System.Windows.Forms.TextBox
    Friend WithEvents LBL_Data As System.Windows.Forms.Label
    Friend WithEvents COL_codRigaSondaggio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COL_DescOpzione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COL_Voti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_NumVoti As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CMD_Data As System.Windows.Forms.Button
End Class
