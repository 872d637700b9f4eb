Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If nameCult <> "it-IT" Then
            Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(nameCult)
            Traduci()
        End If
    End Sub

#Region "Tasti"

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim Pulsante As ToolBarButton = Nothing
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down
                SendKeys.Send("{TAB}")
            Case Keys.F2
                Nuovo()
            Case Keys.F3
                Pulsante = ToolBarButton1
            Case Keys.F4
                Pulsante = ToolBarButton2
            Case Keys.F7
                Pulsante = ToolBarButton8
            Case Keys.F8
                Cancella()
        End Select
        ' il tasto vale quanto il pulsante: niente se il pulsante e' spento
        If Not Pulsante Is Nothing AndAlso Pulsante.Enabled Then ToolBar1_ButtonClick(ToolBar1, New ToolBarButtonClickEventArgs(Pulsante))
    End Sub

    Private Sub Form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Select Case Asc(e.KeyChar)
            Case Keys.Enter
                SendKeys.Send("{TAB}")
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

#End Region

#Region "Scelta e modifica di piu' articoli"

    ''' <summary>
    ''' Scheda 2: gli articoli che rispondono ai campi della ricerca, da spuntare. Scheda 3: gli
    ''' articoli spuntati, a cui Salva applica i valori della scheda.
    ''' </summary>
    Private Sub TabControl2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedIndexChanged
        Static Precedente As String = "1"
        Select Case TabControl2.SelectedTab.Tag
            Case "2"
                ' la lista si rifa' solo venendo dalla ricerca, cosi' le spunte restano
                If Precedente = "1" Then
                    ObjArticoli = New CLS_RicercaModArticoli(True)
                    ImpostaVariabiliOggetto()
                    ObjArticoli.CaricaListaArticoli(LST_SceltaArticolo)
                    ObjArticoli.ChiudiCOnnessione()
                    ObjArticoli = Nothing
                End If
            Case "3"
                LST_ModificaArticolo.Items.Clear()
                For Each Voce As ListViewItem In LST_SceltaArticolo.CheckedItems
                    LST_ModificaArticolo.Items.Add(Voce.SubItems(1).Text).SubItems.Add(Voce.Text)
                Next
        End Select
        Precedente = TabControl2.SelectedTab.Tag
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        For Each Voce As ListViewItem In LST_SceltaArticolo.Items
            Voce.Checked = True
        Next
    End Sub

    Private Sub CMD_Deseleziona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Deseleziona.Click
        For Each Voce As ListViewItem In LST_SceltaArticolo.Items
            Voce.Checked = False
        Next
    End Sub

#End Region

#Region "Controlli dei campi"

    Private Sub TXT_Numero_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_PrezzoAcquisto.TextChanged, TXT_PrezzoVendita.TextChanged, TXT_RicaricoBase.TextChanged
        Dim Casella As TextBox = sender
        If Casella.Text = "" Or IsNumeric(Casella.Text) Then Exit Sub
        MsgBox(My.Resources._FRM_Articoli.AttenzioneinserirevaloreNumerico, MsgBoxStyle.Critical, My.Resources._FRM_RicercaModificaArticoli.Articoli)
        Casella.Focus()
        Casella.SelectAll()
    End Sub

    Private Sub TXT_Data_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_DataScadenza.TextChanged, TXT_DataUltimaModifica.TextChanged
        Dim Casella As TextBox = sender
        ' la data si controlla quando e' scritta per intero (gg/mm/aaaa)
        If Len(Casella.Text) < 10 OrElse IsDate(Casella.Text) Then Exit Sub
        MsgBox(IIf(Casella Is TXT_DataScadenza, My.Resources._FRM_Articoli.AttenzioneinserireunadatavalidaperDataScadenza, My.Resources._FRM_Articoli.AttenzioneinserireunadatavalidaperDataUltimaModifica), MsgBoxStyle.Critical, My.Resources._FRM_RicercaModificaArticoli.Articoli)
        Casella.Focus()
        Casella.SelectAll()
    End Sub

    Private Sub TXT_Descrizione_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Descrizione.TextChanged
        StatusBarPanel1.Text = TXT_Descrizione.Text
    End Sub

    ' il codice nascosto si imposta solo dalla lista: svuotata la descrizione si svuota anche lui
    Private Sub TXT_Nome_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_CategoriaMerceologica.TextChanged, TXT_SottoCategoria.TextChanged, TXT_Magazzino.TextChanged, TXT_PosizMagazzino.TextChanged, TXT_VarCategorie.TextChanged, TXT_VarSottoCategorie.TextChanged, TXT_VarRaggStatistico.TextChanged
        Dim Nomi() As TextBox = {TXT_CategoriaMerceologica, TXT_SottoCategoria, TXT_Magazzino, TXT_PosizMagazzino, TXT_VarCategorie, TXT_VarSottoCategorie, TXT_VarRaggStatistico}
        Dim Codici() As TextBox = {txt_CodCategoriameceologica, TXT_CodSottoCategoria, TXT_CodMagazzino, TXT_CodPosizMagazzino, TXT_VarCodCategorie, TXT_VarCodSottoCat, TXT_VarCodRagStat}
        If sender.Text = "" Then Codici(Array.IndexOf(Nomi, sender)).Text = ""
    End Sub

