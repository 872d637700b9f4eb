<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_dsn
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents PulsanteOK As System.Windows.Forms.Button
	Public WithEvents WizardCheck As System.Windows.Forms.CheckBox
	Public WithEvents ParametriFrame As System.Windows.Forms.GroupBox
	Public WithEvents NomeDriver As System.Windows.Forms.TextBox
	Public WithEvents _TipoDSN_1 As System.Windows.Forms.RadioButton
	Public WithEvents DatabasePred As System.Windows.Forms.TextBox
	Public WithEvents Password As System.Windows.Forms.TextBox
	Public WithEvents Utente As System.Windows.Forms.TextBox
	Public WithEvents Descrizione As System.Windows.Forms.TextBox
	Public WithEvents PathDB As System.Windows.Forms.TextBox
	Public WithEvents NomeDriverLabel As System.Windows.Forms.Label
	Public WithEvents DatabasePredLabel As System.Windows.Forms.Label
	Public WithEvents PasswordLabel As System.Windows.Forms.Label
	Public WithEvents UtenteLabel As System.Windows.Forms.Label
	Public WithEvents DescrizioneLabel As System.Windows.Forms.Label
	Public WithEvents PathDBLabel As System.Windows.Forms.Label
	Public WithEvents NomeDSN As System.Windows.Forms.TextBox
	Public WithEvents NomeDSNLabel As System.Windows.Forms.Label
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Frm_dsn))
        Me.PulsanteOK = New System.Windows.Forms.Button()
        Me.WizardCheck = New System.Windows.Forms.CheckBox()
        Me.ParametriFrame = New System.Windows.Forms.GroupBox()
        Me.NomeDriver = New System.Windows.Forms.TextBox()
        Me._TipoDSN_1 = New System.Windows.Forms.RadioButton()
        Me.DatabasePred = New System.Windows.Forms.TextBox()
        Me.Password = New System.Windows.Forms.TextBox()
        Me.Utente = New System.Windows.Forms.TextBox()
        Me.Descrizione = New System.Windows.Forms.TextBox()
        Me.PathDB = New System.Windows.Forms.TextBox()
        Me.NomeDriverLabel = New System.Windows.Forms.Label()
        Me.DatabasePredLabel = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.UtenteLabel = New System.Windows.Forms.Label()
        Me.DescrizioneLabel = New System.Windows.Forms.Label()
        Me.PathDBLabel = New System.Windows.Forms.Label()
        Me.NomeDSN = New System.Windows.Forms.TextBox()
        Me.NomeDSNLabel = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CMD_Apri = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ParametriFrame.SuspendLayout()
        Me.SuspendLayout()
        '
        'PulsanteOK
        '
        Me.PulsanteOK.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PulsanteOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.PulsanteOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PulsanteOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PulsanteOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PulsanteOK.Location = New System.Drawing.Point(312, 240)
        Me.PulsanteOK.Name = "PulsanteOK"
        Me.PulsanteOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PulsanteOK.Size = New System.Drawing.Size(145, 25)
        Me.PulsanteOK.TabIndex = 23
        Me.PulsanteOK.Text = "Conferma attivazione"
        '
        'WizardCheck
        '
        Me.WizardCheck.BackColor = System.Drawing.SystemColors.Control
        Me.WizardCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.WizardCheck.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.WizardCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WizardCheck.Location = New System.Drawing.Point(144, 240)
        Me.WizardCheck.Name = "WizardCheck"
        Me.WizardCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WizardCheck.Size = New System.Drawing.Size(144, 21)
        Me.WizardCheck.TabIndex = 22
        Me.WizardCheck.Text = "Con interfaccia guidata"
        '
        'ParametriFrame
        '
        Me.ParametriFrame.BackColor = System.Drawing.SystemColors.Control
        Me.ParametriFrame.Controls.Add(Me.CMD_Apri)
        Me.ParametriFrame.Controls.Add(Me.NomeDriver)
        Me.ParametriFrame.Controls.Add(Me._TipoDSN_1)
        Me.ParametriFrame.Controls.Add(Me.DatabasePred)
        Me.ParametriFrame.Controls.Add(Me.Password)
        Me.ParametriFrame.Controls.Add(Me.Utente)
        Me.ParametriFrame.Controls.Add(Me.Descrizione)
        Me.ParametriFrame.Controls.Add(Me.PathDB)
        Me.ParametriFrame.Controls.Add(Me.NomeDriverLabel)
        Me.ParametriFrame.Controls.Add(Me.DatabasePredLabel)
        Me.ParametriFrame.Controls.Add(Me.PasswordLabel)
        Me.ParametriFrame.Controls.Add(Me.UtenteLabel)
        Me.ParametriFrame.Controls.Add(Me.DescrizioneLabel)
        Me.ParametriFrame.Controls.Add(Me.PathDBLabel)
        Me.ParametriFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ParametriFrame.Location = New System.Drawing.Point(144, 48)
        Me.ParametriFrame.Name = "ParametriFrame"
        Me.ParametriFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ParametriFrame.Size = New System.Drawing.Size(344, 185)
        Me.ParametriFrame.TabIndex = 21
        Me.ParametriFrame.TabStop = False
        Me.ParametriFrame.Text = "Parametri DSN"
        '
        'NomeDriver
        '
        Me.NomeDriver.AcceptsReturn = True
        Me.NomeDriver.AutoSize = False
        Me.NomeDriver.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NomeDriver.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NomeDriver.ForeColor = System.Drawing.Color.Black
        Me.NomeDriver.Location = New System.Drawing.Point(128, 16)
        Me.NomeDriver.MaxLength = 0
        Me.NomeDriver.Name = "NomeDriver"
        Me.NomeDriver.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NomeDriver.Size = New System.Drawing.Size(208, 19)
        Me.NomeDriver.TabIndex = 4
        Me.NomeDriver.Text = "Microsoft Access Driver (*.accdb)"
        '
        '_TipoDSN_1
        '
        Me._TipoDSN_1.BackColor = System.Drawing.SystemColors.Control
        Me._TipoDSN_1.Checked = True
        Me._TipoDSN_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._TipoDSN_1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me._TipoDSN_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._TipoDSN_1.Location = New System.Drawing.Point(16, 160)
        Me._TipoDSN_1.Name = "_TipoDSN_1"
        Me._TipoDSN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TipoDSN_1.Size = New System.Drawing.Size(105, 21)
        Me._TipoDSN_1.TabIndex = 16
        Me._TipoDSN_1.TabStop = True
        Me._TipoDSN_1.Text = "DSN di sistema"
        '
        'DatabasePred
        '
        Me.DatabasePred.AcceptsReturn = True
        Me.DatabasePred.AutoSize = False
        Me.DatabasePred.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DatabasePred.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DatabasePred.ForeColor = System.Drawing.Color.Black
        Me.DatabasePred.Location = New System.Drawing.Point(128, 136)
        Me.DatabasePred.MaxLength = 0
        Me.DatabasePred.Name = "DatabasePred"
        Me.DatabasePred.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DatabasePred.Size = New System.Drawing.Size(208, 19)
        Me.DatabasePred.TabIndex = 14
        Me.DatabasePred.Text = "Magazzino"
        '
        'Password
        '
        Me.Password.AcceptsReturn = True
        Me.Password.AutoSize = False
        Me.Password.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Password.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Password.ForeColor = System.Drawing.Color.Black
        Me.Password.Location = New System.Drawing.Point(128, 112)
        Me.Password.MaxLength = 0
        Me.Password.Name = "Password"
        Me.Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Password.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Password.Size = New System.Drawing.Size(208, 19)
        Me.Password.TabIndex = 12
        Me.Password.Text = ""
        '
        'Utente
        '
        Me.Utente.AcceptsReturn = True
        Me.Utente.AutoSize = False
        Me.Utente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Utente.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Utente.ForeColor = System.Drawing.Color.Black
        Me.Utente.Location = New System.Drawing.Point(128, 88)
        Me.Utente.MaxLength = 0
        Me.Utente.Name = "Utente"
        Me.Utente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Utente.Size = New System.Drawing.Size(208, 19)
        Me.Utente.TabIndex = 10
        Me.Utente.Text = ""
        '
        'Descrizione
        '
        Me.Descrizione.AcceptsReturn = True
        Me.Descrizione.AutoSize = False
        Me.Descrizione.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Descrizione.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Descrizione.ForeColor = System.Drawing.Color.Black
        Me.Descrizione.Location = New System.Drawing.Point(128, 64)
        Me.Descrizione.MaxLength = 0
        Me.Descrizione.Name = "Descrizione"
        Me.Descrizione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Descrizione.Size = New System.Drawing.Size(208, 19)
        Me.Descrizione.TabIndex = 8
        Me.Descrizione.Text = "Magazzino"
        '
        'PathDB
        '
        Me.PathDB.AcceptsReturn = True
        Me.PathDB.AutoSize = False
        Me.PathDB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PathDB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PathDB.ForeColor = System.Drawing.Color.Black
        Me.PathDB.Location = New System.Drawing.Point(128, 40)
        Me.PathDB.MaxLength = 0
        Me.PathDB.Name = "PathDB"
        Me.PathDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PathDB.Size = New System.Drawing.Size(176, 19)
        Me.PathDB.TabIndex = 0
        Me.PathDB.Text = "C:\Programmi\Zalnorel\Gestione Magazzino\Magazzino.accdb"
        '
        'NomeDriverLabel
        '
        Me.NomeDriverLabel.AutoSize = True
        Me.NomeDriverLabel.BackColor = System.Drawing.SystemColors.Control
        Me.NomeDriverLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.NomeDriverLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NomeDriverLabel.Location = New System.Drawing.Point(8, 20)
        Me.NomeDriverLabel.Name = "NomeDriverLabel"
        Me.NomeDriverLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NomeDriverLabel.Size = New System.Drawing.Size(87, 16)
        Me.NomeDriverLabel.TabIndex = 3
        Me.NomeDriverLabel.Text = "Nome del driver:"
        '
        'DatabasePredLabel
        '
        Me.DatabasePredLabel.AutoSize = True
        Me.DatabasePredLabel.BackColor = System.Drawing.SystemColors.Control
        Me.DatabasePredLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DatabasePredLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DatabasePredLabel.Location = New System.Drawing.Point(8, 140)
        Me.DatabasePredLabel.Name = "DatabasePredLabel"
        Me.DatabasePredLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DatabasePredLabel.Size = New System.Drawing.Size(112, 16)
        Me.DatabasePredLabel.TabIndex = 13
        Me.DatabasePredLabel.Text = "Database predefinito:"
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.BackColor = System.Drawing.SystemColors.Control
        Me.PasswordLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PasswordLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PasswordLabel.Location = New System.Drawing.Point(8, 116)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PasswordLabel.Size = New System.Drawing.Size(57, 16)
        Me.PasswordLabel.TabIndex = 11
        Me.PasswordLabel.Text = "Password:"
        '
        'UtenteLabel
        '
        Me.UtenteLabel.AutoSize = True
        Me.UtenteLabel.BackColor = System.Drawing.SystemColors.Control
        Me.UtenteLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.UtenteLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UtenteLabel.Location = New System.Drawing.Point(8, 92)
        Me.UtenteLabel.Name = "UtenteLabel"
        Me.UtenteLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtenteLabel.Size = New System.Drawing.Size(74, 16)
        Me.UtenteLabel.TabIndex = 9
        Me.UtenteLabel.Text = "Nome Utente:"
        '
        'DescrizioneLabel
        '
        Me.DescrizioneLabel.AutoSize = True
        Me.DescrizioneLabel.BackColor = System.Drawing.SystemColors.Control
        Me.DescrizioneLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DescrizioneLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DescrizioneLabel.Location = New System.Drawing.Point(8, 68)
        Me.DescrizioneLabel.Name = "DescrizioneLabel"
        Me.DescrizioneLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DescrizioneLabel.Size = New System.Drawing.Size(67, 16)
        Me.DescrizioneLabel.TabIndex = 7
        Me.DescrizioneLabel.Text = "Descrizione:"
        '
        'PathDBLabel
        '
        Me.PathDBLabel.AutoSize = True
        Me.PathDBLabel.BackColor = System.Drawing.SystemColors.Control
        Me.PathDBLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PathDBLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PathDBLabel.Location = New System.Drawing.Point(8, 44)
        Me.PathDBLabel.Name = "PathDBLabel"
        Me.PathDBLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PathDBLabel.Size = New System.Drawing.Size(71, 16)
        Me.PathDBLabel.TabIndex = 5
        Me.PathDBLabel.Text = "Percorso DB:"
        '
        'NomeDSN
        '
        Me.NomeDSN.AcceptsReturn = True
        Me.NomeDSN.AutoSize = False
        Me.NomeDSN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NomeDSN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NomeDSN.Enabled = False
        Me.NomeDSN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NomeDSN.Location = New System.Drawing.Point(272, 16)
        Me.NomeDSN.MaxLength = 0
        Me.NomeDSN.Name = "NomeDSN"
        Me.NomeDSN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NomeDSN.Size = New System.Drawing.Size(185, 17)
        Me.NomeDSN.TabIndex = 20
        Me.NomeDSN.Text = "Magazzino1"
        '
        'NomeDSNLabel
        '
        Me.NomeDSNLabel.AutoSize = True
        Me.NomeDSNLabel.BackColor = System.Drawing.SystemColors.Control
        Me.NomeDSNLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.NomeDSNLabel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NomeDSNLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NomeDSNLabel.Location = New System.Drawing.Point(144, 16)
        Me.NomeDSNLabel.Name = "NomeDSNLabel"
        Me.NomeDSNLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NomeDSNLabel.Size = New System.Drawing.Size(133, 16)
        Me.NomeDSNLabel.TabIndex = 19
        Me.NomeDSNLabel.Text = "Nome del DSN da creare:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'CMD_Apri
        '
        Me.CMD_Apri.Location = New System.Drawing.Point(312, 40)
        Me.CMD_Apri.Name = "CMD_Apri"
        Me.CMD_Apri.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Apri.TabIndex = 17
        Me.CMD_Apri.Text = "..."
        '
        'Frm_dsn
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(488, 278)
        Me.Controls.Add(Me.PulsanteOK)
        Me.Controls.Add(Me.WizardCheck)
        Me.Controls.Add(Me.ParametriFrame)
        Me.Controls.Add(Me.NomeDSN)
        Me.Controls.Add(Me.NomeDSNLabel)
        Me.Controls.Add(Me.PictureBox1)
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_dsn"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Creazione DSN e Connessione Database"
        Me.ParametriFrame.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMD_Apri As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
#End Region
End Class
