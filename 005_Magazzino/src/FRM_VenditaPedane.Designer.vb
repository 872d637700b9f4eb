<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_VenditaPedane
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_VenditaPedane))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton9 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton8 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton10 = New System.Windows.Forms.ToolBarButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.TXT_Pedana = New System.Windows.Forms.TextBox
        Me.CMD_ListaPedane = New System.Windows.Forms.Button
        Me.TXT_CodPedana = New System.Windows.Forms.TextBox
        Me.TXT_CodTrasportatore = New System.Windows.Forms.TextBox
        Me.CMD_ListaAnagrafiche = New System.Windows.Forms.Button
        Me.TXT_Trasportatore = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CMD_Data = New System.Windows.Forms.Button
        Me.TXT_Data = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TXT_QuantitaRicevuta = New System.Windows.Forms.TextBox
        Me.label33 = New System.Windows.Forms.Label
        Me.TXT_NoteVendita = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TXT_QuantitaData = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TXT_Prezzo = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TXT_Scadenza = New System.Windows.Forms.TextBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 229)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(392, 24)
        Me.StatusBar1.TabIndex = 0
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 275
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
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton3, Me.ToolBarButton4, Me.ToolBarButton5, Me.ToolBarButton6, Me.ToolBarButton7, Me.ToolBarButton9, Me.ToolBarButton8, Me.ToolBarButton10})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(392, 42)
        Me.ToolBar1.TabIndex = 1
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
        'ToolBarButton5
        '
        Me.ToolBarButton5.ImageIndex = 3
        Me.ToolBarButton5.Name = "ToolBarButton5"
        Me.ToolBarButton5.Tag = "Modifica"
        Me.ToolBarButton5.Text = "Modifica"
        Me.ToolBarButton5.Visible = False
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
        '
        'ToolBarButton9
        '
        Me.ToolBarButton9.ImageIndex = 2
        Me.ToolBarButton9.Name = "ToolBarButton9"
        Me.ToolBarButton9.Tag = "Cancella"
        Me.ToolBarButton9.Text = "Cancella"
        '
        'ToolBarButton8
        '
        Me.ToolBarButton8.Name = "ToolBarButton8"
        Me.ToolBarButton8.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton10
        '
        Me.ToolBarButton10.ImageIndex = 7
        Me.ToolBarButton10.Name = "ToolBarButton10"
        Me.ToolBarButton10.Tag = "Esc"
        Me.ToolBarButton10.Text = "Esc"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Pedana"
        '
        'TXT_Pedana
        '
        Me.TXT_Pedana.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Pedana.Location = New System.Drawing.Point(80, 48)
        Me.TXT_Pedana.Name = "TXT_Pedana"
        Me.TXT_Pedana.Size = New System.Drawing.Size(184, 20)
        Me.TXT_Pedana.TabIndex = 3
        '
        'CMD_ListaPedane
        '
        Me.CMD_ListaPedane.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpString(Me.CMD_ListaPedane, "visualizza la lista del tipo di pedane")
        Me.CMD_ListaPedane.Location = New System.Drawing.Point(272, 48)
        Me.CMD_ListaPedane.Name = "CMD_ListaPedane"
        Me.HelpProvider1.SetShowHelp(Me.CMD_ListaPedane, True)
        Me.CMD_ListaPedane.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaPedane.TabIndex = 4
        Me.CMD_ListaPedane.Text = "..."
        '
        'TXT_CodPedana
        '
        Me.TXT_CodPedana.Location = New System.Drawing.Point(296, 48)
        Me.TXT_CodPedana.Name = "TXT_CodPedana"
        Me.TXT_CodPedana.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodPedana.TabIndex = 5
        Me.TXT_CodPedana.Visible = False
        '
        'TXT_CodTrasportatore
        '
        Me.TXT_CodTrasportatore.Location = New System.Drawing.Point(296, 72)
        Me.TXT_CodTrasportatore.Name = "TXT_CodTrasportatore"
        Me.TXT_CodTrasportatore.Size = New System.Drawing.Size(8, 20)
        Me.TXT_CodTrasportatore.TabIndex = 9
        Me.TXT_CodTrasportatore.Visible = False
        '
        'CMD_ListaAnagrafiche
        '
        Me.CMD_ListaAnagrafiche.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpString(Me.CMD_ListaAnagrafiche, "visualizza la lista dei Anagrafiche con la somma delle quantita date e ricevute")
        Me.CMD_ListaAnagrafiche.Location = New System.Drawing.Point(272, 72)
        Me.CMD_ListaAnagrafiche.Name = "CMD_ListaAnagrafiche"
        Me.HelpProvider1.SetShowHelp(Me.CMD_ListaAnagrafiche, True)
        Me.CMD_ListaAnagrafiche.Size = New System.Drawing.Size(24, 16)
        Me.CMD_ListaAnagrafiche.TabIndex = 8
        Me.CMD_ListaAnagrafiche.Text = "..."
        '
        'TXT_Trasportatore
        '
        Me.TXT_Trasportatore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Trasportatore.Location = New System.Drawing.Point(80, 72)
        Me.TXT_Trasportatore.Name = "TXT_Trasportatore"
        Me.TXT_Trasportatore.Size = New System.Drawing.Size(184, 20)
        Me.TXT_Trasportatore.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Cliente"
        '
        'CMD_Data
        '
        Me.CMD_Data.ForeColor = System.Drawing.Color.Black
        Me.CMD_Data.Location = New System.Drawing.Point(160, 160)
        Me.CMD_Data.Name = "CMD_Data"
        Me.CMD_Data.Size = New System.Drawing.Size(24, 16)
        Me.CMD_Data.TabIndex = 12
        Me.CMD_Data.Text = "..."
        '
        'TXT_Data
        '
        Me.TXT_Data.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Data.Location = New System.Drawing.Point(80, 160)
        Me.TXT_Data.Name = "TXT_Data"
        Me.TXT_Data.Size = New System.Drawing.Size(72, 20)
        Me.TXT_Data.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(16, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Data"
        '
        'TXT_QuantitaRicevuta
        '
        Me.TXT_QuantitaRicevuta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_QuantitaRicevuta.Location = New System.Drawing.Point(176, 104)
        Me.TXT_QuantitaRicevuta.Name = "TXT_QuantitaRicevuta"
        Me.TXT_QuantitaRicevuta.Size = New System.Drawing.Size(40, 20)
        Me.TXT_QuantitaRicevuta.TabIndex = 14
        '
        'label33
        '
        Me.label33.AutoSize = True
        Me.label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.label33.Location = New System.Drawing.Point(80, 104)
        Me.label33.Name = "label33"
        Me.label33.Size = New System.Drawing.Size(93, 13)
        Me.label33.TabIndex = 13
        Me.label33.Text = "Quantita Ricevuta"
        '
        'TXT_NoteVendita
        '
        Me.TXT_NoteVendita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_NoteVendita.Location = New System.Drawing.Point(80, 192)
        Me.TXT_NoteVendita.Name = "TXT_NoteVendita"
        Me.TXT_NoteVendita.Size = New System.Drawing.Size(264, 20)
        Me.TXT_NoteVendita.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(8, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Note"
        '
        'TXT_QuantitaData
        '
        Me.TXT_QuantitaData.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_QuantitaData.Location = New System.Drawing.Point(176, 128)
        Me.TXT_QuantitaData.Name = "TXT_QuantitaData"
        Me.TXT_QuantitaData.Size = New System.Drawing.Size(40, 20)
        Me.TXT_QuantitaData.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(80, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Quantita Data"
        '
        'TXT_Prezzo
        '
        Me.TXT_Prezzo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Prezzo.Location = New System.Drawing.Point(304, 160)
        Me.TXT_Prezzo.Name = "TXT_Prezzo"
        Me.TXT_Prezzo.Size = New System.Drawing.Size(40, 20)
        Me.TXT_Prezzo.TabIndex = 20
        Me.TXT_Prezzo.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(256, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Prezzo"
        Me.Label6.Visible = False
        '
        'TXT_Scadenza
        '
        Me.TXT_Scadenza.Location = New System.Drawing.Point(40, 312)
        Me.TXT_Scadenza.Name = "TXT_Scadenza"
        Me.TXT_Scadenza.Size = New System.Drawing.Size(272, 20)
        Me.TXT_Scadenza.TabIndex = 21
        Me.TXT_Scadenza.Visible = False
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpString(Me.Button1, "Visualizza il saldo per ogni pedana del cliente selezionato")
        Me.Button1.Location = New System.Drawing.Point(320, 72)
        Me.Button1.Name = "Button1"
        Me.HelpProvider1.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(56, 24)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Saldo"
        '
        'FRM_VenditaPedane
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(392, 253)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TXT_Scadenza)
        Me.Controls.Add(Me.TXT_Prezzo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TXT_QuantitaData)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TXT_NoteVendita)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TXT_QuantitaRicevuta)
        Me.Controls.Add(Me.label33)
        Me.Controls.Add(Me.TXT_Data)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TXT_CodTrasportatore)
        Me.Controls.Add(Me.TXT_Trasportatore)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TXT_CodPedana)
        Me.Controls.Add(Me.TXT_Pedana)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CMD_Data)
        Me.Controls.Add(Me.CMD_ListaAnagrafiche)
        Me.Controls.Add(Me.CMD_ListaPedane)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.StatusBar1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_VenditaPedane"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestione Pedane"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton9 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton8 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton10 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CMD_ListaPedane As System.Windows.Forms.Button
    Friend WithEvents TXT_CodPedana As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CodTrasportatore As System.Windows.Forms.TextBox
    Friend WithEvents CMD_ListaAnagrafiche As System.Windows.Forms.Button
    Friend WithEvents TXT_Trasportatore As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CMD_Data As System.Windows.Forms.Button
    Friend WithEvents TXT_Data As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXT_NoteVendita As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents label33 As System.Windows.Forms.Label
    Friend WithEvents TXT_Pedana As System.Windows.Forms.TextBox
    Friend WithEvents TXT_QuantitaRicevuta As System.Windows.Forms.TextBox
    Friend WithEvents TXT_QuantitaData As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TXT_Prezzo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXT_Scadenza As System.Windows.Forms.TextBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
