<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Registra
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents TXT_Stringa As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CMD_Registra As System.Windows.Forms.Button
    Friend WithEvents TXT_StringaRegistrazione As System.Windows.Forms.TextBox
    Friend WithEvents LBL_ProgrammaRegistrato As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TXT_Stringa = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXT_StringaRegistrazione = New System.Windows.Forms.TextBox()
        Me.CMD_Registra = New System.Windows.Forms.Button()
        Me.LBL_ProgrammaRegistrato = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TXT_Stringa
        '
        Me.TXT_Stringa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TXT_Stringa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Stringa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpString(Me.TXT_Stringa, "Spedire la stringa visualizzata, in modo da registrare il proprio prodotto")
        Me.TXT_Stringa.Location = New System.Drawing.Point(16, 72)
        Me.TXT_Stringa.Name = "TXT_Stringa"
        Me.HelpProvider1.SetShowHelp(Me.TXT_Stringa, True)
        Me.TXT_Stringa.Size = New System.Drawing.Size(512, 26)
        Me.TXT_Stringa.TabIndex = 0
        Me.TXT_Stringa.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(16, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Stringa da Riferire"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(16, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(165, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Stringa per la registrazione"
        '
        'TXT_StringaRegistrazione
        '
        Me.TXT_StringaRegistrazione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TXT_StringaRegistrazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_StringaRegistrazione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpString(Me.TXT_StringaRegistrazione, "inserire qui la stringa per la registrazione (ottenuta tramite registrazione)")
        Me.TXT_StringaRegistrazione.Location = New System.Drawing.Point(16, 128)
        Me.TXT_StringaRegistrazione.Name = "TXT_StringaRegistrazione"
        Me.HelpProvider1.SetShowHelp(Me.TXT_StringaRegistrazione, True)
        Me.TXT_StringaRegistrazione.Size = New System.Drawing.Size(512, 26)
        Me.TXT_StringaRegistrazione.TabIndex = 2
        Me.TXT_StringaRegistrazione.Text = ""
        '
        'CMD_Registra
        '
        Me.CMD_Registra.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMD_Registra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.CMD_Registra, "Registra il prodotto")
        Me.CMD_Registra.Location = New System.Drawing.Point(208, 168)
        Me.CMD_Registra.Name = "CMD_Registra"
        Me.HelpProvider1.SetShowHelp(Me.CMD_Registra, True)
        Me.CMD_Registra.Size = New System.Drawing.Size(176, 32)
        Me.CMD_Registra.TabIndex = 4
        Me.CMD_Registra.Text = "R e g i s t r a"
        '
        'LBL_ProgrammaRegistrato
        '
        Me.LBL_ProgrammaRegistrato.AutoSize = True
        Me.LBL_ProgrammaRegistrato.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ProgrammaRegistrato.ForeColor = System.Drawing.Color.Red
        Me.LBL_ProgrammaRegistrato.Location = New System.Drawing.Point(152, 16)
        Me.LBL_ProgrammaRegistrato.Name = "LBL_ProgrammaRegistrato"
        Me.LBL_ProgrammaRegistrato.Size = New System.Drawing.Size(225, 27)
        Me.LBL_ProgrammaRegistrato.TabIndex = 5
        Me.LBL_ProgrammaRegistrato.Text = "Programma Registrato"
        Me.LBL_ProgrammaRegistrato.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TXT_StringaRegistrazione)
        Me.GroupBox1.Controls.Add(Me.LBL_ProgrammaRegistrato)
        Me.GroupBox1.Controls.Add(Me.TXT_Stringa)
        Me.GroupBox1.Controls.Add(Me.CMD_Registra)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 216)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'FRM_Registra
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(560, 238)
        Me.Controls.Add(Me.GroupBox1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Registra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registra"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
