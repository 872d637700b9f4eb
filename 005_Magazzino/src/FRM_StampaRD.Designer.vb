<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_StampaRD
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.TestaDocBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS = New Stampa.DS
        Me.RigheDocumentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Anagrafica_AziendaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TestaDocTableAdapter = New Stampa.DSTableAdapters.TestaDocTableAdapter
        Me.RigheDocumentoTableAdapter = New Stampa.DSTableAdapters.RigheDocumentoTableAdapter
        Me.Anagrafica_AziendaTableAdapter = New Stampa.DSTableAdapters.Anagrafica_AziendaTableAdapter
        CType(Me.TestaDocBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RigheDocumentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Anagrafica_AziendaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DS"
        ReportDataSource1.Value = Me.TestaDocBindingSource
        ReportDataSource2.Name = "DSrighe"
        ReportDataSource2.Value = Me.RigheDocumentoBindingSource
        ReportDataSource3.Name = "DSAzienda"
        ReportDataSource3.Value = Me.Anagrafica_AziendaBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Magazzino.Fattura.rdlc"
        Me.ReportViewer1.LocalReport.ReportPath = "Fattura.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(596, 516)
        Me.ReportViewer1.TabIndex = 0
        '
        'TestaDocBindingSource
        '
        Me.TestaDocBindingSource.DataMember = "TestaDoc"
        Me.TestaDocBindingSource.DataSource = Me.DS
        '
        'DS
        '
        Me.DS.DataSetName = "DS"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RigheDocumentoBindingSource
        '
        Me.RigheDocumentoBindingSource.DataMember = "RigheDocumento"
        Me.RigheDocumentoBindingSource.DataSource = Me.DS
        '
        'Anagrafica_AziendaBindingSource
        '
        Me.Anagrafica_AziendaBindingSource.DataMember = "Anagrafica_Azienda"
        Me.Anagrafica_AziendaBindingSource.DataSource = Me.DS
        '
        'TestaDocTableAdapter
        '
        Me.TestaDocTableAdapter.ClearBeforeFill = True
        '
        'RigheDocumentoTableAdapter
        '
        Me.RigheDocumentoTableAdapter.ClearBeforeFill = True
        '
        'Anagrafica_AziendaTableAdapter
        '
        Me.Anagrafica_AziendaTableAdapter.ClearBeforeFill = True
        '
        'FRM_StampaRD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(596, 516)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "FRM_StampaRD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stampa"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TestaDocBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RigheDocumentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Anagrafica_AziendaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TestaDocBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS As Stampa.DS
    Friend WithEvents RigheDocumentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TestaDocTableAdapter As Stampa.DSTableAdapters.TestaDocTableAdapter
    Friend WithEvents RigheDocumentoTableAdapter As Stampa.DSTableAdapters.RigheDocumentoTableAdapter
    Friend WithEvents Anagrafica_AziendaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Anagrafica_AziendaTableAdapter As Stampa.DSTableAdapters.Anagrafica_AziendaTableAdapter
End Class
