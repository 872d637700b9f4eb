' Provides a form to view, create, edit, delete and page through news items (title, text, date)
' stored in MySQL through CLS_news. Each database action opens the shared ConMysql through Connect
' and builds a fresh CLS_news on it. It then copies between that object and the three text boxes
' with CaricaVariabiliOggetto or SalvaVariabiliOggetto, drops the object and closes the
' connection. CodNews holds the key on display, and zero means none, which decides insert versus
' update in Salva. The toolbar switches between browse mode and edit mode, and ControllaPOsizione
' then sets the paging buttons from the first and last keys.
Imports MySql.Data.MySqlClient
Public Class FRM_News
    ''' <summary>
    ''' Key of the item on display; 0 means none, which makes Salva insert and Cancella do nothing.
    ''' It is Public so the opener can preset it before Load.
    ''' </summary>
    Public CodNews As Long
    ''' <summary>
    ''' One connection is reused by every action; each opens it through Connect, which is why Salva
    ''' closes it before calling ModificaNews, which opens it again.
    ''' </summary>
    Dim ConMysql As New MySqlConnection
    ''' <summary>
    ''' Holds a CLS_news only for the span of one action and is set to Nothing afterwards, so
    ''' CaricaVariabiliOggetto and SalvaVariabiliOggetto work only while an action has it assigned.
    ''' </summary>
    Dim ObjNews As CLS_news

    ''' <summary>
    ''' Reads the connection string from CLS_Connessioni on every call. If Open throws it shows a
    ''' message and returns False, and every caller then exits at once.
    ''' </summary>
    Private Function Connect() As Boolean
        '<= visualizza la stringa di connessione modificando nella routine ConnMysql
        Dim obj As New CLS_Connessioni
        Dim conString As String = obj.ConnMysql
        obj = Nothing
        '<=
        Try
            ConMysql.ConnectionString = conString
            ConMysql.Open()
            Return True
        Catch ex As Exception
            MsgBox(My.Resources._FRM_News.Errorenellaconnessionealserver)
            Return False
        End Try

    End Function

    Private Sub FRM_News_Lo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Loads the requested item when the opener preset CodNews; with 0 the other Load handler
        ' moves to the last record instead.
        If CodNews <> 0 Then CercaNews(CodNews)
    End Sub

    ''' <summary>
    ''' The parameter shadows the field, so this loads the given key without changing CodNews;
    ''' callers that need the field updated set it themselves.
    ''' </summary>
    Private Sub CercaNews(ByVal codNews As Long)
        If Not Connect() Then Exit Sub
        ObjNews = New CLS_news(ConMysql)
        ObjNews.CercaNews(codNews, 0)
        Call CaricaVariabiliOggetto()
        ObjNews = Nothing
        ConMysql.Close()
    End Sub

    Private Sub CaricaVariabiliOggetto()
        With ObjNews
            TXT_Data.Text = .Data
            TXT_News.Text = .Testo
            TXT_Titolo.Text = .Titolo
        End With
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)

    End Sub
    ''' <summary>
    ''' Clearing resets CodNews to 0, which is what sends the next Salva down the insert path.
    ''' </summary>
    Private Sub Nuovo()
        Pulisci()
        AbilitaCampi()
        StatoFormIns()
    End Sub

    Private Sub AbilitaCampi()
        TXT_Data.Enabled = True
        TXT_News.Enabled = True
        TXT_Titolo.Enabled = True
    End Sub

    Private Sub DisabilitaCampi()
        TXT_Data.Enabled = False
        TXT_News.Enabled = False
        TXT_Titolo.Enabled = False
    End Sub

    ''' <summary>
    ''' The connection is closed before the modal list opens, so nothing is held open while the user
    ''' chooses. On OK the chosen key becomes current and is shown read-only; any other result
    ''' leaves the form unchanged.
    ''' </summary>
    Private Sub Lista()
        If Not Connect() Then Exit Sub
        Dim ObjLista As New FRM_Lista
        ObjNews = New CLS_news(ConMysql)
        ObjNews.CaricaListaNews(ObjLista.ListView1, ObjLista)
        ObjNews = Nothing
        ConMysql.Close()
        ObjLista.ShowDialog()
        If ObjLista.DialogResult = Windows.Forms.DialogResult.OK Then
            CodNews = ObjLista.Codice_Selezionato
            CercaNews(ObjLista.Codice_Selezionato)
            DisabilitaCampi()
        End If
    End Sub

    ''' <summary>
    ''' Only the title is required; an empty date or text passes.
    ''' </summary>
    Private Function Controllo() As Boolean
        If TXT_Titolo.Text = "" Then
            MsgBox(My.Resources._FRM_News.Attenzioneinserireiltitolodellanews, MsgBoxStyle.Critical, "News")
            Return False
        End If
        Return True

    End Function
    ''' <summary>
    ''' Connect runs before validation, so a connection failure is reported even when the title is
    ''' empty.
    ''' </summary>
    Private Sub Salva()
        If Not Connect() Then Exit Sub


        '<= controlla che tutti i campi obbligatori siano stati riempiti
        If Not Controllo() Then
            ConMysql.Close()
            Exit Sub
        End If

        ' Existing item, so update: the connection is closed here because ModificaNews opens it
        ' again.
        If CodNews <> 0 Then
            ConMysql.Close()
            Call ModificaNews()
            ' annulla clears the fields and jumps to the last record, so after a save the form
            ' shows the newest item rather than the one just edited.
            annulla()
            DisabilitaCampi()
            StatoFormVisual()
            Exit Sub
        End If

        ObjNews = New CLS_news(ConMysql)

        Call SalvaVariabiliOggetto()
        ' Finally closes the connection even if the insert throws; the exception still leaves
        ' Salva, so the reset and message below are skipped.
        Try
            ObjNews.Inseriscitestatanews()
        Finally
            ConMysql.Close()
        End Try

        ObjNews = Nothing

        annulla()
        DisabilitaCampi()
        StatoFormVisual()
        If Err.Number = 0 Then MsgBox(My.Resources._FRM_News.inserimentoavvenutoconsuccesso, MsgBoxStyle.Information, "News")
    End Sub

    ''' <summary>
    ''' Reverse of CaricaVariabiliOggetto: all three boxes are read as text, so it must run after
    ''' ObjNews is created on an open connection.
    ''' </summary>
    Private Sub SalvaVariabiliOggetto()
        With ObjNews
            .Titolo = TXT_Titolo.Text
            .Testo = TXT_News.Text
            .Data = TXT_Data.Text
        End With
    End Sub

    ''' <summary>
    ''' Writes the current box contents over the row keyed by CodNews.
    ''' </summary>
    Private Sub ModificaNews()
        If Not Connect() Then Exit Sub
        ObjNews = New CLS_news(ConMysql)
        Call SalvaVariabiliOggetto()
        ObjNews.Modifica(CodNews)
        ObjNews = Nothing
        ConMysql.Close()
        If Err.Number = 0 Then MsgBox(My.Resources._FRM_News.Modificaavvenutaconsuccesso, MsgBoxStyle.Information, "News")
    End Sub

    ''' <summary>
    ''' Connect runs before the CodNews check, so with no item shown the connection is only opened
    ''' and closed. After deletion Pulisci resets CodNews, leaving an empty form in browse mode.
    ''' </summary>
    Private Sub Cancella()
        If Not Connect() Then Exit Sub
        If CodNews = 0 Then
            ConMysql.Close()
            Exit Sub
        End If
        ObjNews = New CLS_news(ConMysql)
        ObjNews.CancellaNews(CodNews)
        ObjNews = Nothing
        ConMysql.Close()
        MsgBox(My.Resources._FRM_News.Eliminazioneavvenutaconsuccesso, MsgBoxStyle.Information, "News")
        Pulisci()
        DisabilitaCampi()
        StatoFormVisual()
    End Sub

    Private Sub Pulisci()
        CodNews = 0
        TXT_Data.Text = ""
        TXT_News.Text = ""
        TXT_Titolo.Text = ""
    End Sub

    ''' <summary>
    ''' The date comes from a modal frm_Data dialog; on any result other than OK the box keeps its
    ''' value.
    ''' </summary>
    Private Sub CMD_Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Data.Click
        Dim f As New frm_Data
        f.ShowDialog()
        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Data.Text = f.in_DataSelezionata
        End If
    End Sub

    ''' <summary>
    ''' Dispatch is by the button's Tag string, which Traduci sets from the same resources.
    ''' </summary>
    Private Sub TLB_Form_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles TLB_Form.ButtonClick
        ' Tags are compared with resource strings of the current UI culture; "-" and "+" are fixed
        ' Tags for the paging buttons and are not set by Traduci.
        Select Case e.Button.Tag
            Case My.Resources._FRM_News.Esc
                Me.Close()
            Case My.Resources._FRM_News.Salva
                Salva()
            Case My.Resources._FRM_News.Cancella
                Cancella()
            Case My.Resources._FRM_News.Lista
                Lista()
            Case My.Resources._FRM_News.Nuovo
                Nuovo()
            Case My.Resources._FRM_News.Modifica
                AbilitaCampi()
                StatoFormMod()
            Case My.Resources._FRM_News.Nuovo
                Nuovo()
            Case My.Resources._FRM_News.Modifica
                Modifica()
            Case My.Resources._FRM_News.Annulla
                annulla()
            Case "-"
                Indietro()
            Case "+"
                Avanti()
        End Select
    End Sub

    ''' <summary>
    ''' Asks CLS_news for the key after CodNews; a result of 0 means there is none and the form is
    ''' left as it is. In both cases the paging buttons are recomputed for the returned key.
    ''' </summary>
    Private Sub Avanti()
        '<= ===================================================
        If Not Connect() Then Exit Sub
        ObjNews = New CLS_news(ConMysql)
        Dim CodProtocolloadiacente As Long = ObjNews.RestituisciSuccessivoCodprocollo(CodNews)
        ' Lets pending window messages run between the lookup and the load.
        System.Windows.Forms.Application.DoEvents()
        If CodProtocolloadiacente <> 0 Then
            ObjNews.CercaNews(CodProtocolloadiacente, 0)
            Call CaricaVariabiliOggetto()
            DisabilitaCampi()
            CodNews = CodProtocolloadiacente
        End If
        '<= ===================================================
        ObjNews = Nothing
        ConMysql.Close()
        ControllaPOsizione(CodProtocolloadiacente)
    End Sub
    ''' <summary>
    ''' Mirror of Avanti, using the key before CodNews.
    ''' </summary>
    Private Sub Indietro()
        '<= ===================================================
        If Not Connect() Then Exit Sub
        ObjNews = New CLS_news(ConMysql)
        Dim CodProtocolloadiacente As Long = ObjNews.RestituisciPrecedenteCodprocollo(CodNews)
        If CodProtocolloadiacente <> 0 Then
            ObjNews.CercaNews(CodProtocolloadiacente, 0)
            Call CaricaVariabiliOggetto()
            DisabilitaCampi()
            CodNews = CodProtocolloadiacente
        End If
        ConMysql.Close()
        '<= ===================================================
        ObjNews = Nothing
        ControllaPOsizione(CodProtocolloadiacente)
    End Sub
    ''' <summary>
    ''' Shows the record whose key RestituisciUltimo returns; 0, as with an empty table, leaves the
    ''' fields as they were.
    ''' </summary>
    Private Sub VaiAUltimoRecord()
        '<= ===================================================
        If Not Connect() Then Exit Sub
        ObjNews = New CLS_news(ConMysql)
        Dim codicee As Long = ObjNews.RestituisciUltimo
        If codicee <> 0 Then
            ObjNews.CercaNews(codicee, 0)
            Call CaricaVariabiliOggetto()
            DisabilitaCampi()
            CodNews = codicee
        End If
        ObjNews = Nothing
        ConMysql.Close()
        '<= ===================================================
        ControllaPOsizione(codicee)
    End Sub

    ''' <summary>
    ''' Clearing the fields and CodNews before moving to the last record means an empty table leaves
    ''' a blank form with no current item.
    ''' </summary>
    Private Sub annulla()
        TXT_Data.Text = ""
        TXT_News.Text = ""
        TXT_Titolo.Text = ""
        CodNews = 0
        VaiAUltimoRecord()
        StatoFormVisual()
    End Sub
    ''' <summary>
    ''' Enables editing of the item on display; CodNews stays set, so the next Salva takes the
    ''' update path.
    ''' </summary>
    Private Sub Modifica()
        StatoFormMod()
        AbilitaCampi()
    End Sub
    ''' <summary>
    ''' Opens its own connection, so callers must already have closed theirs, as Avanti, Indietro
    ''' and VaiAUltimoRecord do.
    ''' </summary>
    Private Sub ControllaPOsizione(ByVal codProtocollo As Long)
        If Not Connect() Then Exit Sub
        ObjNews = New CLS_news(ConMysql)
        Dim Primo As Long = ObjNews.RestituisciPrimo
        Dim Ultimo As Long = ObjNews.RestituisciUltimo
        ObjNews = Nothing
        ConMysql.Close()
        ' Both 0 means no records, and equal keys mean a single record; in either case there is
        ' nowhere to page to.
        If Primo = 0 And Ultimo = 0 Then 'nessuno dei due è pieno
            CMB_Avanti.Enabled = False
            CMB_Indietro.Enabled = False
        ElseIf Primo = Ultimo Then           'hanno lo stesso valore
            CMB_Avanti.Enabled = False
            CMB_Indietro.Enabled = False
        Else
            ' Example with keys 3 to 8: a key of 3 enables only Avanti, 8 only Indietro, and 5
            ' both.
            Select Case codProtocollo
                Case Primo
                    CMB_Avanti.Enabled = True
                    CMB_Indietro.Enabled = False
                Case Ultimo
                    CMB_Avanti.Enabled = False
                    CMB_Indietro.Enabled = True
                Case Else
                    CMB_Avanti.Enabled = True
                    CMB_Indietro.Enabled = True
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Browse mode: every button except Salva and Annulla is enabled.
    ''' </summary>
    Private Sub StatoFormVisual()
        TLB_Form.Enabled = True
        CMB_Nuovo.Enabled = True
        CMB_Modifica.Enabled = True
        CMB_Cancella.Enabled = True
        CMB_Indietro.Enabled = True
        CMB_Avanti.Enabled = True
        CMB_Lista.Enabled = True
        CMB_Stampa.Enabled = True
        CMB_Esci.Enabled = True

        CMB_Salva.Enabled = False
        CMB_Annulla.Enabled = False
    End Sub
    ''' <summary>
    ''' Insert mode: only Salva and Annulla stay enabled, so the user must save or cancel before
    ''' navigating or leaving through Esci.
    ''' </summary>
    Private Sub StatoFormIns()
        TLB_Form.Enabled = True
        CMB_Nuovo.Enabled = False
        CMB_Modifica.Enabled = False
        CMB_Cancella.Enabled = False
        CMB_Indietro.Enabled = False
        CMB_Avanti.Enabled = False
        CMB_Lista.Enabled = False
        CMB_Stampa.Enabled = False
        CMB_Esci.Enabled = False

        CMB_Salva.Enabled = True
        CMB_Annulla.Enabled = True
    End Sub
    ''' <summary>
    ''' Gives the same button set as StatoFormIns, for the edit path.
    ''' </summary>
    Private Sub StatoFormMod()
        TLB_Form.Enabled = True
        CMB_Nuovo.Enabled = False
        CMB_Modifica.Enabled = False
        CMB_Cancella.Enabled = False
        CMB_Indietro.Enabled = False
        CMB_Avanti.Enabled = False
        CMB_Lista.Enabled = False
        CMB_Stampa.Enabled = False
        CMB_Esci.Enabled = False

        CMB_Salva.Enabled = True
        CMB_Annulla.Enabled = True
    End Sub

    ''' <summary>
    ''' The culture is switched only when nameCult differs from it-IT; otherwise the texts set in
    ''' the designer stay as they are.
    ''' </summary>
    Private Sub FRM_News_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '<= carica la lingua scelta dall'utente se questa è diversa dalla lingua di sistema
        If nameCult <> "it-IT" Then
            Dim d As New Globalization.CultureInfo(nameCult)
            ' Setting CurrentUICulture before Traduci makes the My.Resources lookups in Traduci
            ' return strings for the chosen language.
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Call Traduci()
        End If
        ' The form starts read-only in browse mode, showing the item the caller asked for or the last.
        DisabilitaCampi()
        StatoFormVisual()
        ' With a preset CodNews this is skipped, and FRM_News_Lo loads the requested item instead.
        If CodNews = 0 Then VaiAUltimoRecord()

    End Sub

    ''' <summary>
    ''' Replaces labels, help strings and fonts with resource values, and the font family name also
    ''' comes from resources. Each button's Tag gets the same string as its Text, so the Select Case
    ''' in TLB_Form_ButtonClick still matches after translation.
    ''' </summary>
    Private Sub Traduci()
        TXT_Titolo.Font = New Font(My.Resources._FRM_News.MicrosoftSansSerif, 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(TXT_Titolo, My.Resources._FRM_News.TitolodellaNewsdaSalvare)
        TXT_News.Font = New Font(My.Resources._FRM_News.MicrosoftSansSerif, 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(TXT_News, My.Resources._FRM_News.testoDellanews)
        Label1.Font = New Font(My.Resources._FRM_News.MicrosoftSansSerif, 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label1.Text = My.Resources._FRM_News.Titolo
        Label2.Font = New Font(My.Resources._FRM_News.MicrosoftSansSerif, 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label2.Text = My.Resources._FRM_News.News
        Label3.Font = New Font(My.Resources._FRM_News.MicrosoftSansSerif, 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label3.Text = My.Resources._FRM_News.Data
        TXT_Data.Font = New Font(My.Resources._FRM_News.MicrosoftSansSerif, 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(TXT_Data, My.Resources._FRM_News.Datadellanews)
        CMD_Data.Font = New Font(My.Resources._FRM_News.MicrosoftSansSerif, 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CMD_Data.Text = My.Resources._FRM_News.PointPointPoint
        CMB_Nuovo.Tag = My.Resources._FRM_News.Nuovo
        CMB_Nuovo.Text = My.Resources._FRM_News.Nuovo
        CMB_Salva.Tag = My.Resources._FRM_News.Salva
        CMB_Salva.Text = My.Resources._FRM_News.Salva
        CMB_Modifica.Tag = My.Resources._FRM_News.Modifica
        CMB_Modifica.Text = My.Resources._FRM_News.Modifica
        CMB_Annulla.Tag = My.Resources._FRM_News.Annulla
        CMB_Annulla.Text = My.Resources._FRM_News.Annulla
        CMB_Cancella.Tag = My.Resources._FRM_News.Cancella
        CMB_Cancella.Text = My.Resources._FRM_News.Cancella
        CMB_Lista.Tag = My.Resources._FRM_News.Lista
        CMB_Lista.Text = My.Resources._FRM_News.Lista
        CMB_Stampa.Tag = My.Resources._FRM_News.Stampa
        CMB_Stampa.Text = My.Resources._FRM_News.Stampa
        CMB_Esci.Tag = My.Resources._FRM_News.Esc
        CMB_Esci.Text = My.Resources._FRM_News.Esc
        Me.Text = My.Resources._FRM_News.News
    End Sub
End Class
