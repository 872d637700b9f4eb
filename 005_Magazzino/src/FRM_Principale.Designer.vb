<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Principale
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.COL_Voce = New System.Windows.Forms.ColumnHeader
        Me.COL_Descrizione = New System.Windows.Forms.ColumnHeader
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.LBL_Database = New System.Windows.Forms.ToolStripStatusLabel
        Me.LBL_Versione = New System.Windows.Forms.ToolStripStatusLabel
        Me.LBL_Avvii = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(200, 428)
        Me.TreeView1.TabIndex = 0
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.COL_Voce, Me.COL_Descrizione})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.TabIndex = 1
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'COL_Voce
        '
        Me.COL_Voce.Width = 200
        '
        'COL_Descrizione
        '
        Me.COL_Descrizione.Width = 560
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LBL_Database, Me.LBL_Versione, Me.LBL_Avvii})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.TabIndex = 2
        '
        'LBL_Database
        '
        Me.LBL_Database.Name = "LBL_Database"
        Me.LBL_Database.Spring = True
        Me.LBL_Database.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_Versione
        '
        Me.LBL_Versione.Name = "LBL_Versione"
        '
        'LBL_Avvii
        '
        Me.LBL_Avvii.Name = "LBL_Avvii"
        '
        'FRM_Principale
        '
        Me.ClientSize = New System.Drawing.Size(980, 450)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "FRM_Principale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestione magazzino"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents COL_Voce As System.Windows.Forms.ColumnHeader
    Friend WithEvents COL_Descrizione As System.Windows.Forms.ColumnHeader
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents LBL_Database As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LBL_Versione As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LBL_Avvii As System.Windows.Forms.ToolStripStatusLabel
End Class
