Partial Class FRM_Fattura
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents LBL_Messaggio As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TXT_ScorporoIva3 As System.Windows.Forms.TextBox
    Friend WithEvents TXT_ScorporoIva1 As System.Windows.Forms.TextBox
    Friend WithEvents TXT_ScorporoIva2 As System.Windows.Forms.TextBox
    Friend WithEvents LBL_ScorporoIva1 As System.Windows.Forms.Label
    Friend WithEvents LBL_ScorporoIva3 As System.Windows.Forms.Label
    Friend WithEvents LBL_ScorporoIva2 As System.Windows.Forms.Label
    Friend WithEvents TXT_Iva1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TXT_TotImporto As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DG_Seleziona As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DG_CodRIgaDOcumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_RCodarticolo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Codarticolo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Descrizione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Tipologia As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DG_UnitaMisura As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Quantita As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Prezzo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Sconto1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Sconto2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Iva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Imponibile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Importo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents DG_ScontoUno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_ScontoDue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents TBL_Stampa As System.Windows.Forms.ToolBarButton
    Friend WithEvents TBL_Salva As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents TimerMessaggio As System.Windows.Forms.Timer
End Class
