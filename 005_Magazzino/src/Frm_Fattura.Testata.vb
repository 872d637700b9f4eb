' Manages the header of an invoice-style document form. It copies header fields into the
' form-level ObjStampe before saving, clears them with Pulisci, and fills the customer fields from
' a CLS_Anagrafiche lookup. ObjAnagrafica, ObjStampe and ObjArticoli are shared form fields: each
' routine here creates its own instance, uses it, closes it and sets it to Nothing, so these
' routines must not overlap on the same field. The document-type combo sets the next progressive
' number, whether the paid and warehouse-unload checkboxes are available, and whether the shipping
' group is shown. Form-level key handlers map function keys to list, save, print and delete
' actions and turn Enter and the arrow keys into Tab.
Partial Public Class FRM_Fattura
    Inherits System.Windows.Forms.Form

#Region "Dichirazioni"
#End Region

#Region "subInsertmento"
    ''' <summary>
    ''' Fills the new record from the form, then writes the progressive code the object returns into
    ''' the customer code box before inserting, so the box shows the new record's code. Clearing
    ''' NuovoCliente undoes the flag set when the Enter lookup on the name found no customer and the
    ''' user chose to create one.
    ''' </summary>
    Private Sub Nuovo_Cliente()
        ObjAnagrafica = New CLS_Anagrafiche
        ValorizzaDatiOggetto()
        TXT_CodCLiente.Text = ObjAnagrafica.RestituisciProgressivoAnagrafica
        ObjAnagrafica.InserisciAnagrafica()
        ObjAnagrafica = Nothing
        NuovoCliente = False
    End Sub

    ''' <summary>
    ''' ObjStampe must already exist, because the With block dereferences it. Numeric boxes are
    ''' converted only when they are non-empty, so an empty box leaves the value the object already
    ''' held. Non-numeric text makes CLng or CDbl throw. Plain text fields are copied even when
    ''' empty.
    ''' </summary>
    Private Sub ValorizzaCampiOggetto()
        With ObjStampe


            If TXT_CodCLiente.Text <> "" Then
                .RcodCliente = CLng(TXT_CodCLiente.Text)
            End If


            If TXT_Data.Text <> "" Then
                .Data = TXT_Data.Text
            End If

            .Riferimento = TXT_Riferimento.Text
            .tipoStampa = TXT_TipoFattura.Text

            .Note = TXT_Note.Text
            .UsoInterno = TXT_UsoInterno.Text

            If TXT_Imponibile.Text <> "" Then
                .TOTImponibile = CDbl(TXT_Imponibile.Text)
            End If

            If TXT_SpeseSpedizione.Text <> "" Then
                .SpeseSpedizione = CDbl(TXT_SpeseSpedizione.Text)
            End If

            If TXT_Iva1.Text <> "" Then
                .Iva1 = TXT_Iva1.Text
            End If

            If TXT_Iva2.Text <> "" Then
                .Iva2 = TXT_Iva2.Text
            End If
            If TXT_Iva3.Text <> "" Then
                .Iva3 = TXT_Iva3.Text
            End If

            If TXT_TotIva1.Text <> "" Then
                .TotIva1 = CDbl(TXT_TotIva1.Text)
            End If

            If TXT_TotIva2.Text <> "" Then
                .TOtIva2 = CDbl(TXT_TotIva2.Text)
            End If

            If TXT_TotaleFattura.Text <> "" Then
                .TotaleFattura = CDbl(TXT_TotaleFattura.Text)
            End If

            If TXT_TotImporto.Text <> "" Then
                .TOTImporto = CDbl(TXT_TotImporto.Text)
            End If

            If TXT_NumPreventivo.Text <> "" Then
                .Progressivo = CDbl(TXT_NumPreventivo.Text)
            End If

            If TXT_CodDDT.Text <> "" Then
                .RcodDDT = CLng(TXT_CodDDT.Text)
            End If


            If TXT_TotIva.Text <> "" Then
                .TotIva = CDbl(TXT_TotIva.Text)
            End If
            ' Pagato, Sospesa and Saldo are only ever set to True here, so an unchecked box leaves
            ' whatever value the object held before.
            If CHK_Pagato.Checked = True Then
                .Pagato = True
            End If
            ' Packages and carrier are ignored while the shipping group is hidden (quotes), even if they hold text.
            If TXT_Colli.Text <> "" And TXT_Colli.Visible = True Then
                .Colli = CDbl(TXT_Colli.Text)
            End If

            If TXT_CodVettore.Text <> "" And GPB_Spedizione.Visible = True Then
                .RcodVettore = CLng(TXT_CodVettore.Text)
            End If

            If TXT_PercSconto.Text <> "" Then
                .PercSconto = CDbl(TXT_PercSconto.Text)
            End If
            If TXT_Sconto.Text <> "" Then
                .ToTSconto = CDbl(TXT_Sconto.Text)
            End If
            .AspettoEsterioreBeni = TXT_AspettoEstBeni.Text
            .TrasportoAmezzo = TXT_Trasporto.Text
            If CHK_Sospesa.Checked = True Then
                .Sospesa = True

            End If

            If TXT_CodPagamento.Text <> "" Then
                .RcodPagamento = CLng(TXT_CodPagamento.Text)
            End If
            .luogoDestinazione = TXT_LuogoDestinazione.Text
            ' Saldo follows the OPB_InConto option button being checked.
            If OPB_InConto.Checked = True Then
                .Saldo = True
            End If
            .CausaleTrasporto = TXT_CausaleTrasporto.Text

            ' Only the Scorporo boxes and labels are trimmed before the empty test, so text made
            ' only of spaces counts as empty for them, while other boxes would pass it to CDbl.
            If TXT_ScorporoIva1.Text.Trim <> "" Then
                .ScorporoIva1 = CDbl(TXT_ScorporoIva1.Text)
            End If

            If TXT_ScorporoIva2.Text.Trim <> "" Then
                .ScorporoIva2 = CDbl(TXT_ScorporoIva2.Text)
            End If

            If TXT_ScorporoIva3.Text.Trim <> "" Then
                .ScorporoIva3 = CDbl(TXT_ScorporoIva3.Text)
            End If

            ' The percentages come from label text, not text boxes. For example, a label showing
            ' "22" gives PercScorporoIva1 = 22.
            If LBL_ScorporoIva1.Text.Trim <> "" Then
                .PercScorporoIva1 = CDbl(LBL_ScorporoIva1.Text)
            End If

            If LBL_ScorporoIva2.Text.Trim <> "" Then
                .PercScorporoIva2 = CDbl(LBL_ScorporoIva2.Text)
            End If

            If LBL_ScorporoIva3.Text.Trim <> "" Then
                .PercScorporoIva3 = CDbl(LBL_ScorporoIva3.Text)
            End If
        End With

    End Sub

