<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FRM_ScontiEpromozioni
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents TXT_RaggStatistico As System.Windows.Forms.TextBox
    Public WithEvents TXT_SottoCategorie As System.Windows.Forms.TextBox
    Public WithEvents TXT_Categorie As System.Windows.Forms.TextBox
    Public WithEvents Cmd_cercaXraggStat As System.Windows.Forms.Button
    Public WithEvents Cmd_cercaXSottoCateg As System.Windows.Forms.Button
    Public WithEvents Cmd_cercaXCategorie As System.Windows.Forms.Button
    Public WithEvents TXT_CodRagStat As System.Windows.Forms.TextBox
    Public WithEvents TXT_CodSottoCat As System.Windows.Forms.TextBox
    Public WithEvents TXT_CodCategorie As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents LBL_SottoCategorie As System.Windows.Forms.Label
    Public WithEvents LBL_Categorie As System.Windows.Forms.Label
    Public WithEvents LBL_DataInizio As System.Windows.Forms.Label
    Public WithEvents LBL_DataFine As System.Windows.Forms.Label
    Public WithEvents CMD_Aggiorna As System.Windows.Forms.Button
    Public WithEvents Opb_PrezzoFisso As System.Windows.Forms.RadioButton
    Public WithEvents Opb_Sconti As System.Windows.Forms.RadioButton
    Public WithEvents Fra_PrezzoFisso As System.Windows.Forms.GroupBox
    Public WithEvents TXT_PrezzoFisso As System.Windows.Forms.TextBox
    Public WithEvents LBL_PrezzoFisso As System.Windows.Forms.Label
    Public WithEvents Fra_Scnti As System.Windows.Forms.GroupBox
    Public WithEvents TXT_Sconto2 As System.Windows.Forms.TextBox
    Public WithEvents TXT_Sconto1 As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents LBL_Sconto1 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents TXT_VarSconto1 As System.Windows.Forms.TextBox
    Public WithEvents TXT_VarSconto2 As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents TXT_VarFisso As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents LST_DettaglioArticoli As System.Windows.Forms.ListView
    Friend WithEvents LSW_Articoli As System.Windows.Forms.ListView
    Friend WithEvents MSK_DataDa As System.Windows.Forms.TextBox
    Friend WithEvents MSK_dataa As System.Windows.Forms.TextBox
    Friend WithEvents MSK_Inizio As System.Windows.Forms.TextBox
    Friend WithEvents MSK_Fine As System.Windows.Forms.TextBox
    Friend WithEvents Codice As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents CMD_DataDa As System.Windows.Forms.Button
    Friend WithEvents CMD_DataA As System.Windows.Forms.Button
    Friend WithEvents CMD_DataInizio As System.Windows.Forms.Button
    Friend WithEvents CMD_DataFine As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LST_SceltaArticoli As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar2 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_ScontiEpromozioni))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.ToolBar2 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.LST_SceltaArticoli = New System.Windows.Forms.ListView
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader
        Me.TXT_RaggStatistico = New System.Windows.Forms.TextBox
        Me.TXT_SottoCategorie = New System.Windows.Forms.TextBox
        Me.TXT_Categorie = New System.Windows.Forms.TextBox
        Me.Cmd_cercaXraggStat = New System.Windows.Forms.Button
        Me.Cmd_cercaXSottoCateg = New System.Windows.Forms.Button
        Me.Cmd_cercaXCategorie = New System.Windows.Forms.Button
        Me.TXT_CodRagStat = New System.Windows.Forms.TextBox
        Me.TXT_CodSottoCat = New System.Windows.Forms.TextBox
        Me.TXT_CodCategorie = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.LBL_SottoCategorie = New System.Windows.Forms.Label
        Me.LBL_Categorie = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.MSK_DataDa = New System.Windows.Forms.TextBox
        Me.CMD_DataDa = New System.Windows.Forms.Button
        Me.LBL_DataInizio = New System.Windows.Forms.Label
        Me.CMD_DataA = New System.Windows.Forms.Button
        Me.MSK_dataa = New System.Windows.Forms.TextBox
        Me.LBL_DataFine = New System.Windows.Forms.Label
        Me.LSW_Articoli = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.CMD_Aggiorna = New System.Windows.Forms.Button
        Me.Opb_PrezzoFisso = New System.Windows.Forms.RadioButton
        Me.Opb_Sconti = New System.Windows.Forms.RadioButton
        Me.Fra_PrezzoFisso = New System.Windows.Forms.GroupBox
        Me.TXT_PrezzoFisso = New System.Windows.Forms.TextBox
        Me.LBL_PrezzoFisso = New System.Windows.Forms.Label
        Me.Fra_Scnti = New System.Windows.Forms.GroupBox
        Me.TXT_Sconto2 = New System.Windows.Forms.TextBox
        Me.TXT_Sconto1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.LBL_Sconto1 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CMD_DataFine = New System.Windows.Forms.Button
        Me.CMD_DataInizio = New System.Windows.Forms.Button
        Me.MSK_Fine = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.MSK_Inizio = New System.Windows.Forms.TextBox
        Me.LST_DettaglioArticoli = New System.Windows.Forms.ListView
        Me.Codice = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.TXT_VarSconto1 = New System.Windows.Forms.TextBox
        Me.TXT_VarSconto2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.TXT_VarFisso = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.Option2 = New System.Windows.Forms.RadioButton
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Fra_PrezzoFisso.SuspendLayout()
        Me.Fra_Scnti.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 454)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(656, 24)
        Me.StatusBar1.TabIndex = 0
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(648, 440)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ToolBar2)
        Me.TabPage1.Controls.Add(Me.LST_SceltaArticoli)
        Me.TabPage1.Controls.Add(Me.TXT_RaggStatistico)
        Me.TabPage1.Controls.Add(Me.TXT_SottoCategorie)
        Me.TabPage1.Controls.Add(Me.TXT_Categorie)
        Me.TabPage1.Controls.Add(Me.Cmd_cercaXraggStat)
        Me.TabPage1.Controls.Add(Me.Cmd_cercaXSottoCateg)
        Me.TabPage1.Controls.Add(Me.Cmd_cercaXCategorie)
        Me.TabPage1.Controls.Add(Me.TXT_CodRagStat)
        Me.TabPage1.Controls.Add(Me.TXT_CodSottoCat)
        Me.TabPage1.Controls.Add(Me.TXT_CodCategorie)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.LBL_SottoCategorie)
        Me.TabPage1.Controls.Add(Me.LBL_Categorie)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(640, 414)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Scelta Articoli"
        '
        'ToolBar2
        '
        Me.ToolBar2.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar2.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton4, Me.ToolBarButton5})
        Me.ToolBar2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar2.DropDownArrows = True
        Me.ToolBar2.ImageList = Me.ImageList1
        Me.ToolBar2.Location = New System.Drawing.Point(40, 120)
        Me.ToolBar2.Name = "ToolBar2"
        Me.ToolBar2.ShowToolTips = True
        Me.ToolBar2.Size = New System.Drawing.Size(200, 42)
        Me.ToolBar2.TabIndex = 64
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.ImageIndex = 2
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Tag = "seleziona"
        Me.ToolBarButton4.Text = "Seleziona Tutto"
        '
        'ToolBarButton5
        '
        Me.ToolBarButton5.ImageIndex = 3
        Me.ToolBarButton5.Name = "ToolBarButton5"
        Me.ToolBarButton5.Tag = "deseleziona"
        Me.ToolBarButton5.Text = "Deseleziona Tutto"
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
        '
        'LST_SceltaArticoli
        '
        Me.LST_SceltaArticoli.CheckBoxes = True
        Me.LST_SceltaArticoli.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader15, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14})
        Me.LST_SceltaArticoli.FullRowSelect = True
        Me.LST_SceltaArticoli.GridLines = True
        Me.LST_SceltaArticoli.Location = New System.Drawing.Point(8, 168)
        Me.LST_SceltaArticoli.Name = "LST_SceltaArticoli"
        Me.LST_SceltaArticoli.Size = New System.Drawing.Size(624, 240)
        Me.LST_SceltaArticoli.TabIndex = 63
        Me.LST_SceltaArticoli.UseCompatibleStateImageBehavior = False
        Me.LST_SceltaArticoli.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = ""
        Me.ColumnHeader15.Width = 41
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Codice"
        Me.ColumnHeader9.Width = 0
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Articolo"
        Me.ColumnHeader10.Width = 137
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = ""
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader11.Width = 0
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Categoria"
        Me.ColumnHeader12.Width = 79
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Sotto Categoria"
        Me.ColumnHeader13.Width = 107
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Posizione Magazzino"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader14.Width = 141
        '
        'TXT_RaggStatistico
        '
        Me.TXT_RaggStatistico.AcceptsReturn = True
        Me.TXT_RaggStatistico.BackColor = System.Drawing.Color.White
        Me.TXT_RaggStatistico.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_RaggStatistico.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_RaggStatistico.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_RaggStatistico.Location = New System.Drawing.Point(192, 88)
        Me.TXT_RaggStatistico.MaxLength = 0
        Me.TXT_RaggStatistico.Name = "TXT_RaggStatistico"
        Me.TXT_RaggStatistico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_RaggStatistico.Size = New System.Drawing.Size(281, 19)
        Me.TXT_RaggStatistico.TabIndex = 38
        '
        'TXT_SottoCategorie
        '
        Me.TXT_SottoCategorie.AcceptsReturn = True
        Me.TXT_SottoCategorie.BackColor = System.Drawing.Color.White
        Me.TXT_SottoCategorie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_SottoCategorie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_SottoCategorie.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_SottoCategorie.Location = New System.Drawing.Point(192, 56)
        Me.TXT_SottoCategorie.MaxLength = 0
        Me.TXT_SottoCategorie.Name = "TXT_SottoCategorie"
        Me.TXT_SottoCategorie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_SottoCategorie.Size = New System.Drawing.Size(281, 19)
        Me.TXT_SottoCategorie.TabIndex = 36
        '
        'TXT_Categorie
        '
        Me.TXT_Categorie.AcceptsReturn = True
        Me.TXT_Categorie.BackColor = System.Drawing.Color.White
        Me.TXT_Categorie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_Categorie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Categorie.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Categorie.Location = New System.Drawing.Point(192, 24)
        Me.TXT_Categorie.MaxLength = 0
        Me.TXT_Categorie.Name = "TXT_Categorie"
        Me.TXT_Categorie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_Categorie.Size = New System.Drawing.Size(281, 19)
        Me.TXT_Categorie.TabIndex = 34
        '
        'Cmd_cercaXraggStat
        '
        Me.Cmd_cercaXraggStat.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_cercaXraggStat.CausesValidation = False
        Me.Cmd_cercaXraggStat.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_cercaXraggStat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd_cercaXraggStat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_cercaXraggStat.Location = New System.Drawing.Point(488, 88)
        Me.Cmd_cercaXraggStat.Name = "Cmd_cercaXraggStat"
        Me.Cmd_cercaXraggStat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_cercaXraggStat.Size = New System.Drawing.Size(33, 19)
        Me.Cmd_cercaXraggStat.TabIndex = 41
        Me.Cmd_cercaXraggStat.TabStop = False
        Me.Cmd_cercaXraggStat.Text = "..."
        Me.Cmd_cercaXraggStat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Cmd_cercaXraggStat.UseVisualStyleBackColor = False
        '
        'Cmd_cercaXSottoCateg
        '
        Me.Cmd_cercaXSottoCateg.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_cercaXSottoCateg.CausesValidation = False
        Me.Cmd_cercaXSottoCateg.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_cercaXSottoCateg.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd_cercaXSottoCateg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_cercaXSottoCateg.Location = New System.Drawing.Point(488, 56)
        Me.Cmd_cercaXSottoCateg.Name = "Cmd_cercaXSottoCateg"
        Me.Cmd_cercaXSottoCateg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_cercaXSottoCateg.Size = New System.Drawing.Size(33, 21)
        Me.Cmd_cercaXSottoCateg.TabIndex = 40
        Me.Cmd_cercaXSottoCateg.TabStop = False
        Me.Cmd_cercaXSottoCateg.Text = "..."
        Me.Cmd_cercaXSottoCateg.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Cmd_cercaXSottoCateg.UseVisualStyleBackColor = False
        '
        'Cmd_cercaXCategorie
        '
        Me.Cmd_cercaXCategorie.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_cercaXCategorie.CausesValidation = False
        Me.Cmd_cercaXCategorie.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_cercaXCategorie.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd_cercaXCategorie.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_cercaXCategorie.Location = New System.Drawing.Point(488, 24)
        Me.Cmd_cercaXCategorie.Name = "Cmd_cercaXCategorie"
        Me.Cmd_cercaXCategorie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_cercaXCategorie.Size = New System.Drawing.Size(33, 19)
        Me.Cmd_cercaXCategorie.TabIndex = 39
        Me.Cmd_cercaXCategorie.TabStop = False
        Me.Cmd_cercaXCategorie.Text = "..."
        Me.Cmd_cercaXCategorie.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Cmd_cercaXCategorie.UseVisualStyleBackColor = False
        '
        'TXT_CodRagStat
        '
        Me.TXT_CodRagStat.AcceptsReturn = True
        Me.TXT_CodRagStat.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TXT_CodRagStat.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_CodRagStat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_CodRagStat.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_CodRagStat.Location = New System.Drawing.Point(536, 88)
        Me.TXT_CodRagStat.MaxLength = 0
        Me.TXT_CodRagStat.Name = "TXT_CodRagStat"
        Me.TXT_CodRagStat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_CodRagStat.Size = New System.Drawing.Size(16, 19)
        Me.TXT_CodRagStat.TabIndex = 37
        Me.TXT_CodRagStat.Visible = False
        '
        'TXT_CodSottoCat
        '
        Me.TXT_CodSottoCat.AcceptsReturn = True
        Me.TXT_CodSottoCat.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TXT_CodSottoCat.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_CodSottoCat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_CodSottoCat.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_CodSottoCat.Location = New System.Drawing.Point(536, 56)
        Me.TXT_CodSottoCat.MaxLength = 0
        Me.TXT_CodSottoCat.Name = "TXT_CodSottoCat"
        Me.TXT_CodSottoCat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_CodSottoCat.Size = New System.Drawing.Size(16, 19)
        Me.TXT_CodSottoCat.TabIndex = 35
        Me.TXT_CodSottoCat.Visible = False
        '
        'TXT_CodCategorie
        '
        Me.TXT_CodCategorie.AcceptsReturn = True
        Me.TXT_CodCategorie.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TXT_CodCategorie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_CodCategorie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_CodCategorie.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_CodCategorie.Location = New System.Drawing.Point(536, 24)
        Me.TXT_CodCategorie.MaxLength = 0
        Me.TXT_CodCategorie.Name = "TXT_CodCategorie"
        Me.TXT_CodCategorie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_CodCategorie.Size = New System.Drawing.Size(16, 19)
        Me.TXT_CodCategorie.TabIndex = 33
        Me.TXT_CodCategorie.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(40, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(112, 17)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Posizione Magazzino"
        '
        'LBL_SottoCategorie
        '
        Me.LBL_SottoCategorie.BackColor = System.Drawing.SystemColors.Control
        Me.LBL_SottoCategorie.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBL_SottoCategorie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SottoCategorie.ForeColor = System.Drawing.Color.Blue
        Me.LBL_SottoCategorie.Location = New System.Drawing.Point(40, 64)
        Me.LBL_SottoCategorie.Name = "LBL_SottoCategorie"
        Me.LBL_SottoCategorie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBL_SottoCategorie.Size = New System.Drawing.Size(81, 17)
        Me.LBL_SottoCategorie.TabIndex = 43
        Me.LBL_SottoCategorie.Text = "Sotto Categorie"
        '
        'LBL_Categorie
        '
        Me.LBL_Categorie.BackColor = System.Drawing.SystemColors.Control
        Me.LBL_Categorie.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBL_Categorie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Categorie.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Categorie.Location = New System.Drawing.Point(40, 32)
        Me.LBL_Categorie.Name = "LBL_Categorie"
        Me.LBL_Categorie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBL_Categorie.Size = New System.Drawing.Size(65, 25)
        Me.LBL_Categorie.TabIndex = 42
        Me.LBL_Categorie.Text = "Categorie"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.LSW_Articoli)
        Me.TabPage2.Controls.Add(Me.CMD_Aggiorna)
        Me.TabPage2.Controls.Add(Me.Opb_PrezzoFisso)
        Me.TabPage2.Controls.Add(Me.Opb_Sconti)
        Me.TabPage2.Controls.Add(Me.Fra_PrezzoFisso)
        Me.TabPage2.Controls.Add(Me.Fra_Scnti)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(640, 414)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "impostazione Promozione"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.MSK_DataDa)
        Me.GroupBox2.Controls.Add(Me.CMD_DataDa)
        Me.GroupBox2.Controls.Add(Me.LBL_DataInizio)
        Me.GroupBox2.Controls.Add(Me.CMD_DataA)
        Me.GroupBox2.Controls.Add(Me.MSK_dataa)
        Me.GroupBox2.Controls.Add(Me.LBL_DataFine)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.GroupBox2.Location = New System.Drawing.Point(56, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 88)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Intervallo Promozione"
        '
        'MSK_DataDa
        '
        Me.MSK_DataDa.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.MSK_DataDa.Location = New System.Drawing.Point(72, 24)
        Me.MSK_DataDa.Name = "MSK_DataDa"
        Me.MSK_DataDa.Size = New System.Drawing.Size(88, 20)
        Me.MSK_DataDa.TabIndex = 39
        '
        'CMD_DataDa
        '
        Me.CMD_DataDa.Location = New System.Drawing.Point(168, 24)
        Me.CMD_DataDa.Name = "CMD_DataDa"
        Me.CMD_DataDa.Size = New System.Drawing.Size(24, 16)
        Me.CMD_DataDa.TabIndex = 41
        Me.CMD_DataDa.Text = "..."
        '
        'LBL_DataInizio
        '
        Me.LBL_DataInizio.BackColor = System.Drawing.SystemColors.Control
        Me.LBL_DataInizio.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBL_DataInizio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_DataInizio.ForeColor = System.Drawing.Color.Blue
        Me.LBL_DataInizio.Location = New System.Drawing.Point(8, 32)
        Me.LBL_DataInizio.Name = "LBL_DataInizio"
        Me.LBL_DataInizio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBL_DataInizio.Size = New System.Drawing.Size(57, 17)
        Me.LBL_DataInizio.TabIndex = 36
        Me.LBL_DataInizio.Text = "Data Inizio"
        '
        'CMD_DataA
        '
        Me.CMD_DataA.Location = New System.Drawing.Point(168, 56)
        Me.CMD_DataA.Name = "CMD_DataA"
        Me.CMD_DataA.Size = New System.Drawing.Size(24, 16)
        Me.CMD_DataA.TabIndex = 42
        Me.CMD_DataA.Text = "..."
        '
        'MSK_dataa
        '
        Me.MSK_dataa.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.MSK_dataa.Location = New System.Drawing.Point(72, 56)
        Me.MSK_dataa.Name = "MSK_dataa"
        Me.MSK_dataa.Size = New System.Drawing.Size(88, 20)
        Me.MSK_dataa.TabIndex = 40
        '
        'LBL_DataFine
        '
        Me.LBL_DataFine.BackColor = System.Drawing.SystemColors.Control
        Me.LBL_DataFine.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBL_DataFine.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_DataFine.ForeColor = System.Drawing.Color.Blue
        Me.LBL_DataFine.Location = New System.Drawing.Point(8, 56)
        Me.LBL_DataFine.Name = "LBL_DataFine"
        Me.LBL_DataFine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBL_DataFine.Size = New System.Drawing.Size(57, 17)
        Me.LBL_DataFine.TabIndex = 37
        Me.LBL_DataFine.Text = "Data Fine"
        '
        'LSW_Articoli
        '
        Me.LSW_Articoli.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader7})
        Me.LSW_Articoli.FullRowSelect = True
        Me.LSW_Articoli.GridLines = True
        Me.LSW_Articoli.Location = New System.Drawing.Point(280, 16)
        Me.LSW_Articoli.Name = "LSW_Articoli"
        Me.LSW_Articoli.Size = New System.Drawing.Size(344, 344)
        Me.LSW_Articoli.TabIndex = 38
        Me.LSW_Articoli.UseCompatibleStateImageBehavior = False
        Me.LSW_Articoli.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Codice"
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Articolo"
        Me.ColumnHeader7.Width = 291
        '
        'CMD_Aggiorna
        '
        Me.CMD_Aggiorna.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_Aggiorna.Cursor = System.Windows.Forms.Cursors.Default
        Me.CMD_Aggiorna.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Aggiorna.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CMD_Aggiorna.Location = New System.Drawing.Point(280, 376)
        Me.CMD_Aggiorna.Name = "CMD_Aggiorna"
        Me.CMD_Aggiorna.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CMD_Aggiorna.Size = New System.Drawing.Size(121, 25)
        Me.CMD_Aggiorna.TabIndex = 31
        Me.CMD_Aggiorna.Text = "Salva Promozione"
        Me.CMD_Aggiorna.UseVisualStyleBackColor = False
        '
        'Opb_PrezzoFisso
        '
        Me.Opb_PrezzoFisso.BackColor = System.Drawing.SystemColors.Control
        Me.Opb_PrezzoFisso.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opb_PrezzoFisso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opb_PrezzoFisso.ForeColor = System.Drawing.Color.Blue
        Me.Opb_PrezzoFisso.Location = New System.Drawing.Point(56, 120)
        Me.Opb_PrezzoFisso.Name = "Opb_PrezzoFisso"
        Me.Opb_PrezzoFisso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opb_PrezzoFisso.Size = New System.Drawing.Size(100, 25)
        Me.Opb_PrezzoFisso.TabIndex = 32
        Me.Opb_PrezzoFisso.TabStop = True
        Me.Opb_PrezzoFisso.Text = "Prezzo Fisso"
        Me.Opb_PrezzoFisso.UseVisualStyleBackColor = False
        '
        'Opb_Sconti
        '
        Me.Opb_Sconti.BackColor = System.Drawing.SystemColors.Control
        Me.Opb_Sconti.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opb_Sconti.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opb_Sconti.ForeColor = System.Drawing.Color.Blue
        Me.Opb_Sconti.Location = New System.Drawing.Point(56, 263)
        Me.Opb_Sconti.Name = "Opb_Sconti"
        Me.Opb_Sconti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opb_Sconti.Size = New System.Drawing.Size(81, 25)
        Me.Opb_Sconti.TabIndex = 33
        Me.Opb_Sconti.TabStop = True
        Me.Opb_Sconti.Text = "Sconti"
        Me.Opb_Sconti.UseVisualStyleBackColor = False
        '
        'Fra_PrezzoFisso
        '
        Me.Fra_PrezzoFisso.BackColor = System.Drawing.SystemColors.Control
        Me.Fra_PrezzoFisso.Controls.Add(Me.TXT_PrezzoFisso)
        Me.Fra_PrezzoFisso.Controls.Add(Me.LBL_PrezzoFisso)
        Me.Fra_PrezzoFisso.Enabled = False
        Me.Fra_PrezzoFisso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fra_PrezzoFisso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fra_PrezzoFisso.Location = New System.Drawing.Point(56, 143)
        Me.Fra_PrezzoFisso.Name = "Fra_PrezzoFisso"
        Me.Fra_PrezzoFisso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fra_PrezzoFisso.Size = New System.Drawing.Size(184, 65)
        Me.Fra_PrezzoFisso.TabIndex = 34
        Me.Fra_PrezzoFisso.TabStop = False
        '
        'TXT_PrezzoFisso
        '
        Me.TXT_PrezzoFisso.AcceptsReturn = True
        Me.TXT_PrezzoFisso.BackColor = System.Drawing.Color.White
        Me.TXT_PrezzoFisso.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PrezzoFisso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_PrezzoFisso.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_PrezzoFisso.Location = New System.Drawing.Point(112, 24)
        Me.TXT_PrezzoFisso.MaxLength = 10
        Me.TXT_PrezzoFisso.Name = "TXT_PrezzoFisso"
        Me.TXT_PrezzoFisso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_PrezzoFisso.Size = New System.Drawing.Size(57, 19)
        Me.TXT_PrezzoFisso.TabIndex = 19
        '
        'LBL_PrezzoFisso
        '
        Me.LBL_PrezzoFisso.BackColor = System.Drawing.SystemColors.Control
        Me.LBL_PrezzoFisso.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBL_PrezzoFisso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_PrezzoFisso.ForeColor = System.Drawing.Color.Blue
        Me.LBL_PrezzoFisso.Location = New System.Drawing.Point(8, 32)
        Me.LBL_PrezzoFisso.Name = "LBL_PrezzoFisso"
        Me.LBL_PrezzoFisso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBL_PrezzoFisso.Size = New System.Drawing.Size(73, 17)
        Me.LBL_PrezzoFisso.TabIndex = 28
        Me.LBL_PrezzoFisso.Text = "Prezzo Fisso"
        '
        'Fra_Scnti
        '
        Me.Fra_Scnti.BackColor = System.Drawing.SystemColors.Control
        Me.Fra_Scnti.Controls.Add(Me.TXT_Sconto2)
        Me.Fra_Scnti.Controls.Add(Me.TXT_Sconto1)
        Me.Fra_Scnti.Controls.Add(Me.Label2)
        Me.Fra_Scnti.Controls.Add(Me.LBL_Sconto1)
        Me.Fra_Scnti.Enabled = False
        Me.Fra_Scnti.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fra_Scnti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fra_Scnti.Location = New System.Drawing.Point(56, 287)
        Me.Fra_Scnti.Name = "Fra_Scnti"
        Me.Fra_Scnti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fra_Scnti.Size = New System.Drawing.Size(184, 73)
        Me.Fra_Scnti.TabIndex = 35
        Me.Fra_Scnti.TabStop = False
        '
        'TXT_Sconto2
        '
        Me.TXT_Sconto2.AcceptsReturn = True
        Me.TXT_Sconto2.BackColor = System.Drawing.Color.White
        Me.TXT_Sconto2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_Sconto2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Sconto2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Sconto2.Location = New System.Drawing.Point(104, 40)
        Me.TXT_Sconto2.MaxLength = 5
        Me.TXT_Sconto2.Name = "TXT_Sconto2"
        Me.TXT_Sconto2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_Sconto2.Size = New System.Drawing.Size(65, 19)
        Me.TXT_Sconto2.TabIndex = 18
        '
        'TXT_Sconto1
        '
        Me.TXT_Sconto1.AcceptsReturn = True
        Me.TXT_Sconto1.BackColor = System.Drawing.Color.White
        Me.TXT_Sconto1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_Sconto1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Sconto1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_Sconto1.Location = New System.Drawing.Point(104, 16)
        Me.TXT_Sconto1.MaxLength = 5
        Me.TXT_Sconto1.Name = "TXT_Sconto1"
        Me.TXT_Sconto1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_Sconto1.Size = New System.Drawing.Size(65, 19)
        Me.TXT_Sconto1.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(57, 17)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Sconto2 %"
        '
        'LBL_Sconto1
        '
        Me.LBL_Sconto1.BackColor = System.Drawing.SystemColors.Control
        Me.LBL_Sconto1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBL_Sconto1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Sconto1.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Sconto1.Location = New System.Drawing.Point(8, 24)
        Me.LBL_Sconto1.Name = "LBL_Sconto1"
        Me.LBL_Sconto1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBL_Sconto1.Size = New System.Drawing.Size(57, 17)
        Me.LBL_Sconto1.TabIndex = 26
        Me.LBL_Sconto1.Text = "Sconto1 %"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ToolBar1)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.LST_DettaglioArticoli)
        Me.TabPage3.Controls.Add(Me.TreeView1)
        Me.TabPage3.Controls.Add(Me.Frame1)
        Me.TabPage3.Controls.Add(Me.Frame2)
        Me.TabPage3.Controls.Add(Me.Option1)
        Me.TabPage3.Controls.Add(Me.Option2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(640, 414)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Modifica Promozione"
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton3})
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(8, 256)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(368, 42)
        Me.ToolBar1.TabIndex = 68
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 0
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "eliminapromozione"
        Me.ToolBarButton1.Text = "Elimina Promozione"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 2
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "salvapromozione"
        Me.ToolBarButton2.Text = "Salva Promozione"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 5
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Tag = "eliminaarticolo"
        Me.ToolBarButton3.Text = "Elimina Articolo"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.CMD_DataFine)
        Me.GroupBox1.Controls.Add(Me.CMD_DataInizio)
        Me.GroupBox1.Controls.Add(Me.MSK_Fine)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.MSK_Inizio)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.GroupBox1.Location = New System.Drawing.Point(416, 320)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 80)
        Me.GroupBox1.TabIndex = 67
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Intervallo Promozione"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(8, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(57, 17)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = "Data Fine"
        '
        'CMD_DataFine
        '
        Me.CMD_DataFine.Location = New System.Drawing.Point(168, 48)
        Me.CMD_DataFine.Name = "CMD_DataFine"
        Me.CMD_DataFine.Size = New System.Drawing.Size(24, 16)
        Me.CMD_DataFine.TabIndex = 66
        Me.CMD_DataFine.Text = "..."
        '
        'CMD_DataInizio
        '
        Me.CMD_DataInizio.Location = New System.Drawing.Point(168, 16)
        Me.CMD_DataInizio.Name = "CMD_DataInizio"
        Me.CMD_DataInizio.Size = New System.Drawing.Size(24, 16)
        Me.CMD_DataInizio.TabIndex = 65
        Me.CMD_DataInizio.Text = "..."
        '
        'MSK_Fine
        '
        Me.MSK_Fine.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.MSK_Fine.Location = New System.Drawing.Point(72, 48)
        Me.MSK_Fine.Name = "MSK_Fine"
        Me.MSK_Fine.Size = New System.Drawing.Size(88, 20)
        Me.MSK_Fine.TabIndex = 64
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(8, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(57, 17)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "Data Inizio"
        '
        'MSK_Inizio
        '
        Me.MSK_Inizio.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.MSK_Inizio.Location = New System.Drawing.Point(72, 16)
        Me.MSK_Inizio.Name = "MSK_Inizio"
        Me.MSK_Inizio.Size = New System.Drawing.Size(88, 20)
        Me.MSK_Inizio.TabIndex = 63
        '
        'LST_DettaglioArticoli
        '
        Me.LST_DettaglioArticoli.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Codice, Me.ColumnHeader8, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.LST_DettaglioArticoli.FullRowSelect = True
        Me.LST_DettaglioArticoli.GridLines = True
        Me.LST_DettaglioArticoli.Location = New System.Drawing.Point(240, 16)
        Me.LST_DettaglioArticoli.Name = "LST_DettaglioArticoli"
        Me.LST_DettaglioArticoli.Size = New System.Drawing.Size(392, 232)
        Me.LST_DettaglioArticoli.TabIndex = 62
        Me.LST_DettaglioArticoli.UseCompatibleStateImageBehavior = False
        Me.LST_DettaglioArticoli.View = System.Windows.Forms.View.Details
        '
        'Codice
        '
        Me.Codice.Text = "Descrizione"
        Me.Codice.Width = 0
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Articolo"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Prezzo Fisso"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 71
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Dal"
        Me.ColumnHeader3.Width = 79
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Al"
        Me.ColumnHeader4.Width = 67
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Sconto1"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader5.Width = 55
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Sconto2"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader6.Width = 54
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(8, 8)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(216, 240)
        Me.TreeView1.TabIndex = 61
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.TXT_VarSconto1)
        Me.Frame1.Controls.Add(Me.TXT_VarSconto2)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Enabled = False
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(32, 328)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(145, 73)
        Me.Frame1.TabIndex = 55
        Me.Frame1.TabStop = False
        '
        'TXT_VarSconto1
        '
        Me.TXT_VarSconto1.AcceptsReturn = True
        Me.TXT_VarSconto1.BackColor = System.Drawing.Color.White
        Me.TXT_VarSconto1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_VarSconto1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_VarSconto1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_VarSconto1.Location = New System.Drawing.Point(72, 16)
        Me.TXT_VarSconto1.MaxLength = 5
        Me.TXT_VarSconto1.Name = "TXT_VarSconto1"
        Me.TXT_VarSconto1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_VarSconto1.Size = New System.Drawing.Size(49, 19)
        Me.TXT_VarSconto1.TabIndex = 42
        '
        'TXT_VarSconto2
        '
        Me.TXT_VarSconto2.AcceptsReturn = True
        Me.TXT_VarSconto2.BackColor = System.Drawing.Color.White
        Me.TXT_VarSconto2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_VarSconto2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_VarSconto2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_VarSconto2.Location = New System.Drawing.Point(72, 48)
        Me.TXT_VarSconto2.MaxLength = 5
        Me.TXT_VarSconto2.Name = "TXT_VarSconto2"
        Me.TXT_VarSconto2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_VarSconto2.Size = New System.Drawing.Size(49, 19)
        Me.TXT_VarSconto2.TabIndex = 41
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(8, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(57, 17)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Sconto1 %"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(8, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Sconto2 %"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.TXT_VarFisso)
        Me.Frame2.Controls.Add(Me.Label5)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(216, 328)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(185, 73)
        Me.Frame2.TabIndex = 56
        Me.Frame2.TabStop = False
        '
        'TXT_VarFisso
        '
        Me.TXT_VarFisso.AcceptsReturn = True
        Me.TXT_VarFisso.BackColor = System.Drawing.Color.White
        Me.TXT_VarFisso.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_VarFisso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_VarFisso.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TXT_VarFisso.Location = New System.Drawing.Point(104, 32)
        Me.TXT_VarFisso.MaxLength = 10
        Me.TXT_VarFisso.Name = "TXT_VarFisso"
        Me.TXT_VarFisso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_VarFisso.Size = New System.Drawing.Size(73, 19)
        Me.TXT_VarFisso.TabIndex = 46
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(8, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "Prezzo Fisso"
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option1.ForeColor = System.Drawing.Color.Blue
        Me.Option1.Location = New System.Drawing.Point(32, 304)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(65, 25)
        Me.Option1.TabIndex = 57
        Me.Option1.TabStop = True
        Me.Option1.Text = "Sconti"
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.CausesValidation = False
        Me.Option2.Checked = True
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option2.ForeColor = System.Drawing.Color.Blue
        Me.Option2.Location = New System.Drawing.Point(216, 304)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(96, 25)
        Me.Option2.TabIndex = 58
        Me.Option2.TabStop = True
        Me.Option2.Text = "Prezzo Fisso"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'FRM_ScontiEpromozioni
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(656, 478)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusBar1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_ScontiEpromozioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sconti E Promozioni"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Fra_PrezzoFisso.ResumeLayout(False)
        Me.Fra_Scnti.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
