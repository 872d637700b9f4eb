' Drives a form for recording pallet sales to a carrier: the user picks a pallet type, a carrier
' and a date from modal lists, enters quantities, price and notes, and saves through
' Cls_VenditaPedane. The CodVendita field holds the state: zero means a new record, so Salva
' inserts, and any other value means Lista loaded an existing sale, so Salva updates it and
' Cancella can delete it. Each toolbar action builds a fresh ObjVendita, copies the text boxes to
' or from it, and releases it. The input fields stay disabled until Nuovo or a loaded sale enables
' them.
Imports System.Threading, System.Globalization
Imports System.IO
Public Class FRM_VenditaPedane
    ''' <summary>
    ''' Each handler creates its own helper object and sets it back to Nothing, so no data-access
    ''' object outlives a single action.
    ''' </summary>
    Private ObjPedane As CLS_Pedane
    Private ObjAnagrafiche As CLS_Anagrafiche
    Private ObjVendita As Cls_VenditaPedane
    ''' <summary>
    ''' A Long compared with Nothing is compared with 0, so 0 means that no saved sale is loaded.
    ''' </summary>
    Private CodVendita As Long


    Private Sub CMD_ListaPedane_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaPedane.Click
        ' Only the pallet code goes into the saved sale; the description is just for display.
        ObjPedane = New CLS_Pedane(True)
        Dim ListaPedane As New FRM_Lista

        Call ObjPedane.CaricaListaPedane(ListaPedane.ListView1, ListaPedane, "")
        ListaPedane.ShowDialog()
        If ListaPedane.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Pedana.Text = ListaPedane.Descrizione_Selezionata
            TXT_CodPedana.Text = ListaPedane.Codice_Selezionato
        End If
        ObjPedane = Nothing
    End Sub

    Private Sub CMD_ListaAnagrafiche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaAnagrafiche.Click
        ObjAnagrafiche = New CLS_Anagrafiche
        Dim ListaAnagrafiche As New FRM_Lista
        ' The connection is closed before the dialog opens, so the list stays open without holding
        ' a database connection.
        Call ObjAnagrafiche.CaricaListaAnagrafiche(ListaAnagrafiche.ListView1, ListaAnagrafiche, False, False, False, False, False, False, False, False)
        Call ObjAnagrafiche.ChiudiCOnnessione()
        ObjAnagrafiche = Nothing

        ListaAnagrafiche.ShowDialog()

        If ListaAnagrafiche.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Trasportatore.Text = ListaAnagrafiche.Descrizione_Selezionata
            TXT_CodTrasportatore.Text = ListaAnagrafiche.Codice_Selezionato
        End If


    End Sub

    Private Sub CMD_Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Data.Click
        Dim ObjData As New frm_Data
        ObjData.ShowDialog()
        If ObjData.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Only an OK result replaces the date, so cancelling keeps the previous value.
            TXT_Data.Text = ObjData.in_DataSelezionata

        End If
    End Sub

    Private Sub TXT_QuantitaRicevuta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_QuantitaRicevuta.TextChanged
        ' An empty box is allowed while the user is typing, and it is also what Annulla writes.
        If TXT_QuantitaRicevuta.Text = "" Then Exit Sub

        If IsNumeric(TXT_QuantitaRicevuta.Text) = False Then
            MsgBox(My.Resources._FRM_VenditaPedane.Attenzioneinserirevalorenumericoperquantitaricevuta, MsgBoxStyle.Critical, "PEdane")
            TXT_QuantitaRicevuta.Focus()
            ' Selecting the whole text lets the next keystroke replace the bad value, so the user
            ' need not delete it first.
            TXT_QuantitaRicevuta.SelectionStart = 0
            TXT_QuantitaRicevuta.SelectionLength = Len(TXT_QuantitaRicevuta.Text)
            Exit Sub
        End If

    End Sub

    Private Sub TXT_QuantitaData_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_QuantitaData.TextChanged
        If TXT_QuantitaData.Text = "" Then Exit Sub

        If IsNumeric(TXT_QuantitaData.Text) = False Then
            MsgBox(My.Resources._FRM_VenditaPedane.Attenzioneinserirevalorenumericoperquantitadata, MsgBoxStyle.Critical, "PEdane")
            TXT_QuantitaData.Focus()
            TXT_QuantitaData.SelectionStart = 0
            TXT_QuantitaData.SelectionLength = Len(TXT_QuantitaData.Text)
            Exit Sub
        End If
    End Sub

    Private Sub TXT_Prezzo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Prezzo.TextChanged
        If TXT_Prezzo.Text = "" Then Exit Sub

        If IsNumeric(TXT_Prezzo.Text) = False Then
            MsgBox(My.Resources._FRM_VenditaPedane.Attenzioneinserirevalorenumericoperprezzo, MsgBoxStyle.Critical, "PEdane")
            TXT_Prezzo.Focus()
            TXT_Prezzo.SelectionStart = 0
            TXT_Prezzo.SelectionLength = Len(TXT_Prezzo.Text)
            Exit Sub
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'RECUPERO LA VERSIONE DI WINDOWS X IMPOSTARE LE FINESTRE DEL PROGRAMMA NELLA LINGUA DI WINDOWS
        If nameCult <> "it-IT" Then
            Dim NewCult As New CultureInfo(nameCult)
            Dim MyThread As System.Threading.Thread
            MyThread = System.Threading.Thread.CurrentThread()
            ' The UI culture is set before Traduci because the generated My.Resources lookups use
            ' the current UI culture when none is forced.
            MyThread.CurrentUICulture = New CultureInfo(nameCult)
            Traduci()
        End If
        ' Fields start locked, and only Nuovo or a sale chosen in Lista unlocks them.
        DisabilitaCampi()
    End Sub
    Private Function ControllaAnnoInCorso() As Boolean

        'PRENDO LA DATA DAL FILE DI SISTEMA SALVATA PRECEDENTEMENTE
        Dim FILEDATA As New System.IO.FileStream(Application.StartupPath & My.Resources._FRM_VenditaPedane.YmapiPointdll, IO.FileMode.Open, System.IO.FileAccess.Read)
        Dim readFileData As New System.IO.StreamReader(FILEDATA)
        Dim DataSistema As Long
        ' The first line of the file is converted to a Long and compared as a year. For example,
        ' if the file holds a year one greater than Today.Year, the message is shown and the
        ' result is True.
        DataSistema = readFileData.ReadLine()
        Dim DataOGGI As Long
        DataOGGI = Today.Year
        If DataOGGI < DataSistema Then
            MsgBox(My.Resources._FRM_VenditaPedane.AttenzioneEstatacambiataladatadisistemasipregadiReimpostarlaperladataincorso, MsgBoxStyle.Critical, "Gestione Magazzino")
            Return True

        Else
            Return False
        End If
    End Function
    Private Function ControllaScadenza() As Boolean

        'PRENDO LA DATA DAL FILE DI SISTEMA SALVATA PRECEDENTEMENTE
        Dim FILEDATA As New System.IO.FileStream(Application.StartupPath & My.Resources._FRM_VenditaPedane.mapiPointdll, IO.FileMode.Open, System.IO.FileAccess.Read)
        Dim readFileData As New System.IO.StreamReader(FILEDATA)
        Dim DataSistema As String
        DataSistema = readFileData.ReadLine()

        Dim GG As Long
        ' GG is the number of days from today to the date stored in the file. It is positive while
        ' that date is still ahead.
        GG = DateDiff(DateInterval.Day, DateTime.Now.Date, CDate(DataSistema))
        Select Case GG
            ' Cases are tested in order. At 30 or more days the result is silently False, at 0 or
            ' fewer the form closes, and from 1 to 29 the countdown is shown.
            Case Is >= 30
                FILEDATA.Close()
                readFileData.Close()
                ControllaScadenza = False
            Case Is <= 0
                FILEDATA.Close()
                readFileData.Close()
                ControllaScadenza = True
                MsgBox(My.Resources._FRM_VenditaPedane.Finitoperiododiprovadelprogramma, MsgBoxStyle.Information, "Gestione Magazzino")
                ' This sets the return value before closing the form, so the caller still receives
                ' True.
                Me.Close()

            Case Is > -1
                FILEDATA.Close()
                readFileData.Close()
                ControllaScadenza = False
                TXT_Scadenza.Visible = True
                ' For example, with a stored date 12 days ahead, GG is 12 and the label shows the
                ' resource text followed by 12.
                TXT_Scadenza.Text = My.Resources._FRM_VenditaPedane.NPointGGscadenza & GG
            Case Else
                FILEDATA.Close()
                readFileData.Close()
                ControllaScadenza = False
        End Select

    End Function
    Private Sub ScriviHandle()
        ' The path is relative, so the file is created in the current working directory and any
        ' earlier copy is overwritten.
        Dim sw1 As StreamWriter = File.CreateText(My.Resources._FRM_VenditaPedane.logPointtxt)
        sw1.WriteLine(Me.Handle.ToString)
        sw1.Close()
    End Sub
   
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        ' Dispatch uses each button's Tag, not its caption, so translated captions do not affect
        ' it. A tag not listed here does nothing.
        Select Case e.Button.Tag

            Case "Esc"
                Me.Close()
            Case "Nuovo"
                Call Nuovo()
            Case "Salva"
                Call Salva()
            Case "Lista"
                Call Lista()
            Case "Cancella"
                Call Cancella()
            Case "Stampa"
                Call Stampa()
            Case "Annulla"
                Call Annulla()
                ' Annulla only clears the values, so the fields must also be locked again here.
                Call DisabilitaCampi()
        End Select
    End Sub
    Private Sub Stampa()


        ' This only runs when no sale is loaded. It then adopts the code from
        ' restituisciUltimaVendita, so a later Salva would update that sale rather than insert a
        ' new one.
        If CodVendita = Nothing Then
            ObjVendita = New Cls_VenditaPedane(True)
            CodVendita = ObjVendita.restituisciUltimaVendita
            ObjVendita = Nothing
        End If
    End Sub
    Private Sub Cancella()
        If CodVendita = Nothing Then Exit Sub

        ObjVendita = New Cls_VenditaPedane(True)
        Call ObjVendita.CancellaVendita(CodVendita)
        ObjVendita = Nothing

        ' The success message and form reset depend on Err.Number still being 0 after the call.
        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_VenditaPedane.ELiminazioneavvenutaconsuccesso, MsgBoxStyle.Information, "Pedane")
            Call Annulla()
            Call DisabilitaCampi()
        End If

    End Sub
    Private Sub Lista()
        Dim ListaPedane As New FRM_ListaVenditaPedane
        ObjVendita = New Cls_VenditaPedane(True)
        ' ObjVendita is kept alive past the dialog because CercaVendita and CaricaVariabiliOggetto
        ' read from this same instance.
        Call ObjVendita.CaricaListaVendita(ListaPedane.ListView1, ListaPedane, "", 0, 0, "", "")
        ListaPedane.ShowDialog()
        If ListaPedane.DialogResult = Windows.Forms.DialogResult.OK Then
            CodVendita = ListaPedane.Codice_Selezionato
            ' This must run before CaricaVariabiliOggetto, which copies the properties filled here
            ' into the text boxes.
            Call ObjVendita.CercaVendita(CodVendita)

            Call CaricaVariabiliOggetto()
            Call AbilitaCampi()
        End If
        ObjVendita = Nothing
    End Sub
    Private Sub Salva()
        ' Validation runs first, so neither an insert nor an update starts without a pallet and a
        ' carrier.
        If Controllo() = False Then Exit Sub


        ' A nonzero code means the form shows a sale loaded through Lista, so saving updates it
        ' instead of adding a duplicate.
        If Not CodVendita = Nothing Then
            Call Modifica()
            Exit Sub
        End If


        ObjVendita = New Cls_VenditaPedane(True)
        ' ObjVendita must already exist here because SalvaVariabiliOggetto writes into it through
        ' With.
        Call SalvaVariabiliOggetto()
        Call ObjVendita.InserisciVendita()
        ObjVendita = Nothing

        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_VenditaPedane.Inserimentoavvenutoconsuccesso, MsgBoxStyle.Information, "Pedane")
            Call Annulla()
            Call DisabilitaCampi()
        End If
    End Sub
    Private Sub Modifica()
        ObjVendita = New Cls_VenditaPedane(True)
        Call SalvaVariabiliOggetto()
        Call ObjVendita.Modifica(CodVendita)
        ObjVendita = Nothing

        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_VenditaPedane.Modificaavvenutoconsuccesso, MsgBoxStyle.Information, "Pedane")
            ' Clearing after a successful update also resets CodVendita to 0, so the next save is
            ' an insert.
            Call Annulla()
            Call DisabilitaCampi()
        End If
    End Sub
    Private Function Controllo() As Boolean
        ' Only the hidden code boxes are checked, and they are filled only by the list dialogs.
        ' The pallet is checked before the carrier, so only one message is shown at a time.
        If TXT_CodPedana.Text = "" Then
            MsgBox(My.Resources._FRM_VenditaPedane.AttenzioneinserirePedana, MsgBoxStyle.Critical, "Pedane")
            Return False
        End If
        If TXT_CodTrasportatore.Text = "" Then
            MsgBox(My.Resources._FRM_VenditaPedane.AttenzioneinserireTrasportatore, MsgBoxStyle.Critical, "Pedane")
            Return False
        End If
        Return True
    End Function
    Private Sub SalvaVariabiliOggetto()
        With ObjVendita
            ' Empty numeric boxes are skipped, so those properties keep whatever value the new
            ' object starts with, instead of converting an empty string.
            If Not TXT_Prezzo.Text = "" Then .Prezzo = TXT_Prezzo.Text
            If Not TXT_QuantitaData.Text = "" Then .QuantitaData = TXT_QuantitaData.Text
            If Not TXT_QuantitaRicevuta.Text = "" Then .QuantitaRicevuta = TXT_QuantitaRicevuta.Text

            If Not TXT_CodTrasportatore.Text = "" Then .RcodTrasportatore = TXT_CodTrasportatore.Text
            If Not TXT_CodPedana.Text = "" Then .RcodPedana = TXT_CodPedana.Text



            ' Date and notes are always assigned, even when empty.
            .Data = TXT_Data.Text
            .NoteVendita = TXT_NoteVendita.Text

        End With
    End Sub

    Private Sub CaricaVariabiliOggetto()
        With ObjVendita

            TXT_Prezzo.Text = .Prezzo
            TXT_QuantitaData.Text = .QuantitaData
            TXT_QuantitaRicevuta.Text = .QuantitaRicevuta

            TXT_CodTrasportatore.Text = .RcodTrasportatore
            TXT_CodPedana.Text = .RcodPedana

            TXT_Data.Text = .Data
            TXT_NoteVendita.Text = .NoteVendita

            ' The descriptions come from the object filled by CercaVendita. They are not saved
            ' back, because SalvaVariabiliOggetto writes only the codes.
            TXT_Trasportatore.Text = .Trasportatore
            TXT_Pedana.Text = .Pedana
        End With
    End Sub
    Private Sub Nuovo()
        Call Annulla()
        ' This sets today's date as the default for a new sale. The user can still change it
        ' through CMD_Data.
        TXT_Data.Text = Today.Date
        Call AbilitaCampi()
    End Sub
    Private Sub Annulla()
        TXT_QuantitaRicevuta.Text = ""
        TXT_QuantitaData.Text = ""
        TXT_Prezzo.Text = ""
        TXT_Pedana.Text = ""
        TXT_NoteVendita.Text = ""
        TXT_Data.Text = ""
        TXT_CodPedana.Text = ""
        TXT_CodTrasportatore.Text = ""
        TXT_Trasportatore.Text = ""
        ' Resetting the code to 0 makes the form's next save an insert.
        CodVendita = Nothing
    End Sub
    Private Sub AbilitaCampi()
        TXT_QuantitaRicevuta.Enabled = True
        TXT_QuantitaData.Enabled = True
        TXT_Prezzo.Enabled = True
        TXT_Pedana.Enabled = True
        TXT_NoteVendita.Enabled = True
        TXT_Data.Enabled = True
        TXT_CodPedana.Enabled = True
        TXT_CodTrasportatore.Enabled = True
        TXT_Trasportatore.Enabled = True
    End Sub
    Private Sub DisabilitaCampi()
        TXT_QuantitaRicevuta.Enabled = False
        TXT_QuantitaData.Enabled = False
        TXT_Prezzo.Enabled = False
        TXT_Pedana.Enabled = False
        TXT_NoteVendita.Enabled = False
        TXT_Data.Enabled = False
        TXT_CodPedana.Enabled = False
        TXT_CodTrasportatore.Enabled = False
        TXT_Trasportatore.Enabled = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The balance is per carrier, so it cannot be shown without a selected carrier code.
        If TXT_CodTrasportatore.Text = "" Then
            MsgBox(My.Resources._FRM_VenditaPedane.Attenzioneselezionareiltrasportatorepervisualizzareilsaldo, MsgBoxStyle.Critical, "Saldo")
            Exit Sub
        End If
        Dim ListaVenditePedane As New FRM_Lista
        ObjVendita = New Cls_VenditaPedane(True)
        Call ObjVendita.CaricaListaSaldoTrasportatore(ListaVenditePedane.ListView1, ListaVenditePedane, TXT_CodTrasportatore.Text)
        ' The connection is closed before the modal list opens, as in CMD_ListaAnagrafiche_Click.
        ObjVendita.chiudiconnessione()
        ObjVendita = Nothing


        ListaVenditePedane.ShowDialog()


    End Sub

    Private Sub Traduci()
        ' Each caption is read from the resources of the current UI culture, which Form1_Load sets
        ' before calling this.
        Me.StatusBar1.Text = My.Resources._FRM_VenditaPedane.StatusBarUno
        Me.ToolBarButton1.Text = My.Resources._FRM_VenditaPedane.Nuovo
        Me.ToolBarButton2.Text = My.Resources._FRM_VenditaPedane.Salva
        Me.ToolBarButton4.Text = My.Resources._FRM_VenditaPedane.Lista
        Me.ToolBarButton5.Text = My.Resources._FRM_VenditaPedane.Modifica
        Me.ToolBarButton6.Text = My.Resources._FRM_VenditaPedane.Stampa
        Me.ToolBarButton7.Text = My.Resources._FRM_VenditaPedane.Annulla
        Me.ToolBarButton9.Text = My.Resources._FRM_VenditaPedane.Cancella
        Me.ToolBarButton10.Text = My.Resources._FRM_VenditaPedane.Esc
        Me.Label1.Text = My.Resources._FRM_VenditaPedane.Pedana
        Me.HelpProvider1.SetHelpString(Me.CMD_ListaPedane, My.Resources._FRM_VenditaPedane.visualizzalalistadeltipodipedane)
        ' Both list buttons and the date button share the same resource caption.
        Me.CMD_ListaPedane.Text = My.Resources._FRM_VenditaPedane.PointPointPoint
        Me.HelpProvider1.SetHelpString(Me.CMD_ListaAnagrafiche, My.Resources._FRM_VenditaPedane.visualizzalalistadeiAnagraficheconlasommadellequantitadateericevute)
        Me.CMD_ListaAnagrafiche.Text = My.Resources._FRM_VenditaPedane.PointPointPoint
        Me.Label2.Text = My.Resources._FRM_VenditaPedane.Cliente
        Me.CMD_Data.Text = My.Resources._FRM_VenditaPedane.PointPointPoint
        Me.Label3.Text = My.Resources._FRM_VenditaPedane.Data
        Me.label33.Text = My.Resources._FRM_VenditaPedane.QuantitaRicevuta
        Me.Label5.Text = My.Resources._FRM_VenditaPedane.Note
        Me.Label4.Text = My.Resources._FRM_VenditaPedane.QuantitaData
        Me.Label6.Text = My.Resources._FRM_VenditaPedane.Prezzo
        Me.HelpProvider1.SetHelpString(Me.Button1, My.Resources._FRM_VenditaPedane.Visualizzailsaldoperognipedanadelclienteselezionato)
        Me.Button1.Text = My.Resources._FRM_VenditaPedane.Saldo
        Me.Text = My.Resources._FRM_VenditaPedane.GestionePedane

    End Sub
End Class
