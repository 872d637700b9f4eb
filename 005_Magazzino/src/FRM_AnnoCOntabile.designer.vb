<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_AnnoCOntabile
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
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TXT_AnnoContabile As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents CMD_Database As System.Windows.Forms.Button
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents TXT_DatabaseInCorso As System.Windows.Forms.TextBox
    Public WithEvents TXT_DatabaseNuovo As System.Windows.Forms.TextBox
    Public WithEvents CMD_Salvataggio As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_AnnoCOntabile))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.TXT_AnnoContabile = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.TXT_DatabaseInCorso = New System.Windows.Forms.TextBox
        Me.TXT_DatabaseNuovo = New System.Windows.Forms.TextBox
        Me.CMD_Database = New System.Windows.Forms.Button
        Me.CMD_Salvataggio = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 254)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(368, 24)
        Me.StatusBar1.TabIndex = 0
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 251
        '
        'TXT_AnnoContabile
        '
        Me.TXT_AnnoContabile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_AnnoContabile, "immettere il nuovo anno contabile")
        Me.TXT_AnnoContabile.Location = New System.Drawing.Point(152, 72)
        Me.TXT_AnnoContabile.Name = "TXT_AnnoContabile"
        Me.HelpProvider1.SetShowHelp(Me.TXT_AnnoContabile, True)
        Me.TXT_AnnoContabile.Size = New System.Drawing.Size(64, 20)
        Me.TXT_AnnoContabile.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Nuovo Anno Contabile"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton4, Me.ToolBarButton2, Me.ToolBarButton3})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(368, 42)
        Me.ToolBar1.TabIndex = 5
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 3
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Avvia"
        Me.ToolBarButton1.Text = "Avvia"
        Me.ToolBarButton1.ToolTipText = "Avvia la Procedura di creazione nuovo anno"
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 1
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Help"
        Me.ToolBarButton2.Text = "Help"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 0
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Tag = "Esc"
        Me.ToolBarButton3.Text = "Esc"
        '
        'TXT_DatabaseInCorso
        '
        Me.TXT_DatabaseInCorso.AcceptsReturn = True
        Me.TXT_DatabaseInCorso.BackColor = System.Drawing.Color.White
        Me.TXT_DatabaseInCorso.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DatabaseInCorso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_DatabaseInCorso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_DatabaseInCorso, "selezionare il database con cui si sta lavorando")
        Me.TXT_DatabaseInCorso.Location = New System.Drawing.Point(8, 24)
        Me.TXT_DatabaseInCorso.MaxLength = 200
        Me.TXT_DatabaseInCorso.Name = "TXT_DatabaseInCorso"
        Me.TXT_DatabaseInCorso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpProvider1.SetShowHelp(Me.TXT_DatabaseInCorso, True)
        Me.TXT_DatabaseInCorso.Size = New System.Drawing.Size(243, 20)
        Me.TXT_DatabaseInCorso.TabIndex = 4
        '
        'TXT_DatabaseNuovo
        '
        Me.TXT_DatabaseNuovo.AcceptsReturn = True
        Me.TXT_DatabaseNuovo.BackColor = System.Drawing.Color.White
        Me.TXT_DatabaseNuovo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DatabaseNuovo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_DatabaseNuovo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_DatabaseNuovo, "specificare la directory in cui creare il database per il nuovo anno Contabile")
        Me.TXT_DatabaseNuovo.Location = New System.Drawing.Point(8, 24)
        Me.TXT_DatabaseNuovo.MaxLength = 200
        Me.TXT_DatabaseNuovo.Name = "TXT_DatabaseNuovo"
        Me.TXT_DatabaseNuovo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpProvider1.SetShowHelp(Me.TXT_DatabaseNuovo, True)
        Me.TXT_DatabaseNuovo.Size = New System.Drawing.Size(243, 20)
        Me.TXT_DatabaseNuovo.TabIndex = 4
        '
        'CMD_Database
        '
        Me.CMD_Database.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_Database.Cursor = System.Windows.Forms.Cursors.Default
        Me.CMD_Database.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Database.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpString(Me.CMD_Database, "selezionare il database con cui si sta lavorando")
        Me.CMD_Database.Location = New System.Drawing.Point(256, 24)
        Me.CMD_Database.Name = "CMD_Database"
        Me.CMD_Database.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpProvider1.SetShowHelp(Me.CMD_Database, True)
        Me.CMD_Database.Size = New System.Drawing.Size(33, 19)
        Me.CMD_Database.TabIndex = 5
        Me.CMD_Database.Text = "..."
        Me.CMD_Database.UseVisualStyleBackColor = False
        '
        'CMD_Salvataggio
        '
        Me.CMD_Salvataggio.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_Salvataggio.Cursor = System.Windows.Forms.Cursors.Default
        Me.CMD_Salvataggio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Salvataggio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpString(Me.CMD_Salvataggio, "specificare la directory in cui creare il database per il nuovo anno Contabile")
        Me.CMD_Salvataggio.Location = New System.Drawing.Point(256, 24)
        Me.CMD_Salvataggio.Name = "CMD_Salvataggio"
        Me.CMD_Salvataggio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpProvider1.SetShowHelp(Me.CMD_Salvataggio, True)
        Me.CMD_Salvataggio.Size = New System.Drawing.Size(33, 19)
        Me.CMD_Salvataggio.TabIndex = 5
        Me.CMD_Salvataggio.Text = "..."
        Me.CMD_Salvataggio.UseVisualStyleBackColor = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "Magazzino.accdb"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "database|*.accdb"
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.CMD_Database)
        Me.Frame4.Controls.Add(Me.TXT_DatabaseInCorso)
        Me.Frame4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame4.Location = New System.Drawing.Point(8, 112)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(308, 56)
        Me.Frame4.TabIndex = 6
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Database in Corso"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.CMD_Salvataggio)
        Me.GroupBox1.Controls.Add(Me.TXT_DatabaseNuovo)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 176)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(304, 56)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Database Nuovo Anno"
        '
        'FRM_AnnoCOntabile
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(368, 278)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TXT_AnnoContabile)
        Me.Controls.Add(Me.StatusBar1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_AnnoCOntabile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chiusura Anno Contabile"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
