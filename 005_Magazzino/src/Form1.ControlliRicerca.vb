' Declares one label and two buttons of the form as public WithEvents fields, so event handlers
' can bind through Handles clauses.
Partial Public Class Form1

    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Cmd_cercaXraggStat As System.Windows.Forms.Button
    Public WithEvents Cmd_cercaXSottoCateg As System.Windows.Forms.Button
#End Region

End Class
