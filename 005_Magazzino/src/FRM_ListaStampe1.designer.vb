<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_ListaStampe1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents TXT_TipoStampa As System.Windows.Forms.ComboBox
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TXT_Ricerca As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CodCLiente As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Nominativo As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Cliente As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents CMD_InizioData As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CMD_FineData As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TXT_InizioData As System.Windows.Forms.TextBox
    Friend WithEvents TXT_FIneData As System.Windows.Forms.TextBox
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TXT_TOTIva As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXT_TOTFatture As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_ListaStampe1))
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.TXT_TipoStampa = New System.Windows.Forms.ComboBox
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TXT_Ricerca = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TXT_CodCLiente = New System.Windows.Forms.TextBox
        Me.TXT_Nominativo = New System.Windows.Forms.TextBox
        Me.CMD_Cliente = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.TXT_InizioData = New System.Windows.Forms.TextBox
        Me.TXT_FIneData = New System.Windows.Forms.TextBox
        Me.TXT_TOTIva = New System.Windows.Forms.TextBox
        Me.TXT_TOTFatture = New System.Windows.Forms.TextBox
        Me.CMD_InizioData = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.CMD_FineData = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(8, 104)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(648, 264)
        Me.ListView1.TabIndex = 1
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'TXT_TipoStampa
        '
        Me.TXT_TipoStampa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_TipoStampa.Items.AddRange(New Object() {"Preventivo", "Fattura", "D.d.T"})
        Me.TXT_TipoStampa.Location = New System.Drawing.Point(480, 48)
        Me.TXT_TipoStampa.Name = "TXT_TipoStampa"
        Me.TXT_TipoStampa.Size = New System.Drawing.Size(136, 21)
        Me.TXT_TipoStampa.TabIndex = 7
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 374)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(664, 24)
        Me.StatusBar1.TabIndex = 2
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
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton4, Me.ToolBarButton3, Me.ToolBarButton2})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(664, 42)
        Me.ToolBar1.TabIndex = 3
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 3
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Stampa"
        Me.ToolBarButton1.Text = "Stampa"
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 2
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Tag = "Cerca"
        Me.ToolBarButton3.Text = "Cerca"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 1
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Esc"
        Me.ToolBarButton2.Text = "Esc"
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
        'TXT_Ricerca
        '
        Me.TXT_Ricerca.BackColor = System.Drawing.Color.White
        Me.TXT_Ricerca.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Ricerca.Location = New System.Drawing.Point(144, 72)
        Me.TXT_Ricerca.Name = "TXT_Ricerca"
        Me.TXT_Ricerca.Size = New System.Drawing.Size(96, 20)
        Me.TXT_Ricerca.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(16, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Ricerca per "
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(408, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Tipo Stampe"
        '
        'TXT_CodCLiente
        '
        Me.TXT_CodCLiente.Location = New System.Drawing.Point(656, 80)
        Me.TXT_CodCLiente.Name = "TXT_CodCLiente"
        Me.TXT_CodCLiente.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodCLiente.TabIndex = 18
        Me.TXT_CodCLiente.Visible = False
        '
        'TXT_Nominativo
        '
        Me.TXT_Nominativo.BackColor = System.Drawing.Color.White
        Me.TXT_Nominativo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_Nominativo, "Immettere il cliente per visualizzate i documenti relativi")
        Me.TXT_Nominativo.Location = New System.Drawing.Point(480, 80)
        Me.TXT_Nominativo.Name = "TXT_Nominativo"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Nominativo, True)
        Me.TXT_Nominativo.Size = New System.Drawing.Size(136, 20)
        Me.TXT_Nominativo.TabIndex = 8
        '
        'CMD_Cliente
        '
        Me.CMD_Cliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CMD_Cliente.Location = New System.Drawing.Point(624, 80)
        Me.CMD_Cliente.Name = "CMD_Cliente"
        Me.CMD_Cliente.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Cliente.TabIndex = 9
        Me.CMD_Cliente.Text = "..."
        Me.CMD_Cliente.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(408, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Cliente"
        '
        'TXT_InizioData
        '
        Me.TXT_InizioData.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_InizioData, "Data in cui cominciare la ricerca se omessa parte dalla data del primo documento")
        Me.TXT_InizioData.Location = New System.Drawing.Point(304, 56)
        Me.TXT_InizioData.Name = "TXT_InizioData"
        Me.HelpProvider1.SetShowHelp(Me.TXT_InizioData, True)
        Me.TXT_InizioData.Size = New System.Drawing.Size(64, 20)
        Me.TXT_InizioData.TabIndex = 3
        '
        'TXT_FIneData
        '
        Me.TXT_FIneData.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_FIneData, "Data in cui concludere la ricerca, se omesso riportera' la data dell'ultimo docum" & _
                "ento")
        Me.TXT_FIneData.Location = New System.Drawing.Point(304, 80)
        Me.TXT_FIneData.Name = "TXT_FIneData"
        Me.HelpProvider1.SetShowHelp(Me.TXT_FIneData, True)
        Me.TXT_FIneData.Size = New System.Drawing.Size(64, 20)
        Me.TXT_FIneData.TabIndex = 5
        '
        'TXT_TOTIva
        '
        Me.TXT_TOTIva.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_TOTIva, "TOT. iva")
        Me.TXT_TOTIva.Location = New System.Drawing.Point(376, 376)
        Me.TXT_TOTIva.Name = "TXT_TOTIva"
        Me.HelpProvider1.SetShowHelp(Me.TXT_TOTIva, True)
        Me.TXT_TOTIva.Size = New System.Drawing.Size(64, 20)
        Me.TXT_TOTIva.TabIndex = 26
        '
        'TXT_TOTFatture
        '
        Me.TXT_TOTFatture.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.TXT_TOTFatture, "TOT. Stampe")
        Me.TXT_TOTFatture.Location = New System.Drawing.Point(544, 376)
        Me.TXT_TOTFatture.Name = "TXT_TOTFatture"
        Me.HelpProvider1.SetShowHelp(Me.TXT_TOTFatture, True)
        Me.TXT_TOTFatture.Size = New System.Drawing.Size(64, 20)
        Me.TXT_TOTFatture.TabIndex = 28
        '
        'CMD_InizioData
        '
        Me.CMD_InizioData.Location = New System.Drawing.Point(376, 56)
        Me.CMD_InizioData.Name = "CMD_InizioData"
        Me.CMD_InizioData.Size = New System.Drawing.Size(24, 16)
        Me.CMD_InizioData.TabIndex = 4
        Me.CMD_InizioData.Text = "..."
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(256, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Da Data"
        '
        'CMD_FineData
        '
        Me.CMD_FineData.Location = New System.Drawing.Point(376, 80)
        Me.CMD_FineData.Name = "CMD_FineData"
        Me.CMD_FineData.Size = New System.Drawing.Size(24, 16)
        Me.CMD_FineData.TabIndex = 6
        Me.CMD_FineData.Text = "..."
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(256, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "A Data"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(320, 376)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "TOT. iva"
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(472, 376)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "TOT. Stampe"
        '
        'FRM_ListaStampe1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(664, 398)
        Me.Controls.Add(Me.TXT_TOTFatture)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TXT_TOTIva)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CMD_FineData)
        Me.Controls.Add(Me.TXT_FIneData)
        Me.Controls.Add(Me.TXT_InizioData)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TXT_CodCLiente)
        Me.Controls.Add(Me.TXT_Nominativo)
        Me.Controls.Add(Me.TXT_Ricerca)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CMD_InizioData)
        Me.Controls.Add(Me.CMD_Cliente)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.TXT_TipoStampa)
        Me.Controls.Add(Me.ListView1)
        Me.KeyPreview = True
        Me.Name = "FRM_ListaStampe1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FRM_ListaStampe1"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
