' Adds one button, three labels and six text boxes to Form1 as public WithEvents fields, so
' handlers elsewhere in the partial class can attach with Handles clauses; the text boxes are
' named in pairs, a code box beside each plain one.
Imports MySql.Data.MySqlClient
Imports MySql.Data



Partial Public Class Form1

    Inherits System.Windows.Forms.Form


#Region " Codice generato da Progettazione Windows Form "

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new button here re-attaches any Handles-bound
    ''' handlers to it.
    ''' </summary>
    Public WithEvents Cmd_cercaXCategorie As System.Windows.Forms.Button
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents LBL_SottoCategorie As System.Windows.Forms.Label
    Public WithEvents LBL_Categorie As System.Windows.Forms.Label
    Public WithEvents TXT_VarRaggStatistico As System.Windows.Forms.TextBox
    Public WithEvents TXT_VarSottoCategorie As System.Windows.Forms.TextBox
    Public WithEvents TXT_VarCategorie As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These code boxes match, in order, the three text boxes above.
    ''' </summary>
    Public WithEvents TXT_VarCodRagStat As System.Windows.Forms.TextBox
    Public WithEvents TXT_VarCodSottoCat As System.Windows.Forms.TextBox
    Public WithEvents TXT_VarCodCategorie As System.Windows.Forms.TextBox

#End Region

End Class
