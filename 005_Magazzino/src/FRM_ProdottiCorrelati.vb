' Edits the list of products related to one main article. Lista picks the main article, fills its
' code and description boxes and loads its related products into LST_Articoli. Aggiungi and
' Rimuovi then add or delete single links, and Cancella deletes them all. Each database action
' opens the shared Con through Connect, builds a fresh CLS_ProdottiCorrelati on it and closes Con
' afterwards. Adding and deleting need TXT_Rcodarticolo, so Lista must run first.
Imports System.Data.OleDb
Imports System.Globalization
Imports System.Threading
Public Class FRM_ProdottiCorrelati
    Private ObjProdCorr As CLS_ProdottiCorrelati
    ''' <summary>
    ''' One connection shared by every action. Connect sets ConnectionString on each call, and
    ''' ADO.NET refuses that while the connection is open, so each path that opens Con must close it
    ''' before the next action.
    ''' </summary>
    Dim Con As New OleDbConnection
    Private Function Connect() As Boolean
        Try
            Con.ConnectionString = strConn
            Con.Open()
            Return True
        Catch ex As Exception
            MsgBox(My.Resources._FRM_ProdottiCorrelati.Errorenellaconnessionealserver)
            Return False
        End Try
    End Function

    Private Sub FRM_Supercategorie_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Italian is the default text, so translation runs only for other cultures.
        If nameCult <> "it-IT" Then
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
            Traduci()
        End If
    End Sub
    Private Sub ValorizzaVariabiliOggetto()
        With ObjProdCorr
            .CodProdottoCorrelato = TXT_DescArticolo.Text
        End With
    End Sub
    Private Sub CMD_AggiungiCategoria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Aggiungi.Click
        ' An empty code means no main article has been loaded through Lista yet.
        If TXT_Rcodarticolo.Text = "" Then
            MsgBox(My.Resources._FRM_ProdottiCorrelati.Attenzionesalvarelasupercategoriaperaggiungeredellecategorie, MsgBoxStyle.Critical, "Supercategorie")
            Exit Sub
        End If
        If Connect() = False Then Exit Sub
        ' The Finally closes Con even if the dialog or the insert throws, so the next Connect can
        ' reset the connection string.
        Try
        Dim frm As New FRM_Lista
        ObjProdCorr = New CLS_ProdottiCorrelati(Con)
        ObjProdCorr.CaricaListaArticoli(frm.ListView1, TXT_Rcodarticolo.Text)
        frm.ShowDialog()
        ' A row is added and saved only when a code was chosen and the dialog returned OK. The
        ' code becomes the first column and the description a subitem.
        If frm.Codice_Selezionato <> "" Then
            If frm.DialogResult = Windows.Forms.DialogResult.OK Then
                Me.LST_Articoli.Items.Add(frm.Codice_Selezionato)
                Me.LST_Articoli.Items(LST_Articoli.Items.Count - 1).SubItems.Add(frm.Descrizione_Selezionata)

                ObjProdCorr.CodProdottoCorrelato = frm.Codice_Selezionato
                ObjProdCorr.Rcodarticolo = TXT_Rcodarticolo.Text
                ObjProdCorr.Inserisci()
            End If
        End If
        ObjProdCorr = Nothing

        Finally
            Con.Close()
        End Try
    End Sub

    Private Sub CMD_RimuoviCategoria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Rimuovi.Click


        ' Nothing happens unless a row is selected.
        If LST_Articoli.SelectedItems.Count = 0 Then Exit Sub
        If LST_Articoli.Items.Count = 0 Then Exit Sub
        If Connect() = False Then Exit Sub

        ObjProdCorr = New CLS_ProdottiCorrelati(Con)
        ' Deletes the link identified by the main code and the first column of the selected row.
        ' The row leaves the view only after this call returns.
        ObjProdCorr.Cancella(TXT_Rcodarticolo.Text, LST_Articoli.SelectedItems(0).Text)
        ObjProdCorr = Nothing
        Con.Close()
        If LST_Articoli.SelectedItems.Count = 0 Then Exit Sub
        LST_Articoli.SelectedItems(0).Remove()

    End Sub
    Private Function controllo() As Boolean
        If Me.TXT_DescArticolo.Text = "" Then
            MsgBox(My.Resources._FRM_ProdottiCorrelati.Attenzioneselezionareunarticolo, MsgBoxStyle.Critical, "Prodotti Correlati1")
            Return False
        End If
        Return True
    End Function
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case e.Button.Tag

            Case "Esc"
                Me.Close()
            Case "Cancella"
                Cancella()
            Case "Nuovo"
                Nuovo()

            Case "Lista"
                Lista()
        End Select
    End Sub
    Private Sub Lista()
        Dim frm As New FRM_ListaArticoli
        Dim objArticolo As New CLS_Articoli
        ' CLS_Articoli fills the picker on its own connection and closes it before the dialog
        ' opens.
        objArticolo.CaricaListaArticoli(frm.ListView1, frm, "")
        objArticolo.ChiudiCOnnessione()
        objArticolo = Nothing
        frm.ShowDialog()
        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            ' If the connection fails here, the boxes keep the previous article.
            If Connect() = False Then Exit Sub
            TXT_Rcodarticolo.Text = frm.Codice_Selezionato
            TXT_DescArticolo.Text = frm.Descrizione_Selezionata
            ObjProdCorr = New CLS_ProdottiCorrelati(Con)
            ObjProdCorr.Rcodarticolo = TXT_Rcodarticolo.Text
            ObjProdCorr.CaricaListaProdottiCorrelati(LST_Articoli)
            ObjProdCorr = Nothing
            Con.Close()
        End If

    End Sub
    Private Sub Nuovo()
        Pulisci()
    End Sub
    Private Sub Cancella()
        If TXT_Rcodarticolo.Text = "" Then Exit Sub

        If MsgBox(My.Resources._FRM_ProdottiCorrelati.Cancellaretuttigliarticolicorrelatiassociatiallarticoloselezionato, MsgBoxStyle.Information Or MsgBoxStyle.YesNo, "Prodotti Correlati") = MsgBoxResult.No Then Exit Sub

        If Connect() = False Then Exit Sub

        ObjProdCorr = New CLS_ProdottiCorrelati(Con)
        ' Runs with 0 as the related code, after the user has confirmed deleting all related
        ' articles of this one.
        ObjProdCorr.Cancella(TXT_Rcodarticolo.Text, 0)
        ObjProdCorr = Nothing
        Con.Close()
        MsgBox(My.Resources._FRM_ProdottiCorrelati.Cancellazioneeffettuataconsucesso, MsgBoxStyle.Information, "Supercategorie")
        Pulisci()
    End Sub
    ''' <summary>
    ''' Emptying TXT_Rcodarticolo makes Aggiungi and Cancella refuse to act until Lista loads an
    ''' article again.
    ''' </summary>
    Private Sub Pulisci()

        LST_Articoli.Items.Clear()
        TXT_DescArticolo.Text = ""
        TXT_Rcodarticolo.Text = ""
    End Sub
    ''' <summary>
    ''' Called after the UI culture is set, so each resource resolves in that culture. The Salva
    ''' caption comes from the FRM_Supercategorie resources.
    ''' </summary>
    Private Sub Traduci()
        LBL_Descrizione.Text = My.Resources._FRM_ProdottiCorrelati.Descrizione
        Label4.Text = My.Resources._FRM_ProdottiCorrelati.ElencoArticoliCorrelati
        ToolBarButton5.Text = My.Resources._FRM_ProdottiCorrelati.Nuovo
        ToolBarButton1.Text = My.Resources._FRM_Supercategorie.Salva
        ToolBarButton6.Text = My.Resources._FRM_ProdottiCorrelati.Lista
        ToolBarButton3.Text = My.Resources._FRM_ProdottiCorrelati.Cancella
        ToolBarButton4.Text = My.Resources._FRM_ProdottiCorrelati.Esc
    End Sub
End Class
