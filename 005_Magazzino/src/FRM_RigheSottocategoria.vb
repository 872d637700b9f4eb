''' <summary>
''' Lets the user pick a category and maintain the list of groupings linked to it, writing each
''' change straight to storage through CLS_RigheSottoCategorie. A category is chosen in a modal
''' FRM_Lista, opened either from the browse button or from the toolbar Lista action. Its code and
''' description go into TXT_CodCat and TXT_categoria, and CaricalistaRaggruppamenti then fills
''' LST_Raggruppamenti for that code. Adding and removing a grouping both need TXT_CodCat, and each
''' updates the ListView and the stored rows in the same handler. Every data access creates a fresh
''' data object, makes its calls, calls ChiudiConnessione and sets the reference back to Nothing.
''' </summary>
Public Class FRM_RigheSottocategoria
    ''' <summary>
    ''' Reused slot for CLS_RigheSottoCategorie: each handler assigns a new instance, makes its
    ''' calls and resets it to Nothing, so it carries no state from one action to the next.
    ''' </summary>
    Dim ObjSOttocategorie As CLS_RigheSottoCategorie

    ''' <summary>
    ''' Browse button: fills a modal FRM_Lista through CLS_RigheCategorie.CaricaListaCategorie and,
    ''' on OK, switches the form to the chosen category. Unlike Lista, ChiudiConnessione here runs
    ''' only after the dialog closes and the grouping reload has finished.
    ''' </summary>
    Private Sub CMD_ListaSUperCategorie_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMD_ListaSUperCategorie.Click
        Dim objRigheCategorieInstance As New FRM_Lista
        Dim ObjRigheCategorie As New CLS_RigheCategorie
        ObjRigheCategorie.CaricaListaCategorie(objRigheCategorieInstance.ListView1)
        objRigheCategorieInstance.ShowDialog()

        If objRigheCategorieInstance.DialogResult = DialogResult.OK Then
            ' Empties the rows of the previous category so the reload starts from an empty list.
            LST_Raggruppamenti.Items.Clear()
            TXT_CodCat.Text = objRigheCategorieInstance.Codice_Selezionato
            TXT_categoria.Text = objRigheCategorieInstance.Descrizione_Selezionata


            ' Must follow the two assignments above, because the reload reads TXT_CodCat.Text;
            ' calling it earlier would load the old category's groupings.
            CaricalistaRaggruppamenti()
        End If

        ObjRigheCategorie.ChiudiConnessione()
        ObjRigheCategorie = Nothing
    End Sub

    ''' <summary>
    ''' Removes one grouping from the current category, first in storage, then in the ListView. The
    ''' stored row is identified by the item's first-column text (the grouping code) plus
    ''' TXT_CodCat; with three items selected, only SelectedItems(0) is removed.
    ''' </summary>
    Private Sub CMD_RimuoviCategoria_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMD_RimuoviCategoria.Click
        ' An empty list or no selection leaves both the list and the stored data untouched.
        If LST_Raggruppamenti.Items.Count = 0 Then
            Exit Sub
        End If
        If LST_Raggruppamenti.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        ObjSOttocategorie = New CLS_RigheSottoCategorie
        ObjSOttocategorie.RimuoviRigaRaggruppamento(LST_Raggruppamenti.SelectedItems(0).Text, TXT_CodCat.Text)
        ObjSOttocategorie.ChiudiConnessione()
        ObjSOttocategorie = Nothing

        If LST_Raggruppamenti.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        ' The ListView item is removed only after the delete call returns, so if
        ' RimuoviRigaRaggruppamento throws, the row stays visible.
        LST_Raggruppamenti.SelectedItems(0).Remove()

    End Sub

    Private Function controllo() As Boolean

        If TXT_CodCat.Text = "" Then
            MsgBox(My.Resources._FRM_RigheSottocategorie.AttenzioneselezionarelaCategoria, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Righe Raggruppamento")
            Return False
        End If

        If LST_Raggruppamenti.Items.Count = 0 Then
            MsgBox(My.Resources._FRM_RigheSottocategorie.Attenzioneinserirealmentounaraggruppamento, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Righe Raggruppamento")
            Return False
        End If

        Return True
    End Function

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Tag is an Object compared against string literals; a button whose Tag matches no case
        ' does nothing.
        Select Case e.Button.Tag
            Case "Esc"
                Close()
            Case "Aggiorna"

            Case "Cancella"

            Case "Nuovo"
                Nuovo()
            Case "Lista"
                Lista()
            Case "Wizard"
                Wizard()


        End Select
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then hands the automatic pairing of categories and groupings entirely
    ''' to CLS_RigheSottoCategorie.Wizard; answering No returns before any data object is created.
    ''' </summary>
    Private Sub Wizard()
        Dim i As Integer
        i = MsgBox(My.Resources._FRM_RigheSottocategorie.Eseguirelinserimentoautomaticodellecombinazionicategorieeraggruppamenti, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Wizard")
        If i = MsgBoxResult.No Then Exit Sub

        ObjSOttocategorie = New CLS_RigheSottoCategorie
        ObjSOttocategorie.Wizard()
        ObjSOttocategorie.ChiudiConnessione()
        ObjSOttocategorie = Nothing

        MsgBox(My.Resources._FRM_RigheSottocategorie.Inserimentoeffettuato, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Wizard")

    End Sub
    ''' <summary>
    ''' Toolbar Lista: works like the browse button, but the dialog is filled by
    ''' CaricaListaCategConRaggr and the category object is closed before the dialog opens, since
    ''' nothing else is read from it afterward.
    ''' </summary>
    Private Sub Lista()
        Dim objRigheCategorieInstance As New FRM_Lista
        Dim ObjRigheCategorie As New CLS_RigheCategorie
        ObjRigheCategorie.CaricaListaCategConRaggr(objRigheCategorieInstance.ListView1)
        ObjRigheCategorie.ChiudiConnessione()
        ObjRigheCategorie = Nothing


        objRigheCategorieInstance.ShowDialog()

        If objRigheCategorieInstance.DialogResult = DialogResult.OK Then
            TXT_CodCat.Text = objRigheCategorieInstance.Codice_Selezionato
            TXT_categoria.Text = objRigheCategorieInstance.Descrizione_Selezionata
            CaricalistaRaggruppamenti()
        End If
        Exit Sub


    End Sub
    ''' <summary>
    ''' Fills LST_Raggruppamenti from storage for whatever code TXT_CodCat holds at call time, so
    ''' callers set the code first.
    ''' </summary>
    Private Sub CaricalistaRaggruppamenti()
        ObjSOttocategorie = New CLS_RigheSottoCategorie
        ObjSOttocategorie.CaricaListaRigaRaggruppamenti(LST_Raggruppamenti, TXT_CodCat.Text)
        ObjSOttocategorie.ChiudiConnessione()
        ObjSOttocategorie = Nothing
    End Sub

    ''' <summary>
    ''' Resets the form to no category by clearing the grouping rows and both text boxes; the add
    ''' button then refuses to run until a category is picked again.
    ''' </summary>
    Private Sub Nuovo()
        Call Pulisci()
    End Sub

    Private Sub Pulisci()
        LST_Raggruppamenti.Items.Clear()
        TXT_categoria.Text = ""
        TXT_CodCat.Text = ""

    End Sub

    Private Sub CMD_CalcolaCOdice_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Links one more grouping to the current category. A category code is required because both
    ''' the dialog fill and the insert are keyed on it.
    ''' </summary>
    Private Sub CMD_AggiungiRaggruppamento_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMD_AggiungiRaggruppamento.Click
        If TXT_CodCat.Text = "" Then
            MsgBox(My.Resources._FRM_RigheSottocategorie.Attenzionesalvarelerigheaggiungerelacategoria, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Supercategorie")
            Exit Sub
        End If

        Dim objRigheCategorieInstance As New FRM_Lista
        ObjSOttocategorie = New CLS_RigheSottoCategorie
        ' The dialog list is built for the current category code, and the data object is released
        ' before ShowDialog, so none is held while the user chooses.
        ObjSOttocategorie.CaricaListRaggruppamentiMancantiACategoria(objRigheCategorieInstance.ListView1, TXT_CodCat.Text)
        ObjSOttocategorie.ChiudiConnessione()
        ObjSOttocategorie = Nothing
        objRigheCategorieInstance.ShowDialog()


        If objRigheCategorieInstance.DialogResult = DialogResult.OK Then
            ' The new row gets the code as its text and the description as its second column;
            ' Items.Count - 1 addresses the row just appended, e.g. with 4 rows already present
            ' the new one has index 5 - 1 = 4.
            LST_Raggruppamenti.Items.Add(objRigheCategorieInstance.Codice_Selezionato)
            LST_Raggruppamenti.Items(LST_Raggruppamenti.Items.Count - 1).SubItems.Add(objRigheCategorieInstance.Descrizione_Selezionata)

            ' The row is shown before the insert runs; the stored row pairs TXT_CodCat with the
            ' chosen grouping code.
            ObjSOttocategorie = New CLS_RigheSottoCategorie
            ObjSOttocategorie.InserisciRIgaRaggruppamento(TXT_CodCat.Text, objRigheCategorieInstance.Codice_Selezionato)
            ObjSOttocategorie.ChiudiConnessione()
            ObjSOttocategorie = Nothing


        End If



    End Sub

    ''' <summary>
    ''' Only a culture other than it-IT triggers translation; for it-IT the designer texts stay as
    ''' they are.
    ''' </summary>
    Private Sub FRM_RigheRaggruppamento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If nameCult <> "it-IT" Then
            Dim clsMy As New System.Globalization.CultureInfo(nameCult)
            ' Must run before Traduci: My.Resources lookups fall back to the current UI culture
            ' when their own Culture is unset, so the captions come out in the chosen language.
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Call Traduci()

        End If
    End Sub

    Private Sub LST_Raggruppamenti_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LST_Raggruppamenti.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Re-reads fonts, captions, tooltips and help strings from the _FRM_RigheSottocategorie
    ''' resources for the controls, the toolbar buttons and the window title; even the font family
    ''' name comes from the resources, always at 9 points regular.
    ''' </summary>
    Private Sub Traduci()
        CMD_RimuoviCategoria.Font = New System.Drawing.Font(My.Resources._FRM_RigheSottocategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(CMD_RimuoviCategoria, My.Resources._FRM_RigheSottocategorie.RimuoveilRaggruppamentoselezionato)
        CMD_RimuoviCategoria.Text = My.Resources._FRM_RigheSottocategorie.Canc
        CMD_AggiungiRaggruppamento.Font = New System.Drawing.Font(My.Resources._FRM_RigheSottocategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(CMD_AggiungiRaggruppamento, My.Resources._FRM_RigheSottocategorie.ConsentediaggiungereunRaggruppamentoaquestacategoriairaggruppamentievi)
        CMD_AggiungiRaggruppamento.Text = My.Resources._FRM_RigheSottocategorie.Ins
        TXT_CodCat.Font = New System.Drawing.Font(My.Resources._FRM_RigheSottocategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TXT_categoria.Font = New System.Drawing.Font(My.Resources._FRM_RigheSottocategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(TXT_categoria, My.Resources._FRM_RigheSottocategorie.DescrizionedellaCategoria)
        CMD_ListaSUperCategorie.Font = New System.Drawing.Font(My.Resources._FRM_RigheSottocategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(CMD_ListaSUperCategorie, My.Resources._FRM_RigheSottocategorie.ListaCategorienonancoraassegnate)
        CMD_ListaSUperCategorie.Text = My.Resources._FRM_RigheSottocategorie.PointPointPoint
        Label1.Font = New System.Drawing.Font(My.Resources._FRM_RigheSottocategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Text = My.Resources._FRM_RigheSottocategorie.Categoria
        LST_Raggruppamenti.Font = New System.Drawing.Font(My.Resources._FRM_RigheSottocategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(LST_Raggruppamenti, My.Resources._FRM_RigheSottocategorie.ListadeiraggruppamentiinerentiaquestaCategoria)
        ColumnHeader1.Text = My.Resources._FRM_RigheSottocategorie.Codice
        ColumnHeader2.Text = My.Resources._FRM_RigheSottocategorie.SottoCategoria
        ToolBarButton5.Text = My.Resources._FRM_RigheSottocategorie.Nuovo
        ToolBarButton1.Text = My.Resources._FRM_RigheSottocategorie.Aggiorna
        ToolBarButton6.Text = My.Resources._FRM_RigheSottocategorie.Lista
        ToolBarButton6.ToolTipText = My.Resources._FRM_RigheSottocategorie.ListaCategorieconraggruppamentiassegnati
        ToolBarButton3.Text = My.Resources._FRM_RigheSottocategorie.Cancella
        ToolBarButton7.Text = My.Resources._FRM_RigheSottocategorie.Wizard
        ToolBarButton4.Text = My.Resources._FRM_RigheSottocategorie.Esc
        Label2.Font = New System.Drawing.Font(My.Resources._FRM_RigheSottocategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Text = My.Resources._FRM_RigheSottocategorie.ElencoRaggruppamentidellaCategoria

        Me.Text = My.Resources._FRM_RigheSottocategorie.RigheRaggruppamento
    End Sub
End Class
