<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Aggiornamenti
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LBL_Aggiornamento = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LBL_Aggiornamento
        '
        Me.LBL_Aggiornamento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBL_Aggiornamento.Name = "LBL_Aggiornamento"
        Me.LBL_Aggiornamento.Padding = New System.Windows.Forms.Padding(10)
        '
        'FRM_Aggiornamenti
        '
        Me.ClientSize = New System.Drawing.Size(400, 160)
        Me.Controls.Add(Me.LBL_Aggiornamento)
        Me.Name = "FRM_Aggiornamenti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aggiornamenti"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LBL_Aggiornamento As System.Windows.Forms.Label
End Class
