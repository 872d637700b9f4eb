<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_OpenFileDialogImg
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
    'Può essere modificata esclusivamente in Progettazione Windows Form.  
    'Non modificarla all'interno dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_OpenFileDialogImg))
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Immaginefdf = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.IMG_ImmagineAnteprima = New System.Windows.Forms.PictureBox()
        Me.TXT_Immagine = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FolderViewer1 = New VbPowerPack.FolderViewer()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton()
        Me.CBB_OpzioniImmagine = New System.Windows.Forms.ComboBox()
        CType(Me.IMG_ImmagineAnteprima, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(228, 365)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(239, 21)
        Me.ComboBox1.TabIndex = 157
        Me.ComboBox1.Text = "jpeg jpg bmp gif png"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Immaginefdf})
        Me.ListView1.LargeImageList = Me.ImageList2
        Me.ListView1.Location = New System.Drawing.Point(188, 48)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(273, 250)
        Me.ListView1.SmallImageList = Me.ImageList2
        Me.ListView1.TabIndex = 156
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Immaginefdf
        '
        Me.Immaginefdf.Text = "Immagine"
        Me.Immaginefdf.Width = 232
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "folder.JPG")
        '
        'IMG_ImmagineAnteprima
        '
        Me.IMG_ImmagineAnteprima.ErrorImage = Nothing
        Me.IMG_ImmagineAnteprima.Location = New System.Drawing.Point(467, 70)
        Me.IMG_ImmagineAnteprima.Name = "IMG_ImmagineAnteprima"
        Me.IMG_ImmagineAnteprima.Size = New System.Drawing.Size(181, 244)
        Me.IMG_ImmagineAnteprima.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.IMG_ImmagineAnteprima.TabIndex = 155
        Me.IMG_ImmagineAnteprima.TabStop = False
        '
        'TXT_Immagine
        '
        Me.TXT_Immagine.ForeColor = System.Drawing.Color.Navy
        Me.TXT_Immagine.Location = New System.Drawing.Point(228, 329)
        Me.TXT_Immagine.MaxLength = 50
        Me.TXT_Immagine.Name = "TXT_Immagine"
        Me.TXT_Immagine.Size = New System.Drawing.Size(372, 20)
        Me.TXT_Immagine.TabIndex = 153
        Me.TXT_Immagine.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(185, 336)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 154
        Me.Label2.Text = "File"
        '
        'FolderViewer1
        '
        Me.FolderViewer1.HideSelection = False
        Me.FolderViewer1.HotTracking = True
        Me.FolderViewer1.ImageIndex = 0
        Me.FolderViewer1.Indent = 0
        Me.FolderViewer1.ItemHeight = 16
        Me.FolderViewer1.Location = New System.Drawing.Point(0, 48)
        Me.FolderViewer1.Name = "FolderViewer1"
        Me.FolderViewer1.RootPath = "c:\"
        Me.FolderViewer1.SelectedImageIndex = 0
        Me.FolderViewer1.ShowRootLines = False
        Me.FolderViewer1.Size = New System.Drawing.Size(179, 377)
        Me.FolderViewer1.TabIndex = 152
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "shell32_dll_249.ico")
        Me.ImageList1.Images.SetKeyName(1, "shell32_dll_165.ico")
        Me.ImageList1.Images.SetKeyName(2, "shell32_dll_134.ico")
        Me.ImageList1.Images.SetKeyName(3, "shell32_dll_240.ico")
        Me.ImageList1.Images.SetKeyName(4, "shell32_dll_329.ico")
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton4, Me.ToolBarButton5, Me.ToolBarButton3})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(654, 42)
        Me.ToolBar1.TabIndex = 158
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 1
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Salva"
        Me.ToolBarButton1.Text = "Salva"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 1
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "Salva"
        Me.ToolBarButton2.Text = "Salva"
        Me.ToolBarButton2.Visible = False
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.ImageIndex = 2
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Tag = "Lista"
        Me.ToolBarButton4.Text = "Lista"
        Me.ToolBarButton4.Visible = False
        '
        'ToolBarButton5
        '
        Me.ToolBarButton5.ImageIndex = 3
        Me.ToolBarButton5.Name = "ToolBarButton5"
        Me.ToolBarButton5.Tag = "Canc"
        Me.ToolBarButton5.Text = "Canc"
        Me.ToolBarButton5.Visible = False
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 4
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Tag = "Esc"
        Me.ToolBarButton3.Text = "Esc"
        '
        'CBB_OpzioniImmagine
        '
        Me.CBB_OpzioniImmagine.FormattingEnabled = True
        Me.CBB_OpzioniImmagine.Items.AddRange(New Object() {"Zoom", "Autosize", "Center Image", "Normal", "StreChImage"})
        Me.CBB_OpzioniImmagine.Location = New System.Drawing.Point(465, 48)
        Me.CBB_OpzioniImmagine.Name = "CBB_OpzioniImmagine"
        Me.CBB_OpzioniImmagine.Size = New System.Drawing.Size(177, 21)
        Me.CBB_OpzioniImmagine.TabIndex = 159
        Me.CBB_OpzioniImmagine.Text = "Zoom"
        '
        'FRM_OpenFileDialogImg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(654, 443)
        Me.Controls.Add(Me.CBB_OpzioniImmagine)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.IMG_ImmagineAnteprima)
        Me.Controls.Add(Me.TXT_Immagine)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FolderViewer1)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_OpenFileDialogImg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OpenFileDialogImg"
        CType(Me.IMG_ImmagineAnteprima, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Immaginefdf As System.Windows.Forms.ColumnHeader
    Friend WithEvents IMG_ImmagineAnteprima As System.Windows.Forms.PictureBox
    Friend WithEvents TXT_Immagine As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FolderViewer1 As VbPowerPack.FolderViewer
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents CBB_OpzioniImmagine As System.Windows.Forms.ComboBox
End Class
