<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_NewsLetter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_NewsLetter))
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TXT_Mittente = New System.Windows.Forms.TextBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_Server = New System.Windows.Forms.TextBox()
        Me.sfd1 = New System.Windows.Forms.SaveFileDialog()
        Me.ofd1 = New System.Windows.Forms.OpenFileDialog()
        Me.fontDialog1 = New System.Windows.Forms.FontDialog()
        Me.colorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.imgList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.richTextBox1 = New HtmlRichText.HtmlRichTextBox()
        Me.tb1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.tbbSeparator0 = New System.Windows.Forms.ToolBarButton()
        Me.tbbOpen = New System.Windows.Forms.ToolBarButton()
        Me.tbbSave = New System.Windows.Forms.ToolBarButton()
        Me.tbbSeparator1 = New System.Windows.Forms.ToolBarButton()
        Me.tbbLeft = New System.Windows.Forms.ToolBarButton()
        Me.tbbRight = New System.Windows.Forms.ToolBarButton()
        Me.tbbCenter = New System.Windows.Forms.ToolBarButton()
        Me.tbbSeparator3 = New System.Windows.Forms.ToolBarButton()
        Me.tbbBold = New System.Windows.Forms.ToolBarButton()
        Me.tbbItalic = New System.Windows.Forms.ToolBarButton()
        Me.tbbUnderline = New System.Windows.Forms.ToolBarButton()
        Me.tbbSeparator4 = New System.Windows.Forms.ToolBarButton()
        Me.tbbStrikeout = New System.Windows.Forms.ToolBarButton()
        Me.tbbSeparator5 = New System.Windows.Forms.ToolBarButton()
        Me.tbbSuperScript = New System.Windows.Forms.ToolBarButton()
        Me.tbbSubScript = New System.Windows.Forms.ToolBarButton()
        Me.tbbSeparator6 = New System.Windows.Forms.ToolBarButton()
        Me.tbbFont = New System.Windows.Forms.ToolBarButton()
        Me.tbbColor = New System.Windows.Forms.ToolBarButton()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.LBL_Inviomail = New System.Windows.Forms.Label()
        Me.GRP_boxProgresso = New System.Windows.Forms.GroupBox()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GRP_boxProgresso.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(421, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 13)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "Mail"
        '
        'TXT_Mittente
        '
        Me.TXT_Mittente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TXT_Mittente.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Mittente.Location = New System.Drawing.Point(501, 48)
        Me.TXT_Mittente.Name = "TXT_Mittente"
        Me.TXT_Mittente.Size = New System.Drawing.Size(160, 20)
        Me.TXT_Mittente.TabIndex = 39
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
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 406)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(700, 24)
        Me.StatusBar1.TabIndex = 42
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 200
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 484
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(421, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Server"
        '
        'TXT_Server
        '
        Me.TXT_Server.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TXT_Server.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Server.Location = New System.Drawing.Point(501, 74)
        Me.TXT_Server.Name = "TXT_Server"
        Me.TXT_Server.Size = New System.Drawing.Size(160, 20)
        Me.TXT_Server.TabIndex = 45
        '
        'sfd1
        '
        Me.sfd1.DefaultExt = "htm"
        Me.sfd1.Filter = "Html Files|*.htm;*.html|Rich Text Files|*.rtf|Plain Text File|*.txt|All Files|*.*"
        Me.sfd1.Title = "Save As"
        '
        'ofd1
        '
        Me.ofd1.DefaultExt = "htm"
        Me.ofd1.Filter = "Html Files|*.htm;*.html|Rich Text Files|*.rtf|Plain Text File|*.txt|All Files|*.*"
        Me.ofd1.Title = "Open File"
        '
        'imgList1
        '
        Me.imgList1.ImageStream = CType(resources.GetObject("imgList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList1.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList1.Images.SetKeyName(0, "")
        Me.imgList1.Images.SetKeyName(1, "")
        Me.imgList1.Images.SetKeyName(2, "")
        Me.imgList1.Images.SetKeyName(3, "")
        Me.imgList1.Images.SetKeyName(4, "")
        Me.imgList1.Images.SetKeyName(5, "")
        Me.imgList1.Images.SetKeyName(6, "")
        Me.imgList1.Images.SetKeyName(7, "")
        Me.imgList1.Images.SetKeyName(8, "")
        Me.imgList1.Images.SetKeyName(9, "")
        Me.imgList1.Images.SetKeyName(10, "")
        Me.imgList1.Images.SetKeyName(11, "")
        Me.imgList1.Images.SetKeyName(12, "")
        Me.imgList1.Images.SetKeyName(13, "")
        Me.imgList1.Images.SetKeyName(14, "shell32_dll_243.ico")
        Me.imgList1.Images.SetKeyName(15, "shell32_dll_241.ico")
        '
        'richTextBox1
        '
        Me.richTextBox1.Location = New System.Drawing.Point(12, 110)
        Me.richTextBox1.Name = "richTextBox1"
        Me.richTextBox1.Size = New System.Drawing.Size(681, 281)
        Me.richTextBox1.TabIndex = 47
        Me.richTextBox1.Text = ""
        '
        'tb1
        '
        Me.tb1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton2, Me.ToolBarButton1, Me.tbbSeparator0, Me.tbbOpen, Me.tbbSave, Me.tbbSeparator1, Me.tbbLeft, Me.tbbRight, Me.tbbCenter, Me.tbbSeparator3, Me.tbbBold, Me.tbbItalic, Me.tbbUnderline, Me.tbbSeparator4, Me.tbbStrikeout, Me.tbbSeparator5, Me.tbbSuperScript, Me.tbbSubScript, Me.tbbSeparator6, Me.tbbFont, Me.tbbColor})
        Me.tb1.ButtonSize = New System.Drawing.Size(16, 16)
        Me.tb1.Divider = False
        Me.tb1.DropDownArrows = True
        Me.tb1.ImageList = Me.imgList1
        Me.tb1.Location = New System.Drawing.Point(0, 0)
        Me.tb1.Name = "tb1"
        Me.tb1.ShowToolTips = True
        Me.tb1.Size = New System.Drawing.Size(700, 26)
        Me.tb1.TabIndex = 46
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 15
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Invia"
        Me.ToolBarButton2.ToolTipText = "Invia la newsletter agli iscritti"
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 14
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Nuovo"
        Me.ToolBarButton1.ToolTipText = "Nuovo"
        '
        'tbbSeparator0
        '
        Me.tbbSeparator0.Name = "tbbSeparator0"
        Me.tbbSeparator0.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbOpen
        '
        Me.tbbOpen.ImageIndex = 10
        Me.tbbOpen.Name = "tbbOpen"
        Me.tbbOpen.Tag = "Open"
        Me.tbbOpen.ToolTipText = "Open"
        '
        'tbbSave
        '
        Me.tbbSave.ImageIndex = 11
        Me.tbbSave.Name = "tbbSave"
        Me.tbbSave.Tag = "Save"
        Me.tbbSave.ToolTipText = "Save"
        '
        'tbbSeparator1
        '
        Me.tbbSeparator1.Name = "tbbSeparator1"
        Me.tbbSeparator1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbLeft
        '
        Me.tbbLeft.ImageIndex = 0
        Me.tbbLeft.Name = "tbbLeft"
        Me.tbbLeft.Tag = "Left"
        Me.tbbLeft.ToolTipText = "Left"
        '
        'tbbRight
        '
        Me.tbbRight.ImageIndex = 1
        Me.tbbRight.Name = "tbbRight"
        Me.tbbRight.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.tbbRight.Tag = "Right"
        Me.tbbRight.ToolTipText = "Right"
        '
        'tbbCenter
        '
        Me.tbbCenter.ImageIndex = 2
        Me.tbbCenter.Name = "tbbCenter"
        Me.tbbCenter.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.tbbCenter.Tag = "Center"
        Me.tbbCenter.ToolTipText = "Center"
        '
        'tbbSeparator3
        '
        Me.tbbSeparator3.Name = "tbbSeparator3"
        Me.tbbSeparator3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbBold
        '
        Me.tbbBold.ImageIndex = 3
        Me.tbbBold.Name = "tbbBold"
        Me.tbbBold.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.tbbBold.Tag = "Bold"
        Me.tbbBold.ToolTipText = "Bold"
        '
        'tbbItalic
        '
        Me.tbbItalic.ImageIndex = 4
        Me.tbbItalic.Name = "tbbItalic"
        Me.tbbItalic.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.tbbItalic.Tag = "Italic"
        Me.tbbItalic.ToolTipText = "Italic"
        '
        'tbbUnderline
        '
        Me.tbbUnderline.ImageIndex = 5
        Me.tbbUnderline.Name = "tbbUnderline"
        Me.tbbUnderline.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.tbbUnderline.Tag = "Underline"
        Me.tbbUnderline.ToolTipText = "Underline"
        '
        'tbbSeparator4
        '
        Me.tbbSeparator4.Name = "tbbSeparator4"
        Me.tbbSeparator4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbStrikeout
        '
        Me.tbbStrikeout.ImageIndex = 6
        Me.tbbStrikeout.Name = "tbbStrikeout"
        Me.tbbStrikeout.Tag = "Strikeout"
        Me.tbbStrikeout.ToolTipText = "Strikeout"
        '
        'tbbSeparator5
        '
        Me.tbbSeparator5.Name = "tbbSeparator5"
        Me.tbbSeparator5.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbSuperScript
        '
        Me.tbbSuperScript.ImageIndex = 12
        Me.tbbSuperScript.Name = "tbbSuperScript"
        Me.tbbSuperScript.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.tbbSuperScript.Tag = "Super"
        Me.tbbSuperScript.ToolTipText = "Super"
        '
        'tbbSubScript
        '
        Me.tbbSubScript.ImageIndex = 13
        Me.tbbSubScript.Name = "tbbSubScript"
        Me.tbbSubScript.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.tbbSubScript.Tag = "Sub"
        Me.tbbSubScript.ToolTipText = "Sub"
        '
        'tbbSeparator6
        '
        Me.tbbSeparator6.Name = "tbbSeparator6"
        Me.tbbSeparator6.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFont
        '
        Me.tbbFont.ImageIndex = 8
        Me.tbbFont.Name = "tbbFont"
        Me.tbbFont.Tag = "Font"
        Me.tbbFont.ToolTipText = "Font"
        '
        'tbbColor
        '
        Me.tbbColor.ImageIndex = 9
        Me.tbbColor.Name = "tbbColor"
        Me.tbbColor.Tag = "Color"
        Me.tbbColor.ToolTipText = "Color"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(133, 19)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(195, 23)
        Me.ProgressBar1.TabIndex = 48
        '
        'LBL_Inviomail
        '
        Me.LBL_Inviomail.AutoSize = True
        Me.LBL_Inviomail.Location = New System.Drawing.Point(19, 23)
        Me.LBL_Inviomail.Name = "LBL_Inviomail"
        Me.LBL_Inviomail.Size = New System.Drawing.Size(80, 13)
        Me.LBL_Inviomail.TabIndex = 49
        Me.LBL_Inviomail.Text = "invio Mail 1 di 1"
        '
        'GRP_boxProgresso
        '
        Me.GRP_boxProgresso.Controls.Add(Me.ProgressBar1)
        Me.GRP_boxProgresso.Controls.Add(Me.LBL_Inviomail)
        Me.GRP_boxProgresso.Location = New System.Drawing.Point(25, 43)
        Me.GRP_boxProgresso.Name = "GRP_boxProgresso"
        Me.GRP_boxProgresso.Size = New System.Drawing.Size(345, 51)
        Me.GRP_boxProgresso.TabIndex = 50
        Me.GRP_boxProgresso.TabStop = False
        Me.GRP_boxProgresso.Text = "Stato"
        '
        'FRM_NewsLetter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 430)
        Me.Controls.Add(Me.GRP_boxProgresso)
        Me.Controls.Add(Me.richTextBox1)
        Me.Controls.Add(Me.tb1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TXT_Server)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TXT_Mittente)
        Me.Controls.Add(Me.StatusBar1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_NewsLetter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewsLetter"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GRP_boxProgresso.ResumeLayout(False)
        Me.GRP_boxProgresso.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TXT_Mittente As System.Windows.Forms.TextBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXT_Server As System.Windows.Forms.TextBox
    Private WithEvents sfd1 As System.Windows.Forms.SaveFileDialog
    Private WithEvents ofd1 As System.Windows.Forms.OpenFileDialog
    Private WithEvents fontDialog1 As System.Windows.Forms.FontDialog
    Private WithEvents colorDialog1 As System.Windows.Forms.ColorDialog
    Private WithEvents imgList1 As System.Windows.Forms.ImageList
    Private WithEvents richTextBox1 As HtmlRichText.HtmlRichTextBox
    Private WithEvents tb1 As System.Windows.Forms.ToolBar
    Private WithEvents tbbSeparator0 As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbOpen As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbSave As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbSeparator1 As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbLeft As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbRight As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbCenter As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbSeparator3 As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbBold As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbItalic As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbUnderline As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbSeparator4 As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbStrikeout As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbSeparator5 As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbSuperScript As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbSubScript As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbSeparator6 As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbFont As System.Windows.Forms.ToolBarButton
    Private WithEvents tbbColor As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents LBL_Inviomail As System.Windows.Forms.Label
    Friend WithEvents GRP_boxProgresso As System.Windows.Forms.GroupBox
End Class