#End Region

#Region "Liste di scelta"

    Private Sub CMD_ListaMagazzini_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaMagazzini.Click
        Dim ObjMagazzino As New CLS_Magazzino(True)
        Dim FrmLista As New FRM_Lista
        ObjMagazzino.CaricalistaMagazzino(FrmLista.ListView1, FrmLista, "")
        ObjMagazzino.ChiudiConnessione()
        FRM_Articoli.Scegli(FrmLista, TXT_Magazzino, TXT_CodMagazzino)
    End Sub

    Private Sub CMDPosizioneMagazzino_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMDPosizioneMagazzino.Click, Cmd_cercaXraggStat.Click
        Dim ObjPosizione As New CLS_PosizioneMagazzino(True)
        Dim FrmLista As New FRM_Lista
        ObjPosizione.CaricaListaPosizioniMagazzino(FrmLista.ListView1, FrmLista, "")
        ObjPosizione.ChiudiConnessione()
        If sender Is CMDPosizioneMagazzino Then FRM_Articoli.Scegli(FrmLista, TXT_PosizMagazzino, TXT_CodPosizMagazzino) Else FRM_Articoli.Scegli(FrmLista, TXT_VarRaggStatistico, TXT_VarCodRagStat)
    End Sub

    Private Sub CMD_CategoriaMerceologica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_CategoriaMerceologica.Click, Cmd_cercaXCategorie.Click
        Dim ObjCategoria As New CLS_Categoriamerceologica
        Dim FrmLista As New FRM_Lista
        ObjCategoria.CaricaListaCategoriaMerceologica(FrmLista.ListView1, FrmLista, "")
        ObjCategoria.ChiudiConnessione()
        If sender Is CMD_CategoriaMerceologica Then FRM_Articoli.Scegli(FrmLista, TXT_CategoriaMerceologica, txt_CodCategoriameceologica) Else FRM_Articoli.Scegli(FrmLista, TXT_VarCategorie, TXT_VarCodCategorie)
    End Sub

    Private Sub CMD_SottoCategoria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_SottoCategoria.Click, Cmd_cercaXSottoCateg.Click
        Dim ObjSottoCategoria As New CLS_SottoCategoriaMerceologica(True)
        Dim FrmLista As New FRM_Lista
        ObjSottoCategoria.CaricaListaSottoCategoriaMerceologica(FrmLista.ListView1, FrmLista, "")
        ObjSottoCategoria.ChiudiConnessione()
        If sender Is CMD_SottoCategoria Then FRM_Articoli.Scegli(FrmLista, TXT_SottoCategoria, TXT_CodSottoCategoria) Else FRM_Articoli.Scegli(FrmLista, TXT_VarSottoCategorie, TXT_VarCodSottoCat)
    End Sub

    Private Sub CMDDataScadenza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMDDataScadenza.Click
        FRM_Articoli.ScegliData(TXT_DataScadenza)
    End Sub

    Private Sub CMD_DataInserimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DataInserimento.Click
        FRM_Articoli.ScegliData(TXT_DataInserimento)
    End Sub

    Private Sub CMD_DataUltimaModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DataUltimaModifica.Click
        FRM_Articoli.ScegliData(TXT_DataUltimaModifica)
    End Sub

#End Region

#Region "Forniture"

    Private Sub ToolBar_Fornitori_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar_Fornitori.ButtonClick
        If FRM_Articoli.GestisciForniture(e.Button.Tag, TXT_codArticolo.Text, ListView1, TXT_PrezzoAcquisto.Text, TXT_Iva.Text, My.Resources._FRM_RicercaModificaArticoli.Articoli) Then CaricaFornitureArticolo()
    End Sub

#End Region

End Class
