''' <summary>
''' Shows one test record, picked by the caller through COdDocumento and NumOrdine, and saves a
''' movement against it. On load, a culture other than it-IT sets the UI culture and runs Traduci,
''' which relabels the controls and fills the movement combo. A nonzero document code loads the
''' stored values through CLS_Prova. The picker buttons fill the visible description boxes and their
''' paired code boxes. Salva writes the chosen movement and, for Scarico, adds the paid amount to
''' the receipt total. Each database step creates its own CLS_Prova and closes its connection
''' afterwards.
''' </summary>
Public Class FRM_Prove
    Public NumOrdine As Long
    Public COdDocumento As Long
    Private ObjProve As CLS_Prova
    Private Sub FRM_Prove_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Cult As Globalization.CultureInfo
        ' The UI culture is set before Traduci so that the My.Resources lookups inside it return
        ' text for nameCult. Traduci runs only in this branch.
        If nameCult <> "it-IT" Then
            Cult = New Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Call Traduci()
        End If

        ' A zero document code leaves the fields empty for a new entry. Any other value loads the
        ' stored record.
        If COdDocumento = 0 Then
            ' Nuova Prova 
        Else
            'Apertura Prova 
            Call CaricaProvaSelezionata()

        End If

    End Sub
    Private Sub CaricaProvaSelezionata()
        ' The order matters: CercaProva fills the object's properties, and CaricaVariabiliOggetto
        ' reads them before the connection is closed and the object released.
        ObjProve = New CLS_Prova(True)
        ObjProve.CercaProva(COdDocumento, NumOrdine)
        Call CaricaVariabiliOggetto()
        ObjProve.ChiudiConnessione()
        ObjProve = Nothing
    End Sub
    Private Sub CaricaVariabiliOggetto()
        With ObjProve
            TXT_Articolo.Text = .Descrizione
            TXT_Data.Text = .Data
            TXT_Prezzo.Text = CStr(.Prezzo)
            TXT_Quantita.Text = CStr(.Quantita)
            TXT_Nominativo.Text = .Nominativo

        End With
    End Sub
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Cases match the button Tag text. Traduci keeps the Tags as "esc" and "salva" and
        ' translates only the button Text.
        Select Case e.Button.Tag
            ' The help button's Tag is set to translated resource text, so it matches neither case
            ' and the click does nothing.
            Case "esc"
                ' Leaving with esc reports OK, the same result that Salva sets.
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Case "salva"
                Call Salva()

        End Select

    End Sub
    Private Sub Salva()
        Dim Dbl_Pagato As Double
        ' An empty paid box leaves Dbl_Pagato at 0. Non-numeric text makes CDbl throw.
        If TXT_Pagato.Text <> "" Then
            Dbl_Pagato = CDbl(TXT_Pagato.Text)
        End If

        ObjProve = New CLS_Prova(True)
        ' The movement is passed as the combo's displayed text, so the stored value follows the
        ' current UI language.
        ObjProve.ModificaProva(COdDocumento, NumOrdine, CBB_Movimento.Text)

        ' Only a Scarico adds the paid amount. For example, a price of 25 is copied into
        ' TXT_Pagato by the combo handler, and, if left unchanged, 25 is added to the receipt
        ' total of COdDocumento.
        If CBB_Movimento.Text = My.Resources._FRM_Prove.Scarico Then
            ObjProve.AggiungiPagatoAtotScontrino(Dbl_Pagato, COdDocumento)
        End If
        ObjProve.ChiudiConnessione()
        ObjProve = Nothing
        ' The success message depends on Err.Number being 0. The form closes with OK in either
        ' case.
        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_Prove.SalvataggioAvvenutoconsuccesso, MsgBoxStyle.Information, "Prove")
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub CMD_ListaAnagrafiche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaAnagrafiche.Click
        Dim Objfrm As FRM_Lista
        Dim ObjAna As CLS_Anagrafiche

        Objfrm = New FRM_Lista
        ObjAna = New CLS_Anagrafiche
        ' The list is filled and the connection closed before the dialog opens, so the dialog
        ' works on rows already loaded.
        ObjAna.CaricaListaAnagrafiche(Objfrm.ListView1, Objfrm, False, False, False, False, False, False, False, False)
        ObjAna.ChiudiCOnnessione()
        ObjAna = Nothing
        Objfrm.ShowDialog()
        If Objfrm.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Nominativo.Text = Objfrm.Descrizione_Selezionata
            TXT_CodCliente.Text = Objfrm.Codice_Selezionato
        End If
        Objfrm.Dispose()
    End Sub

    Private Sub TXT_Nominativo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Nominativo.TextChanged
        ' Clearing the name also clears the client code, so no code from an earlier pick is kept.
        If TXT_Nominativo.Text = "" Then TXT_CodCliente.Text = ""
    End Sub

    Private Sub CMD_Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Data.Click
        Dim ObjData As frm_Data
        ObjData = New frm_Data
        ObjData.ShowDialog()
        If ObjData.DialogResult = Windows.Forms.DialogResult.OK Then
            ' CStr formats the selected date with the current culture's date format.
            TXT_Data.Text = CStr(ObjData.in_DataSelezionata)

        End If

    End Sub

    Private Sub CMD_ListaArticoli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaArticoli.Click
        Dim ObjAna As CLS_Articoli
        Dim Objfrm As FRM_Lista

        ObjAna = New CLS_Articoli
        Objfrm = New FRM_Lista
        ' An empty filter string is passed for the article list.
        ObjAna.CaricaListaArticoli(Objfrm.ListView1, Objfrm, "")
        Objfrm.ShowDialog()
        If Objfrm.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Articolo.Text = Objfrm.Descrizione_Selezionata
            TXT_CodArticolo.Text = Objfrm.Codice_Selezionato
        End If
        Objfrm.Dispose()

        ObjAna = Nothing

    End Sub

    Private Sub TXT_Articolo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Articolo.TextChanged
        If TXT_Articolo.Text = "" Then TXT_CodArticolo.Text = ""
    End Sub

    Private Sub CBB_Movimento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBB_Movimento.SelectedIndexChanged

        Dim STR_Sele As String
        STR_Sele = CBB_Movimento.Text
        ' Choosing Scarico enables the paid box and prefills it with the price text. Any other
        ' movement disables and empties it, so Salva sends 0.
        Select Case STR_Sele
            Case My.Resources._FRM_Prove.Scarico
                TXT_Pagato.Enabled = True
                TXT_Pagato.Text = TXT_Prezzo.Text
            Case Else
                TXT_Pagato.Enabled = False
                TXT_Pagato.Text = ""
        End Select
    End Sub
    Private Sub Traduci()
        Label1.Text = My.Resources._FRM_Prove.Data
        Label2.Text = My.Resources._FRM_Prove.Cliente
        Label3.Text = My.Resources._FRM_Prove.Articolo

        Me.ToolBarButton1.Tag = "salva"
        Me.ToolBarButton1.Text = My.Resources._FRM_Prove.salva
        Me.ToolBarButton3.Tag = My.Resources._FRM_Prove.help
        Me.ToolBarButton3.Text = My.Resources._FRM_Prove.help
        Me.ToolBarButton4.Tag = "esc"
        Me.ToolBarButton4.Text = My.Resources._FRM_Prove.esc

        Label4.Text = My.Resources._FRM_Prove.Movimento
        ' The third item is fixed text, not a resource. The items are added on each call, and Load
        ' calls Traduci once.
        CBB_Movimento.Items.AddRange(New Object() {My.Resources._FRM_Prove.Prova, My.Resources._FRM_Prove.Scarico, "Reso da Prova"})

        ' Setting the Text to Prova gives new records a default movement.
        CBB_Movimento.Text = My.Resources._FRM_Prove.Prova

        Label5.Text = My.Resources._FRM_Prove.Quantita
        Label6.Text = My.Resources._FRM_Prove.Prezzo

        Me.CMD_ListaAnagrafiche.Text = My.Resources._FRM_Prove.PointPointPoint
        Me.CMD_Data.Text = My.Resources._FRM_Prove.PointPointPoint
        Me.CMD_ListaArticoli.Text = My.Resources._FRM_Prove.PointPointPoint
        Me.HelpProvider1.SetHelpString(Me.TXT_Pagato, My.Resources._FRM_Prove.IlprezzopagatoverraaggiuntoaltotaleScontrinonelmovimentoconladatad)

        Label7.Text = My.Resources._FRM_Prove.Pagato

        Me.Text = My.Resources._FRM_Prove.Prove
    End Sub
End Class
