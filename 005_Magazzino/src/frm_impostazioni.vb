Imports System.Globalization
Imports System.Threading
Public Class FRM_Impostazioni

    'Classe Impostazioni
    Dim ObjImpostazioni As CLS_Impostazioni
    
    ' questa sub governa tutte le voci della toolbar
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        ' Buttons are matched by Tag, not Text, because Traduci rewrites the Text of the buttons
        ' but never their Tag.
        Select Case e.Button.Tag
            Case "Esci"
                Me.Close()
            Case "Salva"
                Salva()
            Case Else

        End Select
    End Sub

    Private Sub Salva()

        ' funzione che controlla e inserisce e/o modifica i dati sul db
        ' prima di ogni Salva() controlla se non ci sono campi obbligatori vuoti

        If Controllo() = False Then
            'se Controllo() = False allora esce e bisogna riprovare ad inserire dati manualmente nelle TextBox
            Exit Sub
        End If

        ' The object is created only after validation, so a failed check opens nothing.
        ObjImpostazioni = New CLS_Impostazioni

        ' dopo aver effettuato il controllo sulle textbox si procede al salvataggio dei dati dentro le variabili membro dell'oggetto'
        SalvaVariabiliOggetto()
                
        ' A count of zero means the first insert. Any other count updates the existing record.
        Select Case ObjImpostazioni.RestituisciNumRecordImpostazioni
            Case 0 'vuol dire che non è mai stata salvata una impostazione e quindi bisogna fare la prima insert
                ObjImpostazioni.inserisci()
            Case Else 'esiste già un record di impostazioni, quindi si modifica
                ObjImpostazioni.modifica()
        End Select

        ObjImpostazioni.chiudiconnessione()
        ObjImpostazioni = Nothing
        ' The saved settings are read only at startup, so the changes take effect after a restart.
        MsgBox(My.Resources._FRM_Impostazioni.ImpostazionisalvateCorrettamenteriavviareilprogrammaperrendereeffettivelemodifiche, MsgBoxStyle.Information, _
                   "Impostazioni")


    End Sub

    Private Sub SalvaVariabiliOggetto()

        With ObjImpostazioni

            ' The hidden code box is filled only by the warehouse list or by the loaded settings.
            ' Controllo has already rejected an empty code.
            If TXT_CodMagazzino.Text <> "" Then .MagazzinoScarico = TXT_CodMagazzino.Text
            .PrezziConIva = CHK_PrezziConIva.Checked
            .SaldoPedaneInStampa = CHK_PedaneNoteStampa.Checked
            ' The VAT rate is read only while the group is enabled, which follows the
            ' prices-with-VAT box. CInt rounds decimals to even, so "22,5" in an Italian culture
            ' saves 22, and text beyond the Int32 range passes Controllo but raises an overflow
            ' here.
            If GRP_GestioneIva.Enabled = True Then .IvaPredefinita = CInt(TXT_IvaPredefinita.Text)

        End With
    End Sub

    Private Sub CaricaVariabiliOggetto()

        ' carica gli attributi dell'oggetto dentro le textbox

        With ObjImpostazioni

            ' magazzino scarico impostato
            TXT_CodMagazzino.Text = .MagazzinoScarico

            ' descrizione magazzino scarico
            TXT_MagazzinoScarico.Text = .DescMagazzino

            ' visualizzazione prezzi con iva 
            CHK_PrezziConIva.Checked = .PrezziConIva

            ' visualizzazione dei crediti pedane nella sezione note della stampa
            CHK_PedaneNoteStampa.Checked = .SaldoPedaneInStampa

            ' iva predefinita
            TXT_IvaPredefinita.Text = .IvaPredefinita

        End With
    End Sub

    ''' <summary>
    ''' The checks stop at the first failure, so the user sees one message at a time. The warehouse
    ''' is checked before VAT.
    ''' </summary>
    Private Function Controllo() As Boolean

        ' controlla che non ci siano postazioni rimaste vuote

        'controlla che se non è stato inserito il magazzino allora esce 

        If TXT_CodMagazzino.Text = "" Then
            MsgBox(My.Resources._FRM_Impostazioni.Attenzioneselezionareilmagazzinoperloscarico, MsgBoxStyle.Critical, "Impostazioni")
            Controllo = False
            Exit Function
        End If


        ' se la gestione iva è abilitata, l'iva predefinita deve essere inserita e numerica

        If GRP_GestioneIva.Enabled = True Then

            If TXT_IvaPredefinita.Text = "" Then
                MsgBox(My.Resources._FRM_Impostazioni.Attenzionelivapredefinita, MsgBoxStyle.Critical, "Impostazioni")
                Controllo = False
                Exit Function
            End If

            ' IsNumeric accepts decimals, negatives and text in the current culture. The integer
            ' conversion happens later, in SalvaVariabiliOggetto.
            If IsNumeric(TXT_IvaPredefinita.Text) = False Then
                MsgBox(My.Resources._FRM_Impostazioni.Attenzioneinserirevalorenumericoperlivapredefinita, MsgBoxStyle.Critical, "Impostazioni")
                Controllo = False
                Exit Function
            End If

        End If

        Controllo = True

    End Function

    ' bottone per la ricerca dei magazzini presenti
    Private Sub CMD_ListaMagazzini_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaMagazzini.Click

        Dim Objform As New FRM_Lista
        Dim ObjMagazzino As New CLS_Magazzino(True)

        ' The list is filled and its connection closed before the dialog opens, so no connection
        ' stays open while the user picks.
        ObjMagazzino.caricalistamagazzino(Objform.ListView1, Objform, "")
        ObjMagazzino.chiudiconnessione()
        ObjMagazzino = Nothing
        Objform.ShowDialog()

        ' On cancel, both the description and the hidden code keep their previous values.
        If Objform.DialogResult = Windows.Forms.DialogResult.OK Then
            ' prende la descrizione magazzino e la mette nella textbox dei magazzini
            TXT_MagazzinoScarico.Text = Objform.Descrizione_Selezionata

            ' prende il codice del magazzino e lo inserisce nella textbox codice magazzino che è invisibile
            TXT_CodMagazzino.Text = Objform.Codice_Selezionato
        End If
        Objform.Dispose()

    End Sub

    Private Sub TXT_MagazzinoScarico_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_MagazzinoScarico.TextChanged

        ' se la casella di testo del magazzino scarico viene svuotata, 
        ' bisogna svuotare anche la textbox contenente il codice del magazzino, in modo tale che non si possa salvare se non si è selezionato un magazzino

        If TXT_MagazzinoScarico.Text = "" Then TXT_CodMagazzino.Text = ""

    End Sub

    Private Sub frm_Impostazioni_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' se la cultura è diversa da it-IT, allora si traduce tutto

        Dim cinfo As CultureInfo
        ' Only the UI culture is switched. The designer texts are Italian, so Traduci runs only
        ' for other cultures and before the settings are loaded.
        If nameCult <> "it-IT" Then
            cinfo = New CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
            Traduci()
        End If

        CaricaImpostazioni()

    End Sub

    Private Sub CaricaImpostazioni()
        ' The connection is closed right after reading, and Salva creates a new object for
        ' writing.
        ObjImpostazioni = New CLS_Impostazioni
        ObjImpostazioni.CercaImpostazioni()
        CaricaVariabiliOggetto()
        ObjImpostazioni.chiudiconnessione()
        ObjImpostazioni = Nothing

        ' Setting Checked while loading raises CheckedChanged only when the value changes, so this
        ' explicit call also sets the VAT group when the loaded value leaves the box unchecked.
        AbilitaIva()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GRP_GestioneIva.Enter

    End Sub


    Private Sub CHK_PrezziConIva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_PrezziConIva.CheckedChanged
        AbilitaIva()
    End Sub
    Private Sub AbilitaIva()
        If CHK_PrezziConIva.Checked = True Then
            GRP_GestioneIva.Enabled = True
        Else
            GRP_GestioneIva.Enabled = False
        End If
    End Sub

    Private Sub Traduci()
        StatusBar1.Font = New System.Drawing.Font(My.Resources._FRM_Impostazioni.MicrosoftSansSerif, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Text = My.Resources._FRM_Impostazioni.MagazzinoScarico
        ToolBarButton1.Text = My.Resources._FRM_Impostazioni.Nuovo
        ToolBarButton2.Text = My.Resources._FRM_Impostazioni.Salva
        ToolBarButton4.Text = My.Resources._FRM_Impostazioni.Lista
        ToolBarButton5.Text = My.Resources._FRM_Impostazioni.Modifica
        ToolBarButton6.Text = My.Resources._FRM_Impostazioni.Stampa
        ToolBarButton7.Text = My.Resources._FRM_Impostazioni.Annulla
        ToolBarButton9.Text = My.Resources._FRM_Impostazioni.Cancella
        ToolBarButton10.Text = My.Resources._FRM_Impostazioni.Esci
        CMD_ListaMagazzini.Text = My.Resources._FRM_Impostazioni.PointPointPoint
        HelpProvider1.SetHelpString(CHK_PedaneNoteStampa, My.Resources._FRM_Impostazioni.visualizzailsaldopedanenellasezionenotedellastampa)
        CHK_PedaneNoteStampa.Text = My.Resources._FRM_Impostazioni.VisualizzaCreditoPedaneinnotestampa
        HelpProvider1.SetHelpString(CHK_PrezziConIva, My.Resources._FRM_Impostazioni.Visualizzaivariprezzicomprensividiiva)
        CHK_PrezziConIva.Text = My.Resources._FRM_Impostazioni.visualizzaprezziconiva
        HelpProvider1.SetHelpString(TXT_IvaPredefinita, My.Resources._FRM_Impostazioni.TXT_IvaPredefinitaPointHelpString)
        Label3.Text = My.Resources._FRM_Impostazioni.ivapredefinita
        GRP_GestioneIva.Text = My.Resources._FRM_Impostazioni.Gestioneiva
        Label2.Text = My.Resources._FRM_Impostazioni.senonsonostatiancoraimmessimagazzininelprogrammaandaresutabelleepoi
        Me.Text = My.Resources._FRM_Impostazioni.Impostazioni
    End Sub
End Class