#End Region
#Region "Sub Funzioni"
    ''' <summary>
    ''' Resets the customer, totals and number fields, the VAT boxes and the Scorporo boxes and
    ''' labels. It sets ListinoCliente and CodFattura to 0 so no previous customer list or loaded
    ''' document code remains, and it empties the grid. Discount, packages, carrier, payment and the
    ''' checkboxes are left as they are.
    ''' </summary>
    Friend Sub Pulisci()

        TXT_Nominativo.Text = ""
        TXT_Note.Text = ""
        TXT_PartitaIVA.Text = ""
        TXT_Provincia.Text = ""
        TXT_Riferimento.Text = ""
        ' Blanking the shipping and VAT-total boxes fires their TextChanged handlers, which
        ' recompute the invoice total unless Inscrittura is True.
        TXT_SpeseSpedizione.Text = ""
        TXT_Telefono.Text = ""
        TXT_TotaleFattura.Text = ""
        TXT_TotIva1.Text = ""
        TXT_TotIva2.Text = ""
        TXT_UsoInterno.Text = ""
        TXT_CodCLiente.Text = ""
        TXT_Cap.Text = ""
        TXT_Citta.Text = ""
        TXT_Data.Text = ""
        TXT_Imponibile.Text = ""
        TXT_Indirizzo.Text = ""
        TXT_Iva3.Text = ""
        TXT_Iva1.Text = ""
        TXT_Iva2.Text = ""
        TXT_TotaleFattura.Text = ""
        TXT_NumPreventivo.Text = ""
        ListinoCliente = 0
        TXT_CodDDT.Text = ""

        TXT_ScorporoIva1.Text = ""
        TXT_ScorporoIva2.Text = ""
        TXT_ScorporoIva3.Text = ""

        LBL_ScorporoIva1.Text = ""
        LBL_ScorporoIva2.Text = ""
        LBL_ScorporoIva3.Text = ""

        CodFattura = 0

        DataGridView1.Rows.Clear()

    End Sub

    Private Sub CMD_Cliente_Click(sender As System.Object, e As System.EventArgs) Handles CMD_Cliente.Click
        ListaAnagrafiche()
    End Sub

    ''' <summary>
    ''' Skipped while Inscrittura is True. Empty text is accepted and still recomputes the total.
    ''' Non-numeric text shows a warning, puts focus back on the box and selects its whole text,
    ''' then returns without recomputing. The two VAT-total handlers below follow the same steps.
    ''' </summary>
    Private Sub TXT_SpeseSpedizione_TextChanged(sender As System.Object, e As System.EventArgs) Handles TXT_SpeseSpedizione.TextChanged
        If Inscrittura = True Then Exit Sub
        If TXT_SpeseSpedizione.Text <> "" Then
            If IsNumeric(TXT_SpeseSpedizione.Text) = False Then
                MessageBox.Show(My.Resources._FRM_Fattura.AttezioneinserireValoreNumerico, Titolo, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TXT_SpeseSpedizione.Focus()
                TXT_SpeseSpedizione.SelectionStart = 0
                TXT_SpeseSpedizione.SelectionLength = Len(TXT_SpeseSpedizione.Text)
                Exit Sub
            End If
        End If
        AggiornaTOTFattura()
    End Sub

    Private Sub TXT_TotIva1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TXT_TotIva1.TextChanged
        If Inscrittura = True Then Exit Sub
        If TXT_TotIva1.Text <> "" Then
            If IsNumeric(TXT_TotIva1.Text) = False Then
                MessageBox.Show(My.Resources._FRM_Fattura.AttezioneinserireValoreNumerico, Titolo, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TXT_TotIva1.Focus()
                TXT_TotIva1.SelectionStart = 0
                TXT_TotIva1.SelectionLength = Len(TXT_TotIva1.Text)
                Exit Sub
            End If
        End If
        AggiornaTOTFattura()
    End Sub


    Private Sub TXT_TotIva2_TextChanged(sender As System.Object, e As System.EventArgs) Handles TXT_TotIva2.TextChanged
        If Inscrittura = True Then Exit Sub
        If TXT_TotIva2.Text <> "" Then
            If IsNumeric(TXT_TotIva2.Text) = False Then
                MessageBox.Show(My.Resources._FRM_Fattura.AttezioneinserireValoreNumerico, Titolo, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TXT_TotIva2.Focus()
                TXT_TotIva2.SelectionStart = 0
                TXT_TotIva2.SelectionLength = Len(TXT_TotIva2.Text)
                Exit Sub
            End If
        End If
        AggiornaTOTFattura()
    End Sub


#End Region

#Region "ValorainCella"

    ''' <summary>
    ''' Empty names are ignored, and the lookup runs only on Enter. If the name finds no customer,
    ''' the user is asked whether to insert a new one. Yes only sets NuovoCliente and leaves the
    ''' typed data in place. No opens the customer list so an existing customer can be picked.
    ''' </summary>
    Private Sub TXT_Nominativo_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TXT_Nominativo.KeyDown
        Dim Finestra As FRM_Lista
        Dim AlfaNumerico As Boolean

        If TXT_Nominativo.Text = "" Then Exit Sub

        If e.KeyCode = Keys.Enter Then
            ObjAnagrafica = New CLS_Anagrafiche
            ObjAnagrafica.CercaAnagrafica(My.Resources._FRM_Fattura.nominativo, TXT_Nominativo.Text, 0, 0)
            If ObjAnagrafica.Nominativo = "" Then
                ' AlfaNumerico is True when the user answers No, meaning they want to pick from
                ' the list instead of creating a customer.
                AlfaNumerico = MsgBox(My.Resources._FRM_Fattura.AttenzioneClienteinesistenteInserirecomenuovoCliente, MsgBoxStyle.YesNo, "") = MsgBoxResult.No
                If AlfaNumerico = True Then
                    Finestra = New FRM_Lista
                    ObjAnagrafica.CaricaListaAnagrafiche(Finestra.ListView1, Me, False, False, False, False, False, False, False, False)
                    Finestra.ShowDialog()
                    If Finestra.DialogResult = Windows.Forms.DialogResult.OK Then
                        ' Repeats the lookup with an empty field and value and the selected code
                        ' as the fourth argument, then loads that customer and returns early after
                        ' closing the connection.
                        ObjAnagrafica.CercaAnagrafica("", "", 0, CLng(Finestra.Codice_Selezionato))
                        CaricaDatiCliente()
                        ObjAnagrafica.ChiudiCOnnessione()
                        ObjAnagrafica = Nothing
                        Exit Sub
                    End If
                Else
                    NuovoCliente = True
                End If
            Else
                CaricaDatiCliente()
            End If

            ' Reached when the name was found, when the user answered Yes, or when the list was
            ' cancelled. Each of these paths closes the connection once.
            ObjAnagrafica.ChiudiCOnnessione()
            ObjAnagrafica = Nothing

        End If


    End Sub

    ''' <summary>
    ''' Needs ObjAnagrafica to be non-null and already filled by CercaAnagrafica. Besides the
    ''' visible boxes, it sets the form-level ListinoCliente, IvaCliente and EsenteIva, and it
    ''' clears NuovoCliente because an existing customer is now shown.
    ''' </summary>
    Private Sub CaricaDatiCliente()
        With ObjAnagrafica
            TXT_Nominativo.Text = .Nominativo
            TXT_Note.Text = .NoteAnagrafica
            TXT_PartitaIVA.Text = .CodFiscale
            TXT_Provincia.Text = .Provincia
            TXT_Telefono.Text = .Telefono
            TXT_Indirizzo.Text = .Indirizzo
            TXT_Cap.Text = .Cap
            TXT_Citta.Text = .Citta
            TXT_CodCLiente.Text = .CodAnagrafica
            ListinoCliente = .Listino
            IvaCliente = .IvaPredefinita
            EsenteIva = .EsenteIva
            NuovoCliente = False
        End With


    End Sub

#End Region
#Region "Caricamento"

    Private Sub FRM_Fattura_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Any culture other than it-IT switches the UI culture before Traduci runs, so the
        ' translated resources are read in that culture.
        If nameCult <> "it-IT" Then
            Dim cInfo As New System.Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If

        ' The date is turned into text using the current culture's format.
        TXT_Data.Text = Date.Today()
        TXT_Nominativo.Focus()

        ' Without VAT-inclusive prices, the VAT and taxable grid columns are hidden and the
        ' description column is widened to 220 to take up the space.
        If PrezziConIva = False Then
            DG_Iva.Visible = False
            DG_Imponibile.Visible = False
            DG_Descrizione.Width = 220
        End If
        caricaDTtipologie()
        ' Grid key presses are routed to CancellaRigheSelezionate for deleting rows.
        AddHandler DataGridView1.KeyDown, AddressOf CancellaRigheSelezionate
    End Sub
#End Region
#Region "Funzioni"


    ''' <summary>
    ''' Loads the row-type table into DT_Tipologie once and closes the connection straight away, so
    ''' the table is used afterwards without a live connection.
    ''' </summary>
    Private Sub caricaDTtipologie()
        Dim ObjTipologie As New CLS_TipologieRighe
        DT_Tipologie = ObjTipologie.Get_DTtipologie
        ObjTipologie.ChiudiConnessione()
        ObjTipologie = Nothing
    End Sub
    ''' <summary>
    ''' Creates or overwrites the file named in the resources and writes the form's window handle
    ''' into it as text.
    ''' </summary>
    Private Sub ScriviHandle()

        Dim scrivi As System.IO.StreamWriter = System.IO.File.CreateText(My.Resources._FRM_Fattura.logPointtxt)
        scrivi.WriteLine(Me.Handle.ToString())
        scrivi.Close()


    End Sub

    Private Sub FRM_Fattura_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown


        Dim key As Short = e.KeyCode
        Dim shift As Short = CShort(e.KeyData \ &H10000)
        Select Case key

            ' The Up and Down arrows send Tab, so they move focus between fields in tab order.
            Case &H26 ' Freccia su
                SendKeys.Send(My.Resources._FRM_Fattura.tab)
                key = 1
            Case &H28 ' Freccia giu
                SendKeys.Send(My.Resources._FRM_Fattura.tab)
                key = 1

            Case &H70 'F1 Aiuto
                Help()

            Case &H71 'F2 Lista Articoli
                ListaArticoli(0)

            Case &H72 'F3 Lista Clienti
                ListaAnagrafiche()

            Case &H73 'F4 Lista Pagamenti

                ListaPagamenti()

            Case &H74 'F5 Lista Vettori
                ListaVettori()

            Case &H77 'F8 Pulisci
                Pulisci()


            Case &H78 'F9 Salva
                SalvaStampa()

            Case &H79 'F10 Stampa
                Stampa()

            Case &H7A 'F11 Lista Fatture
                Lista_Stampe()


            Case &H7B 'F12 Cancella
                CancellaStampa()


            ' Key codes 110 and 190 make the handler send a Backspace and then a comma, waiting
            ' for each to be processed.
            Case 110, 190 ' VIRGOLA
                SendKeys.SendWait(vbBack)
                SendKeys.SendWait(",")


        End Select

    End Sub

    ''' <summary>
    ''' Enter is turned into Tab and marked as handled, so the focused control does not act on it.
    ''' Esc closes the form.
    ''' </summary>
    Private Sub FRM_Fattura_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        Dim ACode As Short
        ACode = Asc(e.KeyChar)

        Select Case ACode

            Case &HD 'Enter
                SendKeys.Send(My.Resources._FRM_Fattura.tab)
                ACode = 0
                e.Handled = True

            Case &H1B ' Esc
                Me.Close()

        End Select
    End Sub

    ''' <summary>
    ''' Uses the shared ObjStampe field for a temporary object and leaves it set to Nothing.
    ''' ObjStampe must therefore be created again before ValorizzaCampiOggetto runs.
    ''' </summary>
    Private Sub RestituisciProgressivo()

        ObjStampe = New CLS_Stampe
        TXT_NumPreventivo.Text = ObjStampe.RestituisciProgresivo(TXT_TipoFattura.Text)
        ObjStampe.ChiudiConnessione()
        ObjStampe = Nothing
    End Sub

    ''' <summary>
    ''' A quote cannot be paid or unload stock, so both boxes are unchecked and disabled. Every
    ''' other type enables both and checks the unload box by default. The number is fetched after
    ''' the type changes, so it matches the newly selected type.
    ''' </summary>
    Private Sub TXT_TipoFattura_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TXT_TipoFattura.SelectedIndexChanged

        Select Case TXT_TipoFattura.Text

            Case My.Resources._FRM_Fattura.Preventivo '"Preventivo"
                CHK_Pagato.Checked = False
                CHK_Pagato.Enabled = False
                CK_ScaricaMagazzino.Checked = False
                CK_ScaricaMagazzino.Enabled = False


            Case Else
                CK_ScaricaMagazzino.Enabled = True
                CHK_Pagato.Enabled = True
                CK_ScaricaMagazzino.Checked = True
                CK_ScaricaMagazzino.Enabled = True


        End Select

        RestituisciProgressivo()
        ImpostaVisibilitaSpedizione()

    End Sub

    ''' <summary>
    ''' The shipping group shows only for the invoice and transport-document types. While it is
    ''' hidden, ValorizzaCampiOggetto does not read the carrier.
    ''' </summary>
    Private Sub ImpostaVisibilitaSpedizione()

        Select Case TXT_TipoFattura.Text
            Case My.Resources._FRM_Fattura.Fattura, My.Resources._FRM_Fattura.DPointdPointT
                GPB_Spedizione.Visible = True
            Case Else
                GPB_Spedizione.Visible = False
        End Select

    End Sub

    ''' <summary>
    ''' Uses TXT_Iva3 as the rate. For example, taxable 100 and rate 22 give 100 * 22 / 100 = 22,
    ''' shown with two decimals in the current culture. An empty or zero rate blanks TXT_TotIva. A
    ''' non-numeric rate shows a message and leaves TXT_TotIva unchanged. An empty taxable amount
    ''' counts as 0.
    ''' </summary>
    Private Sub CalcolaTOTiva()
        Dim iva As Double
        Dim imponibile As Double
        If TXT_Iva3.Text <> "" Then
            If IsNumeric(TXT_Iva3.Text) = False Then
                MsgBox(My.Resources._FRM_Fattura.Attenzioneinserirevalorenumericoperlapercentualediiva)
                Exit Sub
            End If
        End If

        If TXT_Imponibile.Text <> "" Then
            imponibile = CDbl(TXT_Imponibile.Text)
        End If

        If TXT_Iva3.Text <> "" Then
            iva = CDbl(TXT_Iva3.Text)
        Else
            TXT_TotIva.Text = ""
            Exit Sub
        End If

        If iva = 0 Then
            TXT_TotIva.Text = ""
        Else
            TXT_TotIva.Text = imponibile * iva / 100
            TXT_TotIva.Text = FormatNumber(TXT_TotIva.Text, 2)
        End If

    End Sub

    ''' <summary>
    ''' Opens the article list. A code that starts with "*" is looked up through CercaArticoloNero
    ''' with the asterisks removed and skips the stock check. Because OrElse short-circuits,
    ''' GetGiacenzaArticolo only ever receives codes without the asterisk. Any other article is
    ''' added at row Riga when its stock is above 0, or when the user confirms the load despite no
    ''' stock.
    ''' </summary>
    Private Sub ListaArticoli(Optional Riga As Integer = 0)

        Dim SenzaMovimenti As Boolean = False
        ObjArticoli = New CLS_Articoli
        Dim fListaArticoli As New FRM_ListaArticoli

        fListaArticoli.ShowDialog()

        If fListaArticoli.DialogResult = Windows.Forms.DialogResult.OK Then

            If Mid(fListaArticoli.Codice_Selezionato, 1, 1) = "*" Then
                ObjArticoli.CercaArticoloNero("CodArticolo", "", Replace(fListaArticoli.Codice_Selezionato, "*", ""))
                SenzaMovimenti = True
            Else
                ObjArticoli.CercaArticolo("CodArticolo", "", fListaArticoli.Codice_Selezionato)
            End If

            If SenzaMovimenti = True OrElse (ObjArticoli.GetGiacenzaArticolo(fListaArticoli.Codice_Selezionato) > 0) Then
                CaricaRigaArticoloDatagrid(Riga)
            Else
                If MsgBox(My.Resources._FRM_Fattura.Articolofinitoeseguireilcarico, MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "") = MsgBoxResult.Yes Then
                    CaricaRigaArticoloDatagrid(Riga)
                End If
            End If


        End If

        ' The connection is closed whatever the dialog result was, including when the list was
        ' cancelled.
        ObjArticoli.ChiudiCOnnessione()
        ObjArticoli = Nothing


    End Sub
#End Region

End Class
