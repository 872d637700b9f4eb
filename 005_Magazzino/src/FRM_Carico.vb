' A Windows Forms window for creating, loading, editing and deleting a goods receipt: a header
' (supplier, warehouse, date, document type, payment, totals) and a grid of article lines. The
' header must be saved first, so that CodCarico is non-zero, before any line can be added. Each
' line edit is written to the database at once through CLS_CaricoRighe, and the stock is adjusted
' through CLS_Giacenze. The totals are then recomputed and the header saved again. The Inscrittura
' flag stops CellValueChanged from reacting while code fills the grid, and ObjArticoli carries a
' found article from the lookup methods to the row filler.
Imports System.Globalization
Imports System.IO

Imports System.Threading

Public Class FRM_Carico
    ''' <summary>
    ''' Header object, created fresh and set back to Nothing inside each of CaricaListaCarico,
    ''' Cancella and Salva rather than kept between calls.
    ''' </summary>
    Private ObjCarico As CLS_Carico
    ''' <summary>
    ''' Guard flag: while True, DataGridView1_CellValueChanged returns at once, so cells filled by
    ''' code are not treated as user edits and do not write lines or move stock.
    ''' </summary>
    Private Inscrittura As Boolean
    ''' <summary>
    ''' Holds the article found by ListaArticoli or CercaArtDaCodiceBarre;
    ''' CaricaRigaArticoloDatagrid reads it, so it must be filled before that method runs.
    ''' </summary>
    Private ObjArticoli As CLS_Articoli
    ''' <summary>
    ''' Key of the header being edited; 0 means not yet saved. In that state Salva inserts a new
    ''' header and the grid refuses line edits.
    ''' </summary>
    Public CodCarico As Long
    ''' <summary>
    ''' Replaced at load by caricaDTtipologie; ReturnCodTipologiaBYdesc searches it to turn a
    ''' tipologia description into its code.
    ''' </summary>
    Dim DT_Tipologie As New DataTable
    Private IndiceListaSelezionato As Integer
    Private IndiceZeroModifica As Boolean

    ''' <summary>
    ''' Dispatches on the button Tag string; a tag not listed here does nothing.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case e.Button.Tag
            Case "Lista"
                CaricaListaCarico()
            Case "Esc"
                Me.Close()
            Case "Salva"
                Salva()
            Case "Nuovo"
                NuovoCarico()
            Case "Cancella"
                Cancella()

        End Select
    End Sub
    ''' <summary>
    ''' Fills a list window with the stored receipts and, on OK, loads the chosen header, its lines
    ''' and each line's tipologia choices into the form.
    ''' </summary>
    Private Sub CaricaListaCarico()
        Dim ObjForm As New FRM_ListaCarico
        ObjCarico = New CLS_Carico(True)
        ObjCarico.CaricaListaCarico(ObjForm.ListView1, ObjForm, 0, 0, "", "")
        ObjForm.ShowDialog()
        If ObjForm.DialogResult = DialogResult.OK Then
            ' Set before the grid is filled so that loading stored lines does not re-run the
            ' per-cell save and stock logic; cleared only after the combos are filled.
            Inscrittura = True
            ObjCarico.CercaCarico(ObjForm.Codice_Selezionato)
            CaricaDettagliCarico()
            ' Assigned after the header fields are shown; from here on, edits and Salva act on
            ' this stored receipt instead of inserting a new one.
            CodCarico = ObjForm.Codice_Selezionato
            Dim ObjCaricoRighe As New CLS_CaricoRighe
            ObjCaricoRighe.CaricaDatagridRighe(ObjForm.Codice_Selezionato, DataGridView1)
            ' The line loader sets this flag when a line refers to a tipologia that no longer
            ' exists; the user is only warned and the load goes on.
            If ObjCaricoRighe.TipologiaMancante Then
                MsgBox(My.Resources._FRM_Carico.AttenzioneEstatacancellataunatipologiaacuifacevariferimentounarticolonellastampaverrastampatalatipologiamaseverrAmodificatoildocumentolatipologiapuocambiare, MsgBoxStyle.Information, "Stampa")
            End If

            ObjCaricoRighe.ChiudiConnessione()
            ObjCaricoRighe = Nothing
            ' Must follow CaricaDatagridRighe, because it reads the article key from each row that
            ' has just been filled.
            CaricaTipologieRighe()
            Inscrittura = False
        End If


        ' Reached whether the dialog was confirmed or not, so the header object's connection is
        ' closed on both paths.
        ObjCarico.ChiudiConnessione()
        ObjCarico = Nothing

    End Sub
    ''' <summary>
    ''' Gives each grid row's tipologia combo cell the tipologie used for that row's article,
    ''' sharing one CLS_TipologieRighe connection across all rows.
    ''' </summary>
    Private Sub CaricaTipologieRighe()
        Dim ObjTipologie As New CLS_TipologieRighe
        Dim CodArticolo As Long
        Dim ComboTipologia As New DataGridViewComboBoxCell

        For i = 0 To DataGridView1.Rows.Count - 1
            ComboTipologia = DataGridView1.Rows(i).Cells(My.Resources._FRM_Carico.DG_Tipologia)
            ' A DBNull article key becomes 0; an empty cell holding Nothing also converts to 0
            ' when assigned to the Long. Such rows keep their combo unchanged.
            CodArticolo = IIf(IsDBNull(DataGridView1.Rows(i).Cells(My.Resources._FRM_Carico.DG_RCodarticolo).Value), 0, DataGridView1.Rows(i).Cells(My.Resources._FRM_Carico.DG_RCodarticolo).Value)
            If CodArticolo <> 0 Then
                ObjTipologie.CaricaComboTipologieUsatePerArticolo(CodArticolo, ComboTipologia)
            End If
        Next
        ObjTipologie.ChiudiConnessione()
        ObjTipologie = Nothing
    End Sub
    ''' <summary>
    ''' Copies the properties that CercaCarico filled into the header controls, so it is only
    ''' meaningful right after a successful CercaCarico.
    ''' </summary>
    Private Sub CaricaDettagliCarico()
        With ObjCarico
            TXT_Fornitore.Text = .Fornitore
            TXT_CodFOrnitore.Text = .RcodFornitore
            TXT_Magazzino.Text = .Magazzino
            TXT_CodMagazzino.Text = .RcodMagazzino
            TXT_DataCarico.Text = .DataCarico
            TXT_NumeroDocumento.Text = .NumDocumento
            TXT_NoteCarico.Text = .NoteCarico
            CBB_TipoDocumnto.Text = .TipoDocumento
            CHK_Pagato.Checked = .Pagato
            TXT_Pagamento.Text = .DescPagamento
            TXT_CodPagamento.Text = .RcodPagamento
            TXT_Totale.Text = .Totale
            TXT_TOTivaCarico.Text = .TOTiva
            TXT_ImponibileCarico.Text = .Imponibile
        End With
    End Sub
    ''' <summary>
    ''' Clears the header and the grid and puts today's date in place, which prepares the form for a
    ''' brand-new receipt.
    ''' </summary>
    Private Sub NuovoCarico()
        DataGridView1.Rows.Clear()
        TXT_Fornitore.Text = ""
        TXT_CodFOrnitore.Text = ""
        TXT_CodMagazzino.Text = ""
        TXT_Magazzino.Text = ""
        TXT_NumeroDocumento.Text = ""
        TXT_NoteCarico.Text = ""
        CHK_Pagato.Checked = False
        TXT_Pagamento.Text = ""
        TXT_CodPagamento.Text = ""
        CBB_TipoDocumnto.SelectedIndex = 0
        TXT_TOTivaCarico.Text = ""
        TXT_ImponibileCarico.Text = ""
        TXT_Totale.Text = ""
        TXT_DataCarico.Text = Date.Today
        ' With the key back at 0, the next Salva inserts a new header, and grid edits are refused
        ' until it does.
        CodCarico = 0

    End Sub
    ''' <summary>
    ''' Asks for confirmation before checking the key, so an unsaved receipt still shows the
    ''' question and then does nothing.
    ''' </summary>
    Private Sub Cancella()
        If MsgBox(My.Resources._FRM_Carico.Seisicurodicancellarequestocarico, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "carico") = vbNo Then
            Exit Sub
        End If
        If CodCarico = 0 Then
            Exit Sub
        End If

        ObjCarico = New CLS_Carico(True)
        ObjCarico.Cancella(CodCarico)
        ObjCarico.ChiudiConnessione()
        ObjCarico = Nothing
        NuovoCarico()


    End Sub

    ''' <summary>
    ''' Hides the save message after one tick; Salva turns the timer on each time it saves.
    ''' </summary>
    Private Sub TimerMessaggio_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMessaggio.Tick
        LBL_Messaggio.Visible = False
        LBL_Messaggio.Text = ""
        TimerMessaggio.Enabled = False


    End Sub
    ''' <summary>
    ''' Validates the header and then either inserts it or updates it. It also runs after every
    ''' numeric line edit, so the stored totals follow the grid.
    ''' </summary>
    Private Sub Salva()

        If Controllo() = False Then
            Exit Sub
        End If

        ObjCarico = New CLS_Carico(True)
        ImpostaVariabiliOggetto()

        ' The insert returns the new key, which is kept in CodCarico so that later calls update
        ' the same record.
        If CodCarico = 0 Then

            CodCarico = ObjCarico.ImmettiTestataCarico()
        Else
            ObjCarico.Modifica(CodCarico)
        End If
        ObjCarico.ChiudiConnessione()
        ObjCarico = Nothing
        LBL_Messaggio.Text = My.Resources._FRM_Carico.StampasalvataPointPointPoint
        LBL_Messaggio.Visible = True
        TimerMessaggio.Enabled = True

    End Sub
    ''' <summary>
    ''' Calls ScaricaGiacenza for every grid row that has an article key, against the warehouse code
    ''' in the header; the tipologia is passed as the cell's text.
    ''' </summary>
    Private Sub sottraiGiacenze()
        Dim ObjG As New CLS_Giacenze
        Dim Tipologia As String, Descrizione As String, CodArticolo As String, quantita As String, Magazzino As String
        For i = 0 To Me.DataGridView1.RowCount - 1

            CodArticolo = "" & DataGridView1.Rows(i).Cells(My.Resources._FRM_Carico.DG_RCodarticolo).Value
            Descrizione = "" & DataGridView1.Rows(i).Cells(My.Resources._FRM_Carico.DG_Descrizione).Value

            Tipologia = "" & DataGridView1.Rows(i).Cells(My.Resources._FRM_Carico.DG_Tipologia).Value
            quantita = "" & DataGridView1.Rows(i).Cells(My.Resources._FRM_Carico.DG_Quantita).Value
            Magazzino = TXT_CodMagazzino.Text

            If CodArticolo <> "" Then ObjG.ScaricaGiacenza(CodArticolo, Descrizione, Magazzino, Tipologia, quantita)


        Next
        ObjG.ChiudiConnessione()
        ObjG = Nothing

    End Sub
    ''' <summary>
    ''' Calls AggiungiGiacenza for every row with an article key; unlike sottraiGiacenze, it
    ''' converts the tipologia description to its code first.
    ''' </summary>
    Private Sub CaricaGiacenze()
        Dim ObjG As New CLS_Giacenze
        Dim Tipologia As String, Descrizione As String, CodArticolo As String, quantita As String, Magazzino As String
        For i = 0 To Me.DataGridView1.RowCount - 1
            CodArticolo = "" & DataGridView1.Rows(i).Cells(My.Resources._FRM_Carico.DG_RCodarticolo).Value
            Descrizione = "" & DataGridView1.Rows(i).Cells(My.Resources._FRM_Carico.DG_Descrizione).Value
            Tipologia = "" & ReturnCodTipologiaBYdesc(DataGridView1.Rows(i).Cells(My.Resources._FRM_Carico.DG_Tipologia).Value) & ""
            quantita = "" & DataGridView1.Rows(i).Cells(My.Resources._FRM_Carico.DG_Quantita).Value
            Magazzino = TXT_CodMagazzino.Text
            If CodArticolo <> "" Then ObjG.AggiungiGiacenza(CodArticolo, Descrizione, Magazzino, Tipologia, quantita)
        Next
        ObjG.ChiudiConnessione()
        ObjG = Nothing
    End Sub

    ''' <summary>
    ''' Linear search of DT_Tipologie; when no row matches, the function ends without Return and so
    ''' yields the Integer default 0.
    ''' </summary>
    Private Function ReturnCodTipologiaBYdesc(ByVal DescTipologia As String) As Integer
        For i = 0 To DT_Tipologie.Rows.Count - 1
            If DescTipologia = DT_Tipologie.Rows(i)(My.Resources._FRM_Carico.DescTipologia) Then
                Return DT_Tipologie.Rows(i).Item(My.Resources._FRM_Carico.CodTipologia)
            End If

        Next

    End Function
    ''' <summary>
    ''' A warehouse is required; the date may be empty, but if it is filled in, IsDate must accept
    ''' it under the current culture.
    ''' </summary>
    Private Function Controllo() As Boolean
        If TXT_CodMagazzino.Text = "" Then
            MsgBox(My.Resources._FRM_Carico.Attenzioneselezionareilmagazzinoperilcarico, MsgBoxStyle.Critical, "Carico")
            Return False
        End If

        ' An empty date passes here, and ImpostaVariabiliOggetto then leaves DataCarico on the
        ' object unchanged.
        If TXT_DataCarico.Text <> "" Then
            If IsDate(TXT_DataCarico.Text) = False Then
                MsgBox(My.Resources._FRM_Carico.Attenzioneinserireunadataditipovalido, MsgBoxStyle.Critical, "Carico")
                Return False
            End If

        End If

        Return True
    End Function
    ''' <summary>
    ''' Text fields are copied only when not empty, so an empty box leaves that property at whatever
    ''' the new CLS_Carico holds; the document type, notes and paid flag are always copied.
    ''' </summary>
    Private Sub ImpostaVariabiliOggetto()
        With ObjCarico
            If TXT_CodFOrnitore.Text <> "" Then .RcodFornitore = TXT_CodFOrnitore.Text
            If TXT_CodMagazzino.Text <> "" Then .RcodMagazzino = TXT_CodMagazzino.Text
            .TipoDocumento = CBB_TipoDocumnto.Text
            If TXT_NumeroDocumento.Text <> "" Then .NumDocumento = TXT_NumeroDocumento.Text
            If TXT_Totale.Text <> "" Then .Totale = TXT_Totale.Text
            If TXT_DataCarico.Text <> "" Then .DataCarico = TXT_DataCarico.Text
            .NoteCarico = TXT_NoteCarico.Text
            .Pagato = CHK_Pagato.Checked
            If TXT_CodPagamento.Text <> "" Then .RcodPagamento = TXT_CodPagamento.Text
            If TXT_Totale.Text <> "" Then .Totale = TXT_Totale.Text
            If TXT_TOTivaCarico.Text <> "" Then .TOTiva = TXT_TOTivaCarico.Text
            If TXT_ImponibileCarico.Text <> "" Then .Imponibile = TXT_ImponibileCarico.Text
        End With
    End Sub


    Private Sub CMD_Fornitore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Fornitore.Click
        Dim ObjAnagrafche As New CLS_Anagrafiche
        Dim ObjFormLista As New FRM_Lista
        ' The list is filled and the connection closed before the dialog opens, so the supplier
        ' object is not needed while the user chooses.
        ObjAnagrafche.CaricaListaAnagrafiche(ObjFormLista.ListView1, ObjFormLista, True, False, False, False, False, False, False, False)
        ObjAnagrafche.ChiudiCOnnessione()
        ObjAnagrafche = Nothing
        ObjFormLista.ShowDialog()
        If ObjFormLista.DialogResult = DialogResult.OK Then
            TXT_Fornitore.Text = ObjFormLista.Descrizione_Selezionata
            TXT_CodFOrnitore.Text = ObjFormLista.Codice_Selezionato
        End If

    End Sub

    ''' <summary>
    ''' Clearing the supplier name also clears its code, so that a code is never left pointing at a
    ''' supplier no longer shown.
    ''' </summary>
    Private Sub TXT_Fornitore_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Fornitore.TextChanged
        If TXT_Fornitore.Text = "" Then TXT_CodFOrnitore.Text = ""
    End Sub

    Private Sub TXT_Magazzino_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Magazzino.TextChanged
        If TXT_Magazzino.Text = "" Then TXT_CodMagazzino.Text = ""
    End Sub

    ''' <summary>
    ''' Same pattern as the supplier pick, except that this warehouse object stays open until the
    ''' dialog closes.
    ''' </summary>
    Private Sub CMD_Magazzino_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Magazzino.Click
        Dim ObjMagazzino As New CLS_Magazzino(True)
        Dim FRm_lista As New FRM_Lista
        ObjMagazzino.CaricalistaMagazzino(FRm_lista.ListView1, FRm_lista, "")
        FRm_lista.ShowDialog()
        If FRm_lista.DialogResult = DialogResult.OK Then
            TXT_Magazzino.Text = FRm_lista.Descrizione_Selezionata
            TXT_CodMagazzino.Text = FRm_lista.Codice_Selezionato
        End If
        ObjMagazzino.ChiudiConnessione()
        ObjMagazzino = Nothing

    End Sub

    ''' <summary>
    ''' Only an OK result changes the date; a cancelled picker keeps the current text.
    ''' </summary>
    Private Sub CMD_DataCarico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DataCarico.Click
        Dim ObjData As New frm_Data
        ObjData.ShowDialog()
        If ObjData.DialogResult = DialogResult.OK Then
            TXT_DataCarico.Text = ObjData.in_DataSelezionata
        End If

    End Sub

    ''' <summary>
    ''' Turns the Up and Down arrows into the keystrokes held in the tab resource, so the arrows
    ''' move focus between fields.
    ''' </summary>
    Private Sub FRM_Fattura_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim Tasto As Short = e.KeyCode
        ' KeyData keeps the modifier flags above bit 16; for example, Keys.Shift (65536)
        ' integer-divided by 65536 gives 1.
        Dim Modificatore As Short = e.KeyData \ 65536
        Select Case Tasto
            Case Keys.Up
                SendKeys.Send(My.Resources._FRM_Carico.tab)
                Tasto = 1
            Case Keys.Down
                SendKeys.Send(My.Resources._FRM_Carico.tab)
                Tasto = 1


        End Select

    End Sub

    ''' <summary>
    ''' Enter moves focus as Tab would and is marked handled so no default beep or action follows;
    ''' Escape closes the form.
    ''' </summary>
    Private Sub FRM_Fattura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Dim digit As Short = Asc(e.KeyChar)
        Select Case digit
            ' KeyChar codes line up with these Keys values: a carriage return is 13 (Keys.Enter)
            ' and Escape is 27 (Keys.Escape).
            Case Keys.Enter
                SendKeys.Send(My.Resources._FRM_Carico.tab)
                digit = 0
                e.Handled = True
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' For any culture other than Italian, the UI culture is set before Traduci, so its
        ' My.Resources lookups return that culture's strings.
        If nameCult <> "it-IT" Then
            Dim cult As New Globalization.CultureInfo(nameCult)
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
            Call Traduci()
        End If
        Dim coloreBack As New Color
        coloreBack = Color.DarkGray


        StatusBar1.BackColor = coloreBack
        ' Writes the window handle to a file as soon as the form loads.
        ScriviHandle()
        TXT_DataCarico.Text = Date.Today
        ' Must run before any line is added or edited, because ReturnCodTipologiaBYdesc searches
        ' the table it fills.
        caricaDTtipologie()
        ' Routes grid key presses to CancellaRigheSelezionate alongside any handler declared with
        ' Handles.
        AddHandler DataGridView1.KeyDown, AddressOf CancellaRigheSelezionate


    End Sub
    Private Sub caricaDTtipologie()
        Dim ObjTipologia As New CLS_TipologieRighe
        DT_Tipologie = ObjTipologia.Get_DTtipologie() ' Carica la lista delle tipologie 
        ObjTipologia.ChiudiConnessione()
        ObjTipologia = Nothing

    End Sub
    ''' <summary>
    ''' File.CreateText overwrites the file named by the resource on each call, so it holds only the
    ''' latest handle; a relative name resolves against the current directory.
    ''' </summary>
    Private Sub ScriviHandle()
        Dim sw As System.IO.StreamWriter
        sw = System.IO.File.CreateText(My.Resources._FRM_Carico.logPointtxt)
        sw.WriteLine(Me.Handle.ToString)
        sw.Close()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TXT_CodiceArticolo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CMD_ListaPagamneti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaPagamneti.Click
        ListaPagamenti()
    End Sub
    ''' <summary>
    ''' Lets the user pick a payment method and copies its description and code into the header; the
    ''' code is what Salva stores.
    ''' </summary>
    Private Sub ListaPagamenti()
        Dim ObjModPagamenti As New CLS_ModalitaPagamento(True)
        Dim ObjForm As New FRM_Lista
        ObjModPagamenti.CaricaListaModalitaPagamento(ObjForm.ListView1, ObjForm, "")
        ObjForm.ShowDialog()
        If ObjForm.DialogResult = DialogResult.OK Then
            TXT_Pagamento.Text = ObjForm.Descrizione_Selezionata
            TXT_CodPagamento.Text = ObjForm.Codice_Selezionato
        End If
        ObjModPagamenti.ChiudiConnessione()
        ObjModPagamenti = Nothing

    End Sub

    ''' <summary>
    ''' Opens either the full article list or, when the checkbox is ticked, only the chosen
    ''' supplier's articles, then fills grid row Riga with the article picked.
    ''' </summary>
    Private Sub ListaArticoli(Optional ByVal Riga As Integer = 0)
        Dim Codice_Selezionato As String
        ' Val returns 0 for an empty or non-numeric code, so the supplier filter needs a supplier
        ' chosen first.
        If CHK_ArticoliDiFonritore.Checked And Val(TXT_CodFOrnitore.Text) = 0 Then
            MsgBox(My.Resources._FRM_Carico.Attenzionepervisualizzaregliarticolidiunfornitoreselezionareilfornitore, MsgBoxStyle.Critical, "")
            Exit Sub
        End If
        ObjArticoli = New CLS_Articoli
        If CHK_ArticoliDiFonritore.Checked = False Then
            Dim ObjListaArticoli As New FRM_ListaArticoli
            ObjListaArticoli.ShowDialog()
            If ObjListaArticoli.DialogResult = DialogResult.OK Then
                Codice_Selezionato = ObjListaArticoli.Codice_Selezionato
            End If
        Else
            Dim ObjListaArticoli As New FRM_Lista
            ObjArticoli.CaricaListaArticoliFornitore(ObjListaArticoli.ListView1, CInt(Val(TXT_CodFOrnitore.Text)), ObjListaArticoli)
            ObjListaArticoli.ShowDialog()
            If ObjListaArticoli.DialogResult = DialogResult.OK Then
                Codice_Selezionato = ObjListaArticoli.Codice_Selezionato
            End If

        End If

        ' If the dialog was cancelled, Codice_Selezionato is still Nothing, which VB compares as
        ' equal to an empty string, so no row is filled.
        If Codice_Selezionato <> "" Then
            ' A code starting with * goes to CercaArticoloNero with every * removed;
            ' AggiornaImponibile also leaves out rows whose column 2 begins with *.
            If Mid(Codice_Selezionato, 1, 1) = "*" Then
                ObjArticoli.CercaArticoloNero("CodArticolo", "", Replace(Codice_Selezionato, "*", ""))
            Else
                ObjArticoli.CercaArticolo("CodArticolo", "", Codice_Selezionato)
            End If
            CaricaRigaArticoloDatagrid(Riga)
        End If

        ObjArticoli.ChiudiCOnnessione()
        ObjArticoli = Nothing

    End Sub

    ''' <summary>
    ''' Any click is refused while the header is unsaved; a click on column 0 of a real row opens
    ''' the article picker for that row.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If CodCarico = 0 Then MsgBox(My.Resources._FRM_Carico.Attenzionesalvarelastampaprimadiinseriregliarticoli, MsgBoxStyle.Critical, "Stampa") : Exit Sub
        If e.ColumnIndex = 0 And e.RowIndex > -1 Then
            ListaArticoli(e.RowIndex)
        End If

    End Sub
    ''' <summary>
    ''' Called when the code column (index 3) is edited. It looks the text up first as a barcode and
    ''' then as an article code, and treats an empty description as "not found".
    ''' </summary>
    Private Sub CercaArtDaCodiceBarre(ByVal RigaDG As Integer, ByVal Codice As String)
        If Codice = "" Then Exit Sub
        Dim Cod As String = Codice
        ObjArticoli = New CLS_Articoli
        ObjArticoli.CercaArticolo(My.Resources._FRM_Carico.CodiceBarre, Cod, 0)
        If ObjArticoli.Descrizione = "" Then ObjArticoli.CercaArticolo(My.Resources._FRM_Carico.CodiceArticolO, Cod, 0)
        If ObjArticoli.Descrizione = "" Then
            MsgBox(My.Resources._FRM_Carico.Attenzionearticoloinesistenteononinserito, MsgBoxStyle.Critical, "")
            ObjArticoli.ChiudiCOnnessione()


            Exit Sub
        End If
        CaricaRigaArticoloDatagrid(RigaDG)


        ObjArticoli.ChiudiCOnnessione()
        ObjArticoli = Nothing
        ' Moves the cursor to column 3 of the last grid row and opens it for editing, ready for
        ' the next code.
        DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.RowCount - 1).Cells(3)
        DataGridView1.BeginEdit(True)
    End Sub
    ''' <summary>
    ''' Writes the article in ObjArticoli into row riga, stores the line in the database and adds
    ''' one unit of stock for it. It runs with Inscrittura set so that the cell writes do not
    ''' trigger the edit handler.
    ''' </summary>
    Private Sub CaricaRigaArticoloDatagrid(ByVal riga As Integer)
        With ObjArticoli
            ' When the target is the last row, a fresh row is added first so that the grid keeps a
            ' trailing empty row below the one being filled.
            If riga = DataGridView1.RowCount - 1 Then DataGridView1.Rows.Add(1)
            ' A stored line that takes another article gives the old one's stored quantity back below.
            Dim VecchioArticolo As String = "" & DataGridView1.Rows(riga).Cells("DG_RCodarticolo").Value, VecchiaDescrizione As String = "" & DataGridView1.Rows(riga).Cells("DG_Descrizione").Value

            ' FormatNumber gives a string rounded to 2 decimals, which is converted back to
            ' Double; for example, a list price of 12.345 becomes 12.35.
            Dim Imponibile As Double = FormatNumber(.Listino1, 2)

            Inscrittura = True
            DataGridView1.Rows(riga).Cells("DG_RCodarticolo").Value = .CodArticolo

            DataGridView1.Rows(riga).Cells("DG_Codarticolo").Value = .CodiceArticolo

            DataGridView1.Rows(riga).Cells("DG_Descrizione").Value = .Descrizione

            Dim ComboTipologia As New DataGridViewComboBoxCell

            ComboTipologia = DataGridView1.Rows(riga).Cells(My.Resources._FRM_Carico.DG_Tipologia)
            Dim ObjTipologa As New CLS_TipologieRighe
            If .CodArticolo <> 0 Then ObjTipologa.CaricaComboTipologieUsatePerArticolo(.CodArticolo, ComboTipologia)
            ObjTipologa.ChiudiConnessione()
            ObjTipologa = Nothing
            ' The first tipologia offered becomes the row's default; if the article has none, the
            ' cell stays as it was.
            If ComboTipologia.Items.Count > 0 Then DataGridView1.Rows(riga).Cells(My.Resources._FRM_Carico.DG_Tipologia).Value = ComboTipologia.Items.Item(0).ToString

            DataGridView1.Rows(riga).Cells(My.Resources._FRM_Carico.DG_UnitaMisura).Value = .UnitaMisura

            DataGridView1.Rows(riga).Cells(My.Resources._FRM_Carico.DG_Quantita).Value = 1

            Dim Prezzo As Double

            DataGridView1.Rows(riga).Cells(My.Resources._FRM_Carico.DG_Prezzo).Value = Imponibile

            DataGridView1.Rows(riga).Cells("DG_ScontoUno").Value = .Sconto1

            DataGridView1.Rows(riga).Cells("DG_ScontoDue").Value = .Sconto2

            DataGridView1.Rows(riga).Cells(My.Resources._FRM_Carico.DG_Iva).Value = .Iva

            DataGridView1.Rows(riga).Cells(My.Resources._FRM_Carico.DG_Imponibile).Value = Imponibile

            ' Price including VAT: with an Imponibile of 10 and Iva 22, Prezzo is 10 + 10 * 22 /
            ' 100 = 12.2.
            If .Iva = 0 Then
                Prezzo = Imponibile
            Else
                Prezzo = Imponibile + Imponibile * .Iva / 100
            End If

            DataGridView1.Rows(riga).Cells(My.Resources._FRM_Carico.DG_Importo).Value = Prezzo

            ' A local CLS_CaricoRighe that hides the form's ObjCarico field inside this method.
            Dim ObjCarico As New CLS_CaricoRighe
            ObjCarico.RCOdArticolo = .CodArticolo
            ObjCarico.CodiceArticolo = .CodiceArticolo
            ObjCarico.Descrizione = .Descrizione
            ObjCarico.UnitaMisura = .UnitaMisura
            ObjCarico.Quantita = 1
            ObjCarico.Prezzo = Imponibile
            ObjCarico.Sconto1 = .Sconto1
            ObjCarico.Sconto2 = .Sconto2
            ObjCarico.IVa = .Iva
            ObjCarico.Imponibile = Imponibile
            ObjCarico.Importo = Prezzo

            ObjCarico.DescTipologia = DataGridView1.Rows(riga).Cells(My.Resources._FRM_Carico.DG_Tipologia).Value
            ' The code is taken from the description now in the tipologia cell; it is 0 if no
            ' tipologia was set or the description is unknown.
            ObjCarico.RcodTipologia = ReturnCodTipologiaBYdesc(DataGridView1.Rows(riga).Cells(My.Resources._FRM_Carico.DG_Tipologia).Value)
            ' Lets pending grid updates finish before AggiornaImponibile reads the cells.
            System.Windows.Forms.Application.DoEvents()
            AggiornaImponibile()

            Dim ObjGiac As New CLS_Giacenze
            ' Column 1 holds the stored line key: when it is empty the line is inserted and the
            ' new key written back; otherwise the old article's stored quantity and tipologia are
            ' taken off before the line is updated.
            If DataGridView1.Rows(riga).Cells(1).Value & "" = "" Then
                DataGridView1.Rows(riga).Cells(1).Value = ObjCarico.InserisciRigheCarico(CodCarico)

            Else
                ObjGiac.ScaricaGiacenza(VecchioArticolo, VecchiaDescrizione, TXT_CodMagazzino.Text, ObjCarico.RestituisciTipologia(DataGridView1.Rows(riga).Cells(1).Value), ObjCarico.RestituisciValoreDBQuantita(DataGridView1.Rows(riga).Cells(1).Value))
                ObjCarico.ModificaRigaDocumento(DataGridView1.Rows(riga).Cells(1).Value)

            End If
            ' The new line always starts at quantity 1, so one unit of the new article is added
            ' under the chosen tipologia.
            ObjGiac.AggiungiGiacenza(.CodArticolo, .Descrizione, TXT_CodMagazzino.Text, ObjCarico.RcodTipologia, 1)
            ObjCarico.ChiudiConnessione()
            ObjCarico = Nothing
            ObjGiac.ChiudiConnessione()
            ObjGiac = Nothing
        End With
        Inscrittura = False
    End Sub


    ''' <summary>
    ''' Handles a user edit of one cell. It validates numbers, recomputes the row amounts, adjusts
    ''' stock for quantity or tipologia changes, writes the line, and, for numeric columns,
    ''' refreshes the totals and saves the header.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        If Inscrittura = True Then Exit Sub
        ' A grid with only one row holds just the empty new row, so there is nothing to save.
        If DataGridView1.RowCount = 1 Then
            Exit Sub
        End If
        If CodCarico = 0 Then
            MsgBox(My.Resources._FRM_Carico.Attenzionesalvareprimalastampapereffettuarelinserimentodegliarticoli)
            Inscrittura = False
            Exit Sub
        End If


        Dim ObjCaricoRighe As New CLS_CaricoRighe
        Dim Totale, iva, prezzo, CodArticolo, imponibile, sconto, sconto2 As Double
        Dim Quantita, NewCodTipo As Integer
        Dim Descrizione, unitaMisura, Tipologia, CodiceArticolo As String
        Dim StrCodArticolo, StrQuantita, StrPrezzo, StrSconto, StrSconto2, StrIva, StrImponibile, StrTotale As String
        Dim Colonna As Integer = e.ColumnIndex, Riga As Integer = e.RowIndex
        Inscrittura = True
        ' Column 3 is the code or barcode typed by the user; the lookup fills the whole row and
        ' handles its own saving.
        If Colonna = 3 Then

            CercaArtDaCodiceBarre(Riga, DataGridView1.Rows(Riga).Cells(3).Value)
            ObjCaricoRighe.ChiudiConnessione()
            Inscrittura = False
            Exit Sub
        Else
            ' controllo che ci sia un valore numerico
            Select Case Colonna
                ' Only these five columns must be numeric; other columns skip this check.
                Case DataGridView1.Columns(My.Resources._FRM_Carico.DG_Quantita).Index, DataGridView1.Columns(My.Resources._FRM_Carico.DG_Prezzo).Index, DataGridView1.Columns(My.Resources._FRM_Carico.DG_Iva).Index, DataGridView1.Columns(My.Resources._FRM_Carico.DG_ScontoUno).Index, DataGridView1.Columns(My.Resources._FRM_Carico.DG_ScontoDue).Index
                    If IsNumeric(DataGridView1.Rows(Riga).Cells(Colonna).Value) = False Then
                        MsgBox(My.Resources._FRM_Carico.Attenzioneinseirevalorenumerico)
                        ObjCaricoRighe.ChiudiConnessione()
                        Inscrittura = False
                        ' Inscrittura is cleared before this write, so setting 0 raises
                        ' CellValueChanged again and the row is recomputed and saved with 0.
                        DataGridView1.Rows(Riga).Cells(Colonna).Value = 0
                        Exit Sub
                    End If

            End Select

            StrCodArticolo = "" & DataGridView1.Rows(Riga).Cells(My.Resources._FRM_Carico.DG_RCodarticolo).Value
            StrQuantita = "" & DataGridView1.Rows(Riga).Cells(My.Resources._FRM_Carico.DG_Quantita).Value
            StrPrezzo = "" & DataGridView1.Rows(Riga).Cells(My.Resources._FRM_Carico.DG_Prezzo).Value
            StrSconto = "" & DataGridView1.Rows(Riga).Cells("DG_ScontoUno").Value
            StrSconto2 = "" & DataGridView1.Rows(Riga).Cells("DG_ScontoDue").Value
            StrIva = "" & DataGridView1.Rows(Riga).Cells(My.Resources._FRM_Carico.DG_Iva).Value
            StrImponibile = "" & DataGridView1.Rows(Riga).Cells(My.Resources._FRM_Carico.DG_Imponibile).Value
            StrTotale = "" & DataGridView1.Rows(Riga).Cells(My.Resources._FRM_Carico.DG_Importo).Value
            ' An empty text becomes 0; otherwise IIf returns the text, and the assignment converts
            ' it to the variable's numeric type.
            CodArticolo = IIf(StrCodArticolo = "", 0, StrCodArticolo)
            CodiceArticolo = "" & DataGridView1.Rows(Riga).Cells(3).Value
            Descrizione = "" & DataGridView1.Rows(Riga).Cells(4).Value
            Tipologia = "" & DataGridView1.Rows(Riga).Cells(My.Resources._FRM_Carico.DG_Tipologia).Value
            unitaMisura = "" & DataGridView1.Rows(Riga).Cells(6).Value
            Quantita = IIf(StrQuantita = "", 0, StrQuantita)
            prezzo = IIf(StrPrezzo = "", 0, StrPrezzo)
            sconto = IIf(StrSconto = "", 0, StrSconto)
            sconto2 = IIf(StrSconto2 = "", 0, StrSconto2)
            iva = IIf(StrIva = "", 0, StrIva)
            imponibile = IIf(StrImponibile = "", 0, StrImponibile)
            Totale = IIf(StrTotale = "", 0, StrTotale)
            ' Looked up once and used both for the stock move and for the stored line.
            NewCodTipo = ReturnCodTipologiaBYdesc(Tipologia)
            Select Case Colonna
                Case DataGridView1.Columns(My.Resources._FRM_Carico.DG_Quantita).Index, DataGridView1.Columns(My.Resources._FRM_Carico.DG_Prezzo).Index, DataGridView1.Columns(My.Resources._FRM_Carico.DG_Iva).Index, DataGridView1.Columns(My.Resources._FRM_Carico.DG_ScontoUno).Index, DataGridView1.Columns(My.Resources._FRM_Carico.DG_ScontoDue).Index
                    ' The discounts apply one after the other: quantity 3 at 10 gives 30; sconto
                    ' 10 gives 30 - 3 = 27; sconto2 5 gives 27 - 1.35 = 25.65.
                    Totale = Quantita * prezzo
                    If sconto <> 0 Then Totale = Totale - Totale * sconto / 100
                    If sconto2 <> 0 Then Totale = Totale - Totale * sconto2 / 100
                    ' Imponibile is the discounted amount and Totale adds the VAT: with Iva 22,
                    ' 25.65 gives 25.65 * 22 / 100 = 5.643 of VAT and a Totale of 31.293.
                    imponibile = Totale
                    If iva <> 0 Then Totale = Totale + Totale * iva / 100

                    DataGridView1.Rows(Riga).Cells(My.Resources._FRM_Carico.DG_Imponibile).Value = imponibile
                    DataGridView1.Rows(Riga).Cells(My.Resources._FRM_Carico.DG_Importo).Value = Totale
                    ' Aggiorno eventuali giacenza presenti'
            End Select
            Dim ObjGiac As New CLS_Giacenze
            ' The signed difference between the stored and the new quantity is passed to
            ' ScaricaGiacenza: stored 5 and new 8 give -3, stored 8 and new 5 give 3.
            If Colonna = DataGridView1.Columns(My.Resources._FRM_Carico.DG_Quantita).Index Then
                Dim VariazioheQuantita As Long
                ' Read from the database before this edit's line update below, so it still returns
                ' the quantity from before the change.
                Dim VecchiaQta As Long = ObjCaricoRighe.RestituisciValoreDBQuantita(DataGridView1.Rows(Riga).Cells(1).Value)
                If VecchiaQta > Quantita Then
                    VariazioheQuantita = 1 * (VecchiaQta - Quantita)
                ElseIf VecchiaQta < Quantita Then
                    VariazioheQuantita = -1 * (Quantita - VecchiaQta)

                ElseIf VecchiaQta = Quantita Then
                    VariazioheQuantita = 0

                End If

                If VariazioheQuantita <> 0 Then ObjGiac.ScaricaGiacenza(CodArticolo, Descrizione, TXT_CodMagazzino.Text, NewCodTipo, VariazioheQuantita)

            End If

            ' When the tipologia changes, the row's whole quantity is passed with the old
            ' tipologia code and then negated with the new code.
            If Colonna = DataGridView1.Columns(My.Resources._FRM_Carico.DG_Tipologia).Index Then

                Dim TipologiaDB As Integer = ObjCaricoRighe.RestituisciTipologia(DataGridView1.Rows(Riga).Cells(1).Value)

                If NewCodTipo <> TipologiaDB Then
                    ObjGiac.ScaricaGiacenza(CodArticolo, Descrizione, TXT_CodMagazzino.Text, TipologiaDB, Quantita)
                    ObjGiac.ScaricaGiacenza(CodArticolo, Descrizione, TXT_CodMagazzino.Text, NewCodTipo, -1 * Quantita)
                End If
            End If
            ObjGiac.ChiudiConnessione()
            ObjGiac = Nothing
            ' Cleared before the key write below, so writing the new key into column 1 raises one
            ' more CellValueChanged, which runs this handler for that column.
            Inscrittura = False
            ObjCaricoRighe.ChiudiConnessione()
            ObjCaricoRighe = New CLS_CaricoRighe
            ObjCaricoRighe.RCOdArticolo = CodArticolo
            ObjCaricoRighe.CodiceArticolo = CodiceArticolo
            ObjCaricoRighe.Descrizione = Descrizione
            ObjCaricoRighe.UnitaMisura = unitaMisura
            ObjCaricoRighe.Quantita = Quantita
            ObjCaricoRighe.Prezzo = prezzo
            ObjCaricoRighe.Sconto1 = sconto
            ObjCaricoRighe.Sconto2 = sconto2
            ObjCaricoRighe.IVa = iva
            ObjCaricoRighe.Prezzo = prezzo
            ObjCaricoRighe.Imponibile = imponibile
            ObjCaricoRighe.Importo = Totale
            ' The line number is taken from the grid's row count less one, not from the edited
            ' row's index.
            ObjCaricoRighe.NumRIga = DataGridView1.RowCount - 1
            ObjCaricoRighe.DescTipologia = Tipologia
            ObjCaricoRighe.RcodTipologia = NewCodTipo

            If DataGridView1.Rows(Riga).Cells(1).Value & "" = "" Then
                DataGridView1.Rows(Riga).Cells(1).Value = ObjCaricoRighe.InserisciRigheCarico(CodCarico)

            Else

                ObjCaricoRighe.ModificaRigaDocumento(DataGridView1.Rows(Riga).Cells(1).Value)

            End If
            ' Closes this edit's line connection; each edit, and the one raised by the key written
            ' above, holds its own.
            Try
                ObjCaricoRighe.ChiudiConnessione()
                ObjCaricoRighe = Nothing
            Catch ex As Exception
                Dim ERRORe As String = ex.ToString()
            End Try

            ' After a numeric edit, the header totals are recomputed from the grid and the header
            ' is saved, so the stored totals match the lines.
            Select Case Colonna
                Case DataGridView1.Columns(My.Resources._FRM_Carico.DG_Quantita).Index, DataGridView1.Columns(My.Resources._FRM_Carico.DG_Prezzo).Index, DataGridView1.Columns(My.Resources._FRM_Carico.DG_Iva).Index, DataGridView1.Columns(My.Resources._FRM_Carico.DG_ScontoUno).Index, DataGridView1.Columns(My.Resources._FRM_Carico.DG_ScontoDue).Index
                    System.Windows.Forms.Application.DoEvents()
                    AggiornaImponibile()
                    Salva()
            End Select

        End If
    End Sub

    ''' <summary>
    ''' The stored line is deleted by its key before the grid removes the row; the totals are
    ''' refreshed once the grid has removed it.
    ''' </summary>
    Private Sub DataGridView1_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles DataGridView1.UserDeletingRow
        Dim Objst As New CLS_CaricoRighe
        Dim Riga As Integer
        Riga = e.Row.Index

        Objst.EliminaRigaStampa(DataGridView1.Rows(Riga).Cells("DG_CodRIgaDOcumento").Value)
        Objst.ChiudiConnessione()
        Objst = Nothing
        Me.BeginInvoke(New MethodInvoker(AddressOf AggiornaImponibile))
    End Sub
    ''' <summary>
    ''' Sums the Imponibile and Importo cells of every row except those whose column 2 starts with
    ''' *, and takes the VAT total as the difference between them.
    ''' </summary>
    Private Sub AggiornaImponibile()
        Dim PrezzoTotale As Double, ImponibileTotale As Double, indice As Integer = 0
        For indice = 0 To DataGridView1.RowCount - 1
            If Mid(DataGridView1.Rows(indice).Cells(2).Value & "", 1, 1) = "*" Then
                Continue For
            End If
            ' A cell holding Nothing, as in the trailing empty row, makes ToString throw; the
            ' Catch skips that row and the sum goes on.
            Try
                If DataGridView1.Rows(indice).Cells(My.Resources._FRM_Carico.DG_Imponibile).Value.ToString <> "" Then ImponibileTotale += DataGridView1.Rows(indice).Cells(My.Resources._FRM_Carico.DG_Imponibile).Value
                If DataGridView1.Rows(indice).Cells(My.Resources._FRM_Carico.DG_Importo).Value.ToString <> "" Then PrezzoTotale += DataGridView1.Rows(indice).Cells(My.Resources._FRM_Carico.DG_Importo).Value
            Catch ex As Exception

            End Try
        Next
        TXT_ImponibileCarico.Text = FormatNumber(ImponibileTotale, 2)
        TXT_Totale.Text = FormatNumber(PrezzoTotale, 2)
        ' Example: Imponibile 25.65 and Importo 31.293 give a VAT of 5.643, shown as 5.64.
        TXT_TOTivaCarico.Text = FormatNumber(PrezzoTotale - ImponibileTotale, 2)
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Reloads every caption, help string and column header from the resources for the current UI
    ''' culture set in form1_Load.
    ''' </summary>
    Private Sub Traduci()
        Label1.Text = My.Resources._FRM_Carico.Fornitore
        HelpProvider1.SetHelpString(TXT_Fornitore, My.Resources._FRM_Carico.FornitoredellArticolosesiselezionailfornitorenellalistadegliarticoli)
        HelpProvider1.SetHelpString(CMD_Fornitore, My.Resources._FRM_Carico.consentediselezionareilfornitore)

        CMD_Fornitore.Text = My.Resources._FRM_Carico.PointPointPoint

        Label2.Text = My.Resources._FRM_Carico.Magazzino
        CMD_Magazzino.Text = My.Resources._FRM_Carico.PointPointPoint
        HelpProvider1.SetHelpString(CMD_ListaPagamneti, My.Resources._FRM_Carico.VisualizzalalistadeiAnagraficheinseritiscegliendounClienteicampicorri)
        CMD_ListaPagamneti.Text = My.Resources._FRM_Carico.PointPointPoint
        HelpProvider1.SetHelpString(TXT_Pagamento, My.Resources._FRM_Carico.NomedelClientesesceltodallalistavieneinseritoilnomeedilcognome)
        nuovo.Text = My.Resources._FRM_Carico.Nuovo
        ToolBarButton1.Text = My.Resources._FRM_Carico.Salva
        ToolBarButton6.Text = My.Resources._FRM_Carico.Conferma
        ToolBarButton6.ToolTipText = My.Resources._FRM_Carico.Confermalaselezionedellarticolo
        ToolBarButton2.Text = My.Resources._FRM_Carico.Lista
        ToolBarButton2.ToolTipText = My.Resources._FRM_Carico.VisualizzalalistadeiMovimentiEffettuati
        ToolBarButton5.Text = My.Resources._FRM_Carico.Cancella
        ToolBarButton8.Text = My.Resources._FRM_Carico.RimuoviRiga
        ToolBarButton8.ToolTipText = My.Resources._FRM_Carico.RmuovelaRigaSelezionata
        ToolBarButton4.Text = My.Resources._FRM_Carico.Stampa
        ToolBarButton4.ToolTipText = My.Resources._FRM_Carico.Stampalasessionedicaricopresente
        ToolBarButton3.Text = My.Resources._FRM_Carico.Esc

        StatusBar1.Font = New System.Drawing.Font(My.Resources._FRM_Carico.MicrosoftSansSerif, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

        CBB_TipoDocumnto.Items.Clear()
        ' Only the first document type is taken from the resources; the other three entries are
        ' fixed text. The list is rebuilt and the first entry selected.
        CBB_TipoDocumnto.Items.AddRange(New Object() {My.Resources._FRM_Carico.FatturaAcquisto, "DDTAcquisto", "Altri Acquisti", "Giacenza"})
        CBB_TipoDocumnto.Text = My.Resources._FRM_Carico.FatturaAcquisto
        Label3.Text = My.Resources._FRM_Carico.TipoDocPoint


        Label4.Text = My.Resources._FRM_Carico.NumeroDocPoint

        CMD_DataCarico.Text = My.Resources._FRM_Carico.PointPointPoint

        Label6.Text = My.Resources._FRM_Carico.DataCarico

        Label7.Text = My.Resources._FRM_Carico.NoteCarico

        Label15.Text = My.Resources._FRM_Carico.Totale

        Label18.Text = My.Resources._FRM_Carico.Imponibile

        Label19.Text = My.Resources._FRM_Carico.TOTPointiva

        CHK_Pagato.Text = My.Resources._FRM_Carico.Pagato

        Label26.Text = My.Resources._FRM_Carico.Pagamento



        DG_Seleziona.HeaderText = My.Resources._FRM_Carico.Seleziona
        DG_Seleziona.Text = My.Resources._FRM_Carico.Seleziona
        DG_Seleziona.ToolTipText = My.Resources._FRM_Carico.AggiuntiModificaarticolo
        DG_CodRIgaDOcumento.HeaderText = My.Resources._FRM_Carico.CodRIgaDOcumento
        Codarticolo.HeaderText = My.Resources._FRM_Carico.Codarticolo
        DG_Codarticolo.HeaderText = My.Resources._FRM_Carico.Codice
        DG_Descrizione.HeaderText = My.Resources._FRM_Carico.Descrizione
        DG_Tipologia.HeaderText = My.Resources._FRM_Carico.Tipologia
        DG_UnitaMisura.HeaderText = My.Resources._FRM_Carico.UPointMPoint
        DG_Quantita.HeaderText = My.Resources._FRM_Carico.QPointta
        DG_Prezzo.HeaderText = My.Resources._FRM_Carico.Prezzo
        DG_ScontoUno.HeaderText = My.Resources._FRM_Carico.ScontoUno
        DG_ScontoDue.HeaderText = My.Resources._FRM_Carico.ScontoDue
        DG_Iva.HeaderText = My.Resources._FRM_Carico.Iva


        DG_Imponibile.HeaderText = My.Resources._FRM_Carico.Imponibile
        DG_Importo.HeaderText = My.Resources._FRM_Carico.Importo
        LBL_Messaggio.Text = My.Resources._FRM_Carico.messaggio
        CHK_ArticoliDiFonritore.Text = My.Resources._FRM_Carico.Caricasoloarticolidelfornitoreselezionato

        Text = My.Resources._FRM_Carico.Carico
    End Sub
End Class
