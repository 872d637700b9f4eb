' Declares a Windows Forms window as a Form subclass, with its control fields, two private object
' references, construction and disposal. The constructor passes all control setup to
' InitializeComponent, so the Friend WithEvents fields below stay Nothing until that call has run.
' Each control sits in a WithEvents field, so event handlers can be bound to it with Handles
' clauses, and they are moved to the new control whenever the field is reassigned. Disposal frees
' the components container only on an explicit Dispose, then always calls the base Form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for non-control components. It can stay Nothing, so Dispose checks it before use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Both object references start as Nothing. Code that reads either one must assign it first, or
    ''' a member access throws NullReferenceException.
    ''' </summary>
    Private ObjArticoli As CLS_RicercaModArticoli
    Private ObjArticoliNero As CLS_RicercaModArticoliNero

    ''' <summary>
    ''' InitializeComponent has to run before any control field is read. Until it does, every
    ''' WithEvents field below is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' disposing is True when Dispose() is called explicitly and False when the finalizer calls it.
    ''' Managed objects such as components are only touched in the True case, because during
    ''' finalization they may already have been collected.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' The container can be Nothing when no component was added to it, so calling Dispose
            ' on it without this check would throw.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whichever way disposing goes, so the Form still releases its window
        ' handle and child controls.
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' Friend makes these controls reachable from any code in the same assembly, not only from this
    ''' class.
    ''' </summary>
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton8 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton9 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton11 As System.Windows.Forms.ToolBarButton
    Friend WithEvents TXT_Descrizione As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CodiceBarre As System.Windows.Forms.TextBox
    Friend WithEvents TXT_UnitaMisura As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CategoriaMerceologica As System.Windows.Forms.TextBox
    Friend WithEvents TXT_SottoCategoria As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Note As System.Windows.Forms.TextBox
    Friend WithEvents TXT_PrezzoVendita As System.Windows.Forms.TextBox
    Friend WithEvents TXT_PrezzoAcquisto As System.Windows.Forms.TextBox
    Friend WithEvents TXT_RicaricoBase As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TXT_peso As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Capienza As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Iva As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TXT_Giacenza As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TXT_ScortaMinima As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Reassigning a WithEvents field such as this ListView removes its Handles-bound handlers from
    ''' the old instance and attaches them to the new one. Setting it to Nothing just unbinds them.
    ''' </summary>
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents TXT_codArticolo As System.Windows.Forms.TextBox
    Friend WithEvents txt_CodCategoriameceologica As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CodSottoCategoria As System.Windows.Forms.TextBox
    Friend WithEvents TXT_PosizMagazzino As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TXT_CodPosizMagazzino As System.Windows.Forms.TextBox
    Friend WithEvents TXT_DataScadenza As System.Windows.Forms.TextBox
    Friend WithEvents TXT_DataInserimento As System.Windows.Forms.TextBox
    Friend WithEvents TXT_DataUltimaModifica As System.Windows.Forms.TextBox
    Friend WithEvents CMDPosizioneMagazzino As System.Windows.Forms.Button
    Friend WithEvents CMDDataScadenza As System.Windows.Forms.Button
    Friend WithEvents CMD_SottoCategoria As System.Windows.Forms.Button
    Friend WithEvents CMD_CategoriaMerceologica As System.Windows.Forms.Button
    Friend WithEvents CMD_UnitaMisura As System.Windows.Forms.Button
    Friend WithEvents CMD_Iva As System.Windows.Forms.Button
    Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton12 As System.Windows.Forms.ToolBarButton
    Friend WithEvents CMD_DataInserimento As System.Windows.Forms.Button
    Friend WithEvents CMD_DataUltimaModifica As System.Windows.Forms.Button
    Friend WithEvents ToolBar_Fornitori As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton13 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents CMD_ListaMagazzini As System.Windows.Forms.Button
    Friend WithEvents TXT_CodMagazzino As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Magazzino As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TXT_CodiceArticolo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A second tab control, separate from TabControl1. Its pages are TabPage4, TabPage6 and
    ''' TabPage7, while TabControl1 goes with TabPage1, 2, 3 and 5, judging by the order of the
    ''' declarations.
    ''' </summary>
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Column headers only take effect when they are added to a ListView's Columns collection.
    ''' Declaring them here adds nothing to any list.
    ''' </summary>
    Friend WithEvents CodArticolo As System.Windows.Forms.ColumnHeader
    Friend WithEvents Articolo As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' Two separate list views. Code that moves items between them has to remove an item from one
    ''' before adding it to the other, because a ListViewItem can belong to only one ListView at a
    ''' time.
    ''' </summary>
    Friend WithEvents LST_SceltaArticolo As System.Windows.Forms.ListView
    Friend WithEvents LST_ModificaArticolo As System.Windows.Forms.ListView
    Friend WithEvents CMD_Deseleziona As System.Windows.Forms.Button
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' These TXT_Var fields are plain text boxes, so their contents are strings. Any arithmetic on
    ''' them first needs a numeric parse that handles empty or non-numeric input.
    ''' </summary>
    Friend WithEvents TXT_VarRIcaricoBase As System.Windows.Forms.TextBox
    Friend WithEvents TXT_VarScortaMinima As System.Windows.Forms.TextBox
    Friend WithEvents TXT_VarGiacenza As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Cancella As System.Windows.Forms.Button
    ''' <summary>
    ''' The last control field. Like every field above it, it is Nothing until InitializeComponent
    ''' assigns it.
    ''' </summary>
    Friend WithEvents TXT_VarPrezzo As System.Windows.Forms.TextBox
End Class
