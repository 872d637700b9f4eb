<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Impostazioni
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXT_MagazzinoScarico As System.Windows.Forms.TextBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Invisible As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton8 As System.Windows.Forms.ToolBarButton
    Friend WithEvents invisibile As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton9 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton10 As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMD_ListaMagazzini As System.Windows.Forms.Button
    Friend WithEvents TXT_CodMagazzino As System.Windows.Forms.TextBox
    Friend WithEvents CHK_PedaneNoteStampa As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_PrezziConIva As System.Windows.Forms.CheckBox
    Friend WithEvents TXT_IvaPredefinita As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GRP_GestioneIva As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Impostazioni))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.TXT_MagazzinoScarico = New System.Windows.Forms.TextBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.Invisible = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton8 = New System.Windows.Forms.ToolBarButton
        Me.invisibile = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton9 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton10 = New System.Windows.Forms.ToolBarButton
        Me.CMD_ListaMagazzini = New System.Windows.Forms.Button
        Me.TXT_CodMagazzino = New System.Windows.Forms.TextBox
        Me.CHK_PedaneNoteStampa = New System.Windows.Forms.CheckBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.CHK_PrezziConIva = New System.Windows.Forms.CheckBox
        Me.TXT_IvaPredefinita = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GRP_GestioneIva = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GRP_GestioneIva.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar1.Location = New System.Drawing.Point(0, 228)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(468, 24)
        Me.StatusBar1.TabIndex = 2
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 300
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 151
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(12, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Magazzino Scarico"
        '
        'TXT_MagazzinoScarico
        '
        Me.TXT_MagazzinoScarico.ForeColor = System.Drawing.Color.Navy
        Me.TXT_MagazzinoScarico.Location = New System.Drawing.Point(124, 59)
        Me.TXT_MagazzinoScarico.Name = "TXT_MagazzinoScarico"
        Me.TXT_MagazzinoScarico.Size = New System.Drawing.Size(160, 20)
        Me.TXT_MagazzinoScarico.TabIndex = 4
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
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton3, Me.Invisible, Me.ToolBarButton4, Me.ToolBarButton5, Me.ToolBarButton6, Me.ToolBarButton7, Me.ToolBarButton8, Me.invisibile, Me.ToolBarButton9, Me.ToolBarButton10})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(468, 42)
        Me.ToolBar1.TabIndex = 5
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 4
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Nuovo"
        Me.ToolBarButton1.Text = "Nuovo"
        Me.ToolBarButton1.Visible = False
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 10
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Salva"
        Me.ToolBarButton2.Text = "Salva"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButton3.Visible = False
        '
        'Invisible
        '
        Me.Invisible.Name = "Invisible"
        Me.Invisible.Visible = False
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.ImageIndex = 7
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Tag = "Lista"
        Me.ToolBarButton4.Text = "Lista"
        Me.ToolBarButton4.Visible = False
        '
        'ToolBarButton5
        '
        Me.ToolBarButton5.ImageIndex = 8
        Me.ToolBarButton5.Name = "ToolBarButton5"
        Me.ToolBarButton5.Tag = "Modifica"
        Me.ToolBarButton5.Text = "Modifica"
        Me.ToolBarButton5.Visible = False
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 9
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "Stampa"
        Me.ToolBarButton6.Text = "Stampa"
        Me.ToolBarButton6.Visible = False
        '
        'ToolBarButton7
        '
        Me.ToolBarButton7.ImageIndex = 12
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
        'invisibile
        '
        Me.invisibile.Name = "invisibile"
        Me.invisibile.Visible = False
        '
        'ToolBarButton9
        '
        Me.ToolBarButton9.ImageIndex = 2
        Me.ToolBarButton9.Name = "ToolBarButton9"
        Me.ToolBarButton9.Tag = "Cancella"
        Me.ToolBarButton9.Text = "Cancella"
        Me.ToolBarButton9.Visible = False
        '
        'ToolBarButton10
        '
        Me.ToolBarButton10.ImageIndex = 11
        Me.ToolBarButton10.Name = "ToolBarButton10"
        Me.ToolBarButton10.Tag = "Esci"
        Me.ToolBarButton10.Text = "Esci"
        '
        'CMD_ListaMagazzini
        '
        Me.CMD_ListaMagazzini.Location = New System.Drawing.Point(290, 59)
        Me.CMD_ListaMagazzini.Name = "CMD_ListaMagazzini"
        Me.CMD_ListaMagazzini.Size = New System.Drawing.Size(32, 24)
        Me.CMD_ListaMagazzini.TabIndex = 6
        Me.CMD_ListaMagazzini.Text = "..."
        '
        'TXT_CodMagazzino
        '
        Me.TXT_CodMagazzino.Location = New System.Drawing.Point(282, 59)
        Me.TXT_CodMagazzino.Name = "TXT_CodMagazzino"
        Me.TXT_CodMagazzino.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodMagazzino.TabIndex = 7
        Me.TXT_CodMagazzino.Visible = False
        '
        'CHK_PedaneNoteStampa
        '
        Me.CHK_PedaneNoteStampa.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_PedaneNoteStampa, "visualizza il saldo pedane nella sezione note della stampa")
        Me.CHK_PedaneNoteStampa.Location = New System.Drawing.Point(20, 98)
        Me.CHK_PedaneNoteStampa.Name = "CHK_PedaneNoteStampa"
        Me.HelpProvider1.SetShowHelp(Me.CHK_PedaneNoteStampa, True)
        Me.CHK_PedaneNoteStampa.Size = New System.Drawing.Size(264, 24)
        Me.CHK_PedaneNoteStampa.TabIndex = 8
        Me.CHK_PedaneNoteStampa.Text = "Visualizza Credito Pedane in note stampa"
        '
        'CHK_PrezziConIva
        '
        Me.CHK_PrezziConIva.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.CHK_PrezziConIva, "Visualizza i vari prezzi comprensivi di iva")
        Me.CHK_PrezziConIva.Location = New System.Drawing.Point(20, 128)
        Me.CHK_PrezziConIva.Name = "CHK_PrezziConIva"
        Me.HelpProvider1.SetShowHelp(Me.CHK_PrezziConIva, True)
        Me.CHK_PrezziConIva.Size = New System.Drawing.Size(288, 24)
        Me.CHK_PrezziConIva.TabIndex = 12
        Me.CHK_PrezziConIva.Text = "visualizza prezzi con iva"
        '
        'TXT_IvaPredefinita
        '
        Me.TXT_IvaPredefinita.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider1.SetHelpString(Me.TXT_IvaPredefinita, resources.GetString("TXT_IvaPredefinita.HelpString"))
        Me.TXT_IvaPredefinita.Location = New System.Drawing.Point(104, 19)
        Me.TXT_IvaPredefinita.Name = "TXT_IvaPredefinita"
        Me.HelpProvider1.SetShowHelp(Me.TXT_IvaPredefinita, True)
        Me.TXT_IvaPredefinita.Size = New System.Drawing.Size(54, 20)
        Me.TXT_IvaPredefinita.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(20, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "iva predefinita"
        '
        'GRP_GestioneIva
        '
        Me.GRP_GestioneIva.Controls.Add(Me.TXT_IvaPredefinita)
        Me.GRP_GestioneIva.Controls.Add(Me.Label3)
        Me.GRP_GestioneIva.Location = New System.Drawing.Point(20, 158)
        Me.GRP_GestioneIva.Name = "GRP_GestioneIva"
        Me.GRP_GestioneIva.Size = New System.Drawing.Size(223, 58)
        Me.GRP_GestioneIva.TabIndex = 16
        Me.GRP_GestioneIva.TabStop = False
        Me.GRP_GestioneIva.Text = "Gestione iva"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(332, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 86)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "se non sono stati ancora immessi magazzini nel programma, andare su tabelle e poi su magazzini per immettere un nuovo magazzino"
        '
        'FRM_Impostazioni
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(468, 252)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GRP_GestioneIva)
        Me.Controls.Add(Me.CHK_PrezziConIva)
        Me.Controls.Add(Me.CHK_PedaneNoteStampa)
        Me.Controls.Add(Me.TXT_CodMagazzino)
        Me.Controls.Add(Me.CMD_ListaMagazzini)
        Me.Controls.Add(Me.TXT_MagazzinoScarico)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Impostazioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impostazioni"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GRP_GestioneIva.ResumeLayout(False)
        Me.GRP_GestioneIva.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
