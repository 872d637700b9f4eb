' Exports the selected local warehouse tables to a remote web service and can swap a page on an
' FTP site while the export runs. The toolbar "Esporta" handler validates the date boxes, opens
' the OleDb connection, resolves the company GUID and loads the FTP settings. It then calls
' Esporta, which starts each checked section on its own thread and blocks in ImpostaAttesa until
' the service reports 100 percent. Progress reaches the form through Timer1, whose ticks queue
' invokeMethod on the UI thread to read s.GetStatoUpload and ObjExport's counters. The fields s,
' ObjExport, Conn and FTPguid are shared by the UI thread and the worker threads, and a successful
' run ends by storing the current time as the last upload.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Threading
Imports System.IO
Imports System.Net

Public Class FRM_EsportazioneDati
    ''' <summary>
    ''' Form-level table handed to ImpostaAttesa, which reads only its row count; the worker threads
    ''' load their data into their own local tables.
    ''' </summary>
    Dim DT As New DataTable("Tabella")
    Dim NewValore As String
    ''' <summary>
    ''' NumRecord and Tabella are written by ImpostaAttesa with the row count and section name of
    ''' the current wait.
    ''' </summary>
    Dim NumRecord As Integer
    Dim Tabella As String
    Dim Generico


    ''' <summary>
    ''' Shared export helper. invokeMethod stops updating progress whenever this is Nothing, so it
    ''' has to be assigned before Timer1 runs and cleared only after the export ends.
    ''' </summary>
    Dim ObjExport As CLS_Export
    ''' <summary>
    ''' Stores and returns NewValore with no validation.
    ''' </summary>
    Public Property Valore() As String
        Get
            Valore = NewValore
        End Get
        Set(ByVal Value As String)
            NewValore = Value
        End Set
    End Property

    ''' <summary>
    ''' Opened by ConnectMysql and closed at the end of an export, on both the success path and the
    ''' failure path.
    ''' </summary>
    Dim ConMysql As New MySqlConnection
    ''' <summary>
    ''' OleDb connection that Connect opens; every CLS_Export instance and Get_DT call in this form
    ''' receives it.
    ''' </summary>
    Dim Conn As New OleDbConnection

    ''' <summary>
    ''' FTP host, user, password and last-upload text, all filled by ValorizzavariabiliServer before
    ''' any FTP rename or export runs.
    ''' </summary>
    Dim SitoFtp As String
    Dim User As String
    Dim pass As String
    Dim UltimoUpload As String
    ''' <summary>
    ''' Web service proxy created by Esporta and used at the same time by the worker threads and by
    ''' invokeMethod; SetTimeout changes its timeout for every caller at once.
    ''' </summary>
    Dim s As Magazzino.MagazzinoWEB.Magazzino
    ''' <summary>
    ''' Step marker set by EsportaSupercategorie to 60 and then 70, and by EsportaNazioni to 80.
    ''' </summary>
    Dim IndiceWOrk As Int32
    Dim TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Set to 1 by OnHelloWorldCompleted.
    ''' </summary>
    Private arrivato As Integer

    ''' <summary>
    ''' Fallback progress value that InvokeProgBar1 shows while s.Arrived is 0.
    ''' </summary>
    Private x As Double


    Private Function Connect() As Boolean
        ' Returning early when the connection is already open lets the click handler and Esporta
        ' both call this without reopening it. A failed open shows the error text and returns
        ' False, so callers stop.
        If Conn.State = ConnectionState.Open Then Return True

        Try
            Conn.ConnectionString = strConn

            Conn.Open()
            Return True
        Catch ex As Exception
            MsgBox(My.Resources._FRM_EsportazioneDati.Errorenellaconnessioneallabasedati & " " & Err.Description)
            Return False
        End Try
    End Function

    Private Function ConnectMysql() As Boolean



        ' The MySQL connection string comes from CLS_Connessioni; a failed open shows a message
        ' and returns False instead of rethrowing.
        Dim ObjConnessione As New CLS_Connessioni
        Dim STRconnessione As String = ObjConnessione.ConnMysql
        ObjConnessione = Nothing
        Try
            ConMysql.ConnectionString = STRconnessione
            ConMysql.Open()
            Return True
        Catch ex As Exception
            MsgBox(My.Resources._FRM_EsportazioneDati.Errorenellaconnessionealserver)
            Return False
        End Try

    End Function

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Dim Ritorno1 As Boolean
        ' The button Tag, not its caption, selects the action, so the translated captions set by
        ' Traduci do not affect dispatch.
        Select Case e.Button.Tag

            Case "Esporta"
                ' The order matters. Dates are validated first, the OleDb connection must be open
                ' before ImpostaGUID builds a CLS_Export on it, and ValorizzavariabiliServer must
                ' load the FTP credentials and UltimoUpload before the page swap and Esporta use
                ' them.
                Ritorno1 = controllo()
                If Ritorno1 = False Then Exit Sub
                '2° connessione 
                Ritorno1 = Connect()
                If Ritorno1 = False Then Exit Sub
                ImpostaGUID()
                ValorizzavariabiliServer()
                VisuazizzaPUlsantiControllo()
                ' Timer1 and ObjExport must both be live before Esporta, because ImpostaAttesa
                ' waits for invokeMethod, driven by Timer1, to push the progress bar to 100.
                Timer1.Enabled = True
                ObjExport = New CLS_Export(Conn)
                ' Records whether the FTP rename was done, so the catch block reverses it only in
                ' that case.
                Dim PaginaMostrata As Boolean = False
                Try
                    If CHK_paginaLavorazione.Checked = True Then
                        MostraPaginaAggiornamento()
                        PaginaMostrata = True
                    End If
                    Esporta()
                    ObjExport.ChiudiConnessione()
                    ObjExport = Nothing


                    Timer1.Enabled = False

                    ProgressBar1.Value = 0
                    LBL_Stato.Text = ""

                    NascondiPulsantiControllo()


                    ' The upload time is recorded only after a successful export, so a failed run
                    ' keeps the previous timestamp and the next run starts again from that older
                    ' date.
                    ImpostaUltimoUpload()
                    ConMysql.Close()
                    Conn.Close()


                    ' Cleared before the hide call, so that if hiding throws, the catch block does
                    ' not try the same rename a second time.
                    PaginaMostrata = False
                    If CHK_paginaLavorazione.Checked = True Then
                        NascondiPaginaAggiornamento()

                    End If
                Catch ex As Exception
                    ' The failure path mirrors the success cleanup: it stops the timer, closes the
                    ' helper and both connections, restores the FTP page if it was swapped, then
                    ' shows the message.
                    Timer1.Enabled = False
                    If ObjExport IsNot Nothing Then ObjExport.ChiudiConnessione()
                    ObjExport = Nothing
                    ProgressBar1.Value = 0
                    LBL_Stato.Text = ""
                    NascondiPulsantiControllo()
                    ConMysql.Close()
                    Conn.Close()
                    If PaginaMostrata Then NascondiPaginaAggiornamento()
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Export")
                End Try
            Case "Esc"
                Me.Close()
        End Select
    End Sub


    Private Sub ImpostaGUID()
        ' Reads the local company record; its six fields identify the company to the web service.
        Dim Cls As New Magazzino.CLS_AnagraficaAzienda
        Cls.Cerca()
        Dim RagioneSociale As String = Cls.RagioneSociale
        Dim Indirizzo As String = Cls.Indirizzo
        Dim CodiceFiscale As String = Cls.CodiceFiscale
        Dim PartitaIva As String = Cls.PartitaIVA
        Dim Telefono As String = Cls.Telefono
        Dim EMail As String = Cls.EMail
        ' The GUID is resolved only when FTPguid is empty, so later exports reuse the stored
        ' value.
        If FTPguid = "" Then

            Dim clsAz As New MagazzinoWEB.CLS_AnagraficaAzienda

            Dim s As New MagazzinoWEB.Magazzino
            ' The service returns a numeric company id for these details, and SetGUID then turns
            ' that id into the GUID string kept in FTPguid.
            Dim IdAzienda As Integer = s.GETidAnagrafica(RagioneSociale, Indirizzo, CodiceFiscale, PartitaIva, Telefono, EMail)

            FTPguid = IdAzienda

            ' Builds a CLS_Export on Conn, so Connect must already have succeeded; this instance
            ' is closed here and ObjExport is replaced later by the click handler.
            ObjExport = New CLS_Export(Conn)
            FTPguid = ObjExport.SetGUID(IdAzienda)

            ObjExport.ChiudiConnessione()
        End If


    End Sub
    Private Sub NascondiPaginaAggiornamento()

        Dim ftpRequest As FtpWebRequest
        Dim ftpResponse As FtpWebResponse
        Dim ftpStream As Stream
        ' Renames the active FTP file back to its alternate name, reversing
        ' MostraPaginaAggiornamento. Both names come from resources, and the credentials come from
        ' ValorizzavariabiliServer.
        ftpRequest = WebRequest.Create(SitoFtp & "/" & My.Resources._FRM_EsportazioneDati.app_offline)
        ftpRequest.Credentials = New NetworkCredential(User, pass)

        ftpRequest.Method = WebRequestMethods.Ftp.Rename
        ftpRequest.RenameTo = My.Resources._FRM_EsportazioneDati.app_offlineUno
        ftpResponse = ftpRequest.GetResponse

        ftpResponse = ftpRequest.GetResponse
        ftpStream = ftpResponse.GetResponseStream
        ftpStream.Close()


    End Sub
    Private Sub MostraPaginaAggiornamento()

        Dim ftpRequest As FtpWebRequest
        Dim ftpResponse As FtpWebResponse
        Dim ftpStream As Stream
        ' Renames the alternate FTP file to the active name so the site serves it while the export
        ' runs; NascondiPaginaAggiornamento performs the opposite rename.
        ftpRequest = WebRequest.Create(SitoFtp & "/" & My.Resources._FRM_EsportazioneDati.app_offlineUno)
        ftpRequest.Credentials = New NetworkCredential(User, pass)

        ftpRequest.Method = WebRequestMethods.Ftp.Rename
        ftpRequest.RenameTo = My.Resources._FRM_EsportazioneDati.app_offline

        ftpResponse = ftpRequest.GetResponse
        ftpResponse = ftpRequest.GetResponse
        ftpStream = ftpResponse.GetResponseStream
        ftpStream.Close()


    End Sub
    Private Function controllo() As Boolean

        ' An empty box is accepted and later replaced by UltimoUpload in Esporta. Only non-empty
        ' text that IsDate cannot parse shows a message and blocks the export.
        If TXT_DaDataUltimaModifica.Text <> "" Then
            If Not IsDate(TXT_DaDataUltimaModifica.Text) Then

                MsgBox(My.Resources._FRM_EsportazioneDati.Attenzioneinserireunadatavalidaperdataultimamodifica, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Esportazione")
                Return False
            End If
        End If

        If TXT_DataCreazione.Text <> "" Then
            If Not IsDate(TXT_DataCreazione.Text) Then

                MsgBox(My.Resources._FRM_EsportazioneDati.Attenzioneinserireunadatavalidaperdatacreazione, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Esportazione")
                Return False
            End If
        End If

        Return True

    End Function
    Sub SetTimeout(ByVal Milliseconds As Integer)
        ' Zero rows gets a flat 5000 ms; otherwise the timeout grows by 6000 ms per row, so 250
        ' rows gives 1,500,000 ms. Milliseconds * 6000 is Integer arithmetic, so above 357,913
        ' rows it overflows and throws OverflowException.
        If Milliseconds = 0 Then
            s.Timeout = 5000
        Else
            s.Timeout = Milliseconds * 6000
        End If
    End Sub

    Public Delegate Sub SetTextCallback(ByVal [text] As String)

    Private Sub SetText(ByVal [text] As String)
        ' InvokeRequired required compares the thread ID of the
        ' calling thread to the thread ID of the creating thread.
        ' If these threads are different, it returns true.

        If Me.TextBox.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetText)
            Me.Invoke(d, New Object() {[text]})
        Else
            Me.TextBox.Text = [text]
        End If
    End Sub
    Private Sub Esporta()
        s = New Magazzino.MagazzinoWEB.Magazzino
        Dim Ritorno As Boolean
        Ritorno = Connect()
        If Ritorno = False Then
            Exit Sub
        End If
        Dim arrivato As Boolean = False

        ' A blank date box falls back to UltimoUpload, which holds either the time of the last
        ' successful export or the resource default set in ValorizzavariabiliServer.
        Dim DataUltimoAggiornamento As String = IIf(TXT_DaDataUltimaModifica.Text = "", UltimoUpload, TXT_DaDataUltimaModifica.Text)
        Dim Datacreazione As String = IIf(TXT_DataCreazione.Text = "", UltimoUpload, TXT_DataCreazione.Text)


        ' Registry entries are sent synchronously on this thread when any of the seven role boxes
        ' is checked. The third Get_DtAnag argument is always False, and the argument order
        ' differs from the checkbox order in the condition.
        If CHK_Agente.Checked = True Or CHK_Cliente.Checked = True Or CHK_FOrnitore.Checked = True Or CHK_Personale.Checked = True Or CHK_Trasportatore.Checked = True Or CHK_Mediatore.Checked = True Or CHK_Vettore.Checked = True Then
            Dim ObjAnag As New CLS_Anagrafiche
            Dim DtAnag As New DataTable("anagrafiche")
            DtAnag = ObjAnag.Get_DtAnag(CHK_FOrnitore.Checked, CHK_Trasportatore.Checked, False, CHK_Mediatore.Checked, CHK_Vettore.Checked, CHK_Cliente.Checked, CHK_Personale.Checked, CHK_Agente.Checked)
            s.SetAnagrafiche(DtAnag, FTPguid)
        End If

        ' Replaces the ObjExport made by the click handler. EsportaNazioni, EsportaSupercategorie,
        ' EsportaArticoli and EsportaScontiPromozioni read their tables through this instance.
        ObjExport = New CLS_Export(Conn)
        ' Each section starts its own thread, but ImpostaAttesa blocks until progress reaches 100
        ' before the next If runs, so the sections run one after another in this fixed order.
        If Me.CHK_Tipologie.Checked = True Then
            Dim WorkerThreadTIPOLOGIE As New Thread(AddressOf EsportaTipologie)
            WorkerThreadTIPOLOGIE.Start()
            ImpostaAttesa(DT, "Tipologie")

        End If
        If Me.CHK_Impostazioni.Checked = True Then
            Dim WorkerThreadIMPOSTAZIONI As New Thread(AddressOf EsportaImpostazioni)
            WorkerThreadIMPOSTAZIONI.Start()
            ImpostaAttesa(DT, "impostazioni")
        End If
        If Me.CHK_ModalitaPagamento.Checked = True Then

            Dim WorkerThreadMODALITAPAGAMENTO As New Thread(AddressOf Esportamodalitapagamento)
            WorkerThreadMODALITAPAGAMENTO.Start()
            ImpostaAttesa(DT, "ModalitaPagamento")
        End If

        If Me.CHK_SottoCategorie.Checked = True Then

            Dim WorkerThreadSottoCatMER As New Thread(AddressOf EsportaSottoCategoria_Merc)
            WorkerThreadSottoCatMER.Start()
            ImpostaAttesa(DT, "SottoCategoria_Merc")
        End If
        If Me.CHK_Categorie.Checked = True Then

            Dim WorkerThreadCategorie As New Thread(AddressOf EsportaCategorie)
            WorkerThreadCategorie.Start()
            ImpostaAttesa(DT, "categoria_merceologica")
        End If

        If Me.CHK_SuperCategorie.Checked = True Then

            Dim WorkerThreadSuperCat As New Thread(AddressOf EsportaSupercategorie)
            WorkerThreadSuperCat.Start()

            ImpostaAttesa(DT, "Supercategorie")
        End If
        If Me.CHK_Nazioni.Checked = True Then
            Dim WorkerThreadNAzioni As New Thread(AddressOf EsportaNazioni)
            WorkerThreadNAzioni.Start()
            ImpostaAttesa(DT, "nazioni")
        End If
        If Me.CHK_Provincia.Checked = True Then
            Dim WorkerThreadProvincia As New Thread(AddressOf EsportaProvincia)
            WorkerThreadProvincia.Start()
            ImpostaAttesa(DT, "province")
        End If
        If Me.CHK_Citta.Checked = True Then
            Dim WorkerThreadCitta As New Thread(AddressOf EsportaCitta)
            WorkerThreadCitta.Start()

            ImpostaAttesa(DT, "Citta")
        End If
        If Me.CHK_Articoli.Checked = True Then
            Dim WorkerThreadArticoli As New Thread(AddressOf EsportaArticoli)
            WorkerThreadArticoli.Start()

            ImpostaAttesa(DT, "Articoli")
        End If


        If Me.CHK_ScontiPromozioni.Checked = True Then
            Dim WorkerThreadScontiPromozioni As New Thread(AddressOf EsportaScontiPromozioni)
            WorkerThreadScontiPromozioni.Start()


            ImpostaAttesa(DT, "sconti_e_promozioni")

        End If

        ' Closes the instance created above; the success message appears only after every checked
        ' section has finished its wait.
        ObjExport.ChiudiConnessione()
        MsgBox(My.Resources._FRM_EsportazioneDati.Aggiornamentoeseguitoconsuccesso, MsgBoxStyle.Information, "Export")

    End Sub

    ''' <summary>
    ''' These Esporta* methods run on worker threads, each on its own table, as EsportaNazioni does.
    ''' </summary>
    Private Sub EsportaTipologie()
        ' The header table and the row table are fetched and sent separately, each with a timeout
        ' sized to its own row count, through a CLS_Export local to this thread.
        Dim DT As New DataTable("Tipologie")
        Dim ObjExport As New CLS_Export(Conn)
        DT = ObjExport.Get_DT("Tipologie", Conn, "")
        SetTimeout(DT.Rows.Count)

        s.SeTTipoligie(DT, FTPguid)
        Dim DTrige As New DataTable(My.Resources._FRM_EsportazioneDati.tipologierighe)
        DTrige = ObjExport.Get_DT(My.Resources._FRM_EsportazioneDati.tipologierighe, Conn, "")
        SetTimeout(DTrige.Rows.Count)
        s.SeTTipoligieRighe(DTrige, FTPguid)

    End Sub
    Private Sub EsportaNazioni()
        Dim DT As New DataTable("nazioni")
        ' Uses the shared ObjExport rather than a local one, then sets the step marker to 80.
        DT = ObjExport.Get_DT("nazioni", Conn, "")
        SetTimeout(DT.Rows.Count)

        s.Setnazioni(DT, FTPguid)
        IndiceWOrk = 80

    End Sub
    Private Sub EsportaSottoCategoria_Merc()
        ' Reads through a thread-local CLS_Export and sends one table with a timeout sized to its
        ' rows.
        Dim DT As New DataTable("SottoCategoria_Merc")
        Dim ObjExport As New CLS_Export(Conn)
        DT = ObjExport.Get_DT("SottoCategoria_Merc", Conn, "")
        SetTimeout(DT.Rows.Count)
        s.SeTSottoCategorie(DT, FTPguid)
    End Sub
    Private Sub EsportaCategorie()
        Dim DT As New DataTable("categoria_merceologica")
        Dim ObjExport As New CLS_Export(Conn)

        'ESPORTA categorie mercologica
        DT = ObjExport.Get_DT("categoria_merceologica", Conn, "")
        SetTimeout(DT.Rows.Count)
        ' Only this second load, by the resource name, reaches SeTCategorie; the row table below
        ' is sent with the timeout set from this load.
        DT = ObjExport.Get_DT(My.Resources._FRM_EsportazioneDati.categoria_merceologica, Conn, "")
        SetTimeout(DT.Rows.Count)
        s.SeTCategorie(DT, FTPguid)

        'ESPORTA categorie RIGHE mercologica
        Dim DTR As New DataTable(My.Resources._FRM_EsportazioneDati.righeCategoria)
        DTR = ObjExport.Get_DT(My.Resources._FRM_EsportazioneDati.righeCategoria, Conn, "")
        s.SeTrigheCategoria(DTR, FTPguid)
    End Sub
    Private Sub EsportaSupercategorie()
        Dim DT As New DataTable("supercategorie")
        ' Uses the shared ObjExport. After sending the header and row tables, it uploads the
        ' category images between step markers 60 and 70.
        DT = ObjExport.Get_DT("supercategorie", Conn, "")
        SetTimeout(DT.Rows.Count)
        s.SeTSuperCategorie(DT, FTPguid)

        Dim DTR As New DataTable(My.Resources._FRM_EsportazioneDati.righesupercategoria)

        DTR = ObjExport.Get_DT(My.Resources._FRM_EsportazioneDati.righesupercategoria, Conn, "")

        s.SeTRigheSUperSuperCategorie(DTR, FTPguid)
        IndiceWOrk = 60
        UplodaImmaginiCateg()
        IndiceWOrk = 70
    End Sub

    Private Sub Esportamodalitapagamento()
        Dim DT As New DataTable("ModalitaPagamento")
        Dim ObjExport As New CLS_Export(Conn)
        ' Thread-local CLS_Export; a single table is sent with a timeout sized to its rows.
        DT = ObjExport.Get_DT("ModalitaPagamento", Conn, "")
        SetTimeout(DT.Rows.Count)
        s.SeTModalitaPagamento(DT, FTPguid)
    End Sub
    Private Sub EsportaArticoli()
        Dim DT As New DataTable("Articoli")
        Dim ArtObj As New CLS_Articoli
        ' ObjExportArticoli is a second reference to the shared ObjExport. The reads below go
        ' through ObjExport directly, and setting this reference to Nothing at the end does not
        ' close the shared instance.
        Dim ObjExportArticoli As CLS_Export = ObjExport
        ' Only articles flagged web=true are sent, and the stock query below joins on the same
        ' filter, so the stock rows cover only those articles.
        strsql = "Select * from articoli where web=true "
        DT = ArtObj.Get_DtArticoli(strsql)
        SetTimeout(DT.Rows.Count)
        s.SetArticoli(DT, FTPguid)
        ' Stock is summed per CodGiacenza, RcodArticolo and RcodTipologia. Because CodGiacenza is
        ' in the GROUP BY, two stock rows with different CodGiacenza values stay separate instead
        ' of adding up.
        strsql = "SELECT  Giacenze.CodGiacenza,Giacenze.RcodArticolo, Sum(Giacenze.Giacenza) AS Giacenza, Giacenze.RcodTipologia  FROM Giacenze INNER JOIN articoli ON Giacenze.RcodArticolo = articoli.CodArticolo   where articoli.web=true   GROUP BY Giacenze.RcodArticolo, Giacenze.RcodTipologia , Giacenze.CodGiacenza "
        DT.Clear()
        DT = ObjExport.Get_DT("Giacenze", Conn, strsql)
        SetTimeout(DT.Rows.Count)
        s.SetGiacenze(DT, FTPguid)


        DT.Clear()
        DT = ObjExport.Get_DT(My.Resources._FRM_EsportazioneDati.prodotticorrelati, Conn, "")
        SetTimeout(DT.Rows.Count)
        s.SetprodottiCorrelati(DT, FTPguid)

        ' Image metadata and files are sent only when the Immagini box is checked; the image table
        ' goes first, then UplodaImmagini sends the files.
        If CHK_Immagini.Checked Then
            DT.Clear()
            DT = ObjExport.Get_DT(My.Resources._FRM_EsportazioneDati.immaginiarticoli, Conn, "")
            s.SetImmaginiArticoli(DT, FTPguid)
            UplodaImmagini()
        End If
        ObjExportArticoli = Nothing
    End Sub

    Private Sub EsportaScontiPromozioni()
        Dim DT As New DataTable(My.Resources._FRM_EsportazioneDati.sconti_e_promozioni)
        ' The table name for both the DataTable and the query comes from resources, through the
        ' shared ObjExport.
        DT = ObjExport.Get_DT(My.Resources._FRM_EsportazioneDati.sconti_e_promozioni, Conn, "")
        SetTimeout(DT.Rows.Count)
        s.SeTScontiPromozioni(DT, FTPguid)
    End Sub


    Private Sub EsportaImpostazioni()
        Dim DT As New DataTable("impostazioni")
        Dim ObjExport As New CLS_Export(Conn)
        ' Thread-local CLS_Export; the settings table is sent with a timeout sized to its rows.
        DT = ObjExport.Get_DT("impostazioni", Conn, "")

        SetTimeout(DT.Rows.Count)
        s.SeTImpostazioni(DT, FTPguid)
    End Sub

    Private Sub EsportaProvincia()
        Dim DT As New DataTable("province")
        Dim ObjExport As New CLS_Export(Conn)
        ' Thread-local CLS_Export, same single-table pattern as EsportaImpostazioni.
        DT = ObjExport.Get_DT("province", Conn, "")
        SetTimeout(DT.Rows.Count)
        s.Setprovince(DT, FTPguid)
    End Sub

    Private Sub EsportaCitta()
        Dim DT As New DataTable("citta")
        Dim ObjExport As New CLS_Export(Conn)
        ' Thread-local CLS_Export, same single-table pattern as EsportaProvincia.
        DT = ObjExport.Get_DT("citta", Conn, "")

        SetTimeout(DT.Rows.Count)
        s.Setcitta(DT, FTPguid)
    End Sub
    Protected Sub OnHelloWorldCompleted(ByVal sender As Object, _
        ByVal e As Magazzino.MagazzinoWEB.SetcittaCompletedEventArgs)
        ' Has the SetcittaCompleted event signature and only sets the arrivato flag.
        arrivato = 1
    End Sub
    Private Sub CiclaProgress()
        Dim i As Int32
        ' Busy-polls s.Arrived with no sleep, copying each value into the progress bar until the
        ' value reaches 10000.
        i = s.Arrived

        While i < 10000
            i = s.Arrived
            ProgressBar1.Value = i
        End While
    End Sub
    Private Sub InvokeProgBar1()
        Dim z As Int32
        ' Shows s.Arrived when it is not zero, otherwise falls back to x.
        z = s.Arrived
        If z <> 0 Then
            ProgressBar1.Value = s.Arrived
        Else
            ProgressBar1.Value = x
        End If
    End Sub


    Private Sub ImpostaUltimoUpload()
        Dim Cls As New CLS_ImpostazioniServer
        ' Stores the current local time through CLS_ImpostazioniServer; ValorizzavariabiliServer
        ' reads it back as UltimoUpload on the next export.
        Cls.ModificaUltimoUpload(Now)
        Cls.ChiudiConnessione()
        Cls = Nothing
    End Sub


    Private Sub ValorizzavariabiliServer()
        Dim Cls As New CLS_ImpostazioniServer
        ' Loads the server settings; the With block copies the FTP host, user, password and last
        ' upload into the form fields.
        Cls.CercaImpostazione()
        With Cls
            SitoFtp = .FTPost
            User = .FTPuser
            pass = .FTPpass
            UltimoUpload = .UltimoUpload
            ' On a first run with no stored upload time, it falls back to a resource default, so
            ' Esporta always has a non-empty date.
            If UltimoUpload = "" Then UltimoUpload = My.Resources._FRM_EsportazioneDati.DueZerZerZerZerUnoZerUno

        End With
        Cls.ChiudiConnessione()
        Cls = Nothing
    End Sub

    Private Sub UplodaImmagini()
        Dim ClsImg As New CLS_ImmaginiArticoli
        strsql = " SELECT * from ImmaginiArticoli"
        Dim dt1 As New DataTable
        ' strsql selects every image row, not only the rows for web articles.
        dt1 = ClsImg.Get_DtArticoli(strsql)

        ' Uses a fresh proxy, not s, so the timeout set by SetTimeout does not apply to these
        ' uploads.
        Dim Sito As New MagazzinoWEB.Magazzino

        Dim img As String
        For I As Int32 = 0 To dt1.Rows.Count - 1
            img = Application.StartupPath & "\ImgArt\" & dt1.Rows(I).Item("RCodarticolo") & "\" & dt1.Rows(I).Item("immagineMaxi")
            If My.Computer.FileSystem.FileExists(img) Then Sito.SalvaImg(My.Computer.FileSystem.ReadAllBytes(img), dt1.Rows(I).Item("immagineMaxi"), FTPguid, dt1.Rows(I).Item("RCodarticolo"))
            img = Application.StartupPath & "\ImgArt\" & dt1.Rows(I).Item("RCodarticolo") & "\" & dt1.Rows(I).Item("immagineMINI")
            If My.Computer.FileSystem.FileExists(img) Then Sito.SalvaImg(My.Computer.FileSystem.ReadAllBytes(img), dt1.Rows(I).Item("immagineMINI"), FTPguid, dt1.Rows(I).Item("RCodarticolo"))
        Next


        ClsImg.ChiudiConnessione()
        ClsImg = Nothing
    End Sub

    Private Sub UplodaImmaginiCateg()
        Dim Cls As New CLS_Supercategorie
        strsql = " SELECT CodSupercategoria,img from Supercategorie "
        Dim dt1 As New DataTable
        dt1 = Cls.Get_DT(Conn, "")
        Cls.ChiudiConnessione()
        Cls = Nothing
        Dim Sito As New MagazzinoWEB.Magazzino

        Dim img As String
        For I As Int32 = 0 To dt1.Rows.Count - 1
            ' Category images are read from ImgCateg\<CodSupercategoria>\<img> under the
            ' application folder. Only files that exist are uploaded, and SalvaImgCateg receives
            ' the file name but not the category code.
            img = My.Application.Info.DirectoryPath & "\ImgCateg\" & dt1.Rows(I).Item("CodSupercategoria") & "\" & dt1.Rows(I).Item("img") & ""
            If My.Computer.FileSystem.FileExists(img) Then
                Sito.SalvaImgCateg(My.Computer.FileSystem.ReadAllBytes(img), dt1.Rows(I).Item("img"), FTPguid)


            End If

        Next

    End Sub
    Private Sub VisuazizzaPUlsantiControllo()
        ' Shows the stop, pause and resume buttons during an export; NascondiPulsantiControllo
        ' hides them on both success and failure.
        CMD_Ferma.Visible = True
        CMD_Sospendi.Visible = True
        CMD_RIprendi.Visible = True
    End Sub
    Private Sub NascondiPulsantiControllo()
        CMD_Ferma.Visible = False
        CMD_Sospendi.Visible = False
        CMD_RIprendi.Visible = False
    End Sub

    Private Sub CMD_DaDataUltimaModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DaDataUltimaModifica.Click
        Dim Frm As New frm_Data
        ' The date is copied only when the picker closes with OK; cancelling keeps the current
        ' text.
        Frm.ShowDialog()
        If Frm.DialogResult = Windows.Forms.DialogResult.OK Then

            TXT_DaDataUltimaModifica.Text = Frm.in_DataSelezionata
        End If
    End Sub

    Private Sub CMD_DataCreazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DataCreazione.Click
        Dim Frm As New frm_Data
        Frm.ShowDialog()
        If Frm.DialogResult = Windows.Forms.DialogResult.OK Then

            TXT_DataCreazione.Text = Frm.in_DataSelezionata
        End If
    End Sub
    Private Sub CHK_DaDataUltimaModifica_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_DaDataUltimaModifica.CheckedChanged
        ' Only enables or disables the date box and its picker button. The text stays, so
        ' controllo still validates it and Esporta still uses it while the box is disabled.
        If CHK_DaDataUltimaModifica.Checked Then
            TXT_DaDataUltimaModifica.Enabled = True
            CMD_DaDataUltimaModifica.Enabled = True
        Else
            TXT_DaDataUltimaModifica.Enabled = False
            CMD_DaDataUltimaModifica.Enabled = False
        End If
    End Sub
    Private Sub CHK_DataCreazione_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_DataCreazione.CheckedChanged
        If CHK_DataCreazione.Checked Then
            TXT_DataCreazione.Enabled = True
            CMD_DataCreazione.Enabled = True
        Else
            TXT_DataCreazione.Enabled = False
            CMD_DataCreazione.Enabled = False
        End If
    End Sub

    Private Sub ImpostaAttesa(ByVal DT As DataTable, ByVal _tabella As String)
        ' Receives the form-level DT, so NumRecord and the timeout reflect that table, not the one
        ' the worker thread is loading.
        NumRecord = DT.Rows.Count
        Tabella = _tabella
        SetTimeout(DT.Rows.Count)
        ' Reset to 0 so that a bar left at 100 by the previous section does not end this wait at
        ' once.
        ProgressBar1.Value = 0
        ' The loop ends only when invokeMethod, queued by Timer1 ticks, sets the bar to 100. Each
        ' pass sleeps 2000 ms, then DoEvents lets the pending ticks and invokes run.
        While ProgressBar1.Value < 100
            Thread.Sleep(2000)
            Application.DoEvents()
        End While


    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick


        Application.DoEvents()

        Application.DoEvents()

        ' Each tick queues AggiornaStatoDaServizio on the UI thread and also runs it on a new
        ' thread. Since it only calls BeginInvoke, both paths end with invokeMethod running on the
        ' UI thread, up to four times per tick.
        LBL_Stato.BeginInvoke(New InvokeDelegate(AddressOf AggiornaStatoDaServizio))


        Dim t As Thread = Nothing
        t = New Thread(AddressOf AggiornaStatoDaServizio)
        t.Start()


    End Sub
    Public Sub AggiornaStatoDaServizio()
        ' Posts invokeMethod through both controls. BeginInvoke returns at once, so the caller
        ' never waits for the service call inside invokeMethod.
        LBL_Stato.BeginInvoke(New InvokeDelegate(AddressOf invokeMethod))
        ProgressBar1.BeginInvoke(New InvokeDelegate(AddressOf invokeMethod))
    End Sub
    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke, so it may touch the controls. It reads s and
    ''' ObjExport, and does nothing once ObjExport has been cleared. GetStatoUpload must return a value
    ''' from 0 to 100, or the Value setter throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub invokeMethod()
        If ObjExport Is Nothing Then Exit Sub
        Me.ProgressBar1.Value = s.GetStatoUpload(FTPguid)
        LBL_Stato.Text = My.Resources._FRM_EsportazioneDati.Aggiornamentotabella & ObjExport.NomeTabella & My.Resources._FRM_EsportazioneDati.record & _
            CStr(ObjExport.IndexArrivato) & My.Resources._FRM_EsportazioneDati.di & CStr(ObjExport.NumRecordTabella)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Runs a single Citta export through EsportaMysqlNew with the same timer-driven progress
        ' as the main export, but without date checks, GUID lookup or FTP steps.
        VisuazizzaPUlsantiControllo()
        Timer1.Enabled = True
        ObjExport = New CLS_Export(Conn)
        ObjExport.EsportaMysqlNew("Citta", "", "")
        ObjExport.ChiudiConnessione()
        ObjExport = Nothing



        Timer1.Enabled = False

        ProgressBar1.Value = 0
        LBL_Stato.Text = ""

        MsgBox(My.Resources._FRM_EsportazioneDati.Aggiornamentoeseguitoconsuccesso, MsgBoxStyle.Information, "Export")

    End Sub

    Private Sub FRM_EsportazioneDati_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only non-Italian cultures are translated. Setting CurrentUICulture first makes the
        ' My.Resources lookups in Traduci use that culture.
        If nameCult <> "it-IT" Then
            Dim provider As New System.Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If

    End Sub

    Private Sub CMD_Sospendi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Sospendi.Click

    End Sub

    Private Sub worker_DoWork(ByVal sender As Object, _
    ByVal e As System.ComponentModel.DoWorkEventArgs) _
    Handles Worker.DoWork
        Dim ValoreWork As Integer = 0
        ' Reports 0 through 99. ProgressChanged then runs on the UI thread, so setting the bar
        ' there is allowed. ReportProgress throws InvalidOperationException unless
        ' WorkerReportsProgress is True.
        While ValoreWork < 100
            Worker.ReportProgress(ValoreWork)
            ValoreWork = ValoreWork + 1

        End While

    End Sub
    Private Sub worker_ProgressChanged(ByVal sender As Object, _
    ByVal e As System.ComponentModel.ProgressChangedEventArgs) _
    Handles Worker.ProgressChanged
        ProgressBar1.Value = e.ProgressPercentage
    End Sub
    Private Sub worker_RunWorkerCompleted(ByVal sender As Object, _
    ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) _
    Handles Worker.RunWorkerCompleted
        ' Raised after DoWork returns.
        MsgBox(My.Resources._FRM_EsportazioneDati.Aggiornamentoeseguitoconsuccesso, MsgBoxStyle.Information, "Export")
    End Sub
    Public Delegate Sub InvokeDelegate()
    Public Sub Begin_Invoke()
        ' Same as AggiornaStatoDaServizio, but marshalled through TXT_Aggiornamento.
        TXT_Aggiornamento.BeginInvoke(New InvokeDelegate(AddressOf invokeMethod))
    End Sub
    Private Sub CMD_Ferma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Ferma.Click

    End Sub
    Private Sub Traduci()
        ' Help strings and captions come from the resource class for the current UI culture, and
        ' several options share the same help text resource.
        HelpProvider1.SetHelpString((CMD_RIprendi), My.Resources._FRM_EsportazioneDati.Riprendeloperazionesospesa)
        CMD_RIprendi.Text = My.Resources._FRM_EsportazioneDati.Riprendi
        HelpProvider1.SetHelpString((CMD_Sospendi), My.Resources._FRM_EsportazioneDati.sospendeloperazioneincorso)
        CMD_Sospendi.Text = My.Resources._FRM_EsportazioneDati.Sospendi
        HelpProvider1.SetHelpString((CMD_Ferma), My.Resources._FRM_EsportazioneDati.Fermaloperazioneincorso)
        CMD_Ferma.Text = My.Resources._FRM_EsportazioneDati.Ferma
        HelpProvider1.SetHelpString((CMD_DaDataUltimaModifica), My.Resources._FRM_EsportazioneDati.visualizzailcalendarioperlaselezionedelladata)
        CMD_DaDataUltimaModifica.Text = My.Resources._FRM_EsportazioneDati.PointPointPoint
        HelpProvider1.SetHelpString((CMD_DataCreazione), My.Resources._FRM_EsportazioneDati.visualizzailcalendarioperlaselezionedelladata)
        CMD_DataCreazione.Text = My.Resources._FRM_EsportazioneDati.PointPointPoint
        HelpProvider1.SetHelpString((CHK_Agente), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadegliA)
        CHK_Agente.Text = My.Resources._FRM_EsportazioneDati.Agente
        HelpProvider1.SetHelpString((CHK_Personale), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadelper)
        CHK_Personale.Text = My.Resources._FRM_EsportazioneDati.Personale
        HelpProvider1.SetHelpString((CHK_Vettore), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeivet)
        CHK_Vettore.Text = My.Resources._FRM_EsportazioneDati.Vettore
        HelpProvider1.SetHelpString((CHK_Mediatore), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeimed)
        CHK_Mediatore.Text = My.Resources._FRM_EsportazioneDati.Mediatore
        HelpProvider1.SetHelpString((CHK_FOrnitore), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeifor)
        CHK_FOrnitore.Text = My.Resources._FRM_EsportazioneDati.Fornitore
        HelpProvider1.SetHelpString((CHK_Trasportatore), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeitra)
        CHK_Trasportatore.Text = My.Resources._FRM_EsportazioneDati.Trasportatore
        HelpProvider1.SetHelpString((CHK_Cliente), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeicli)
        CHK_Cliente.Text = My.Resources._FRM_EsportazioneDati.Cliente
        HelpProvider1.SetHelpString((CHK_EccedenzaPeso), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadelper)
        CHK_EccedenzaPeso.Text = My.Resources._FRM_EsportazioneDati.eccedenzapeso
        HelpProvider1.SetHelpString((CHK_NazioniCorrieri), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeimed)
        CHK_NazioniCorrieri.Text = My.Resources._FRM_EsportazioneDati.Nazionicorrieri
        HelpProvider1.SetHelpString((CHK_SpesePagamCorrieri), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadegliA)
        CHK_SpesePagamCorrieri.Text = My.Resources._FRM_EsportazioneDati.SpesepagamCorrieri
        HelpProvider1.SetHelpString((CHK_ListiniCorrieri), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeifor)
        CHK_ListiniCorrieri.Text = My.Resources._FRM_EsportazioneDati.Listinicorrieri
        HelpProvider1.SetHelpString((CHK_PagamNazioniCorrieri), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeitra)
        CHK_PagamNazioniCorrieri.Text = My.Resources._FRM_EsportazioneDati.PagaPointNazionicorrieri
        HelpProvider1.SetHelpString((CHK_AddebitoSpese), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeicli)
        CHK_AddebitoSpese.Text = My.Resources._FRM_EsportazioneDati.Addebitospese
        HelpProvider1.SetHelpString((CHK_ZoneCorrieri), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeifor)
        CHK_ZoneCorrieri.Text = My.Resources._FRM_EsportazioneDati.ZoneCorrieri
        HelpProvider1.SetHelpString((CHK_Categorie), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeicli)
        CHK_Categorie.Text = My.Resources._FRM_EsportazioneDati.Categorie
        HelpProvider1.SetHelpString((CHK_SuperCategorie), My.Resources._FRM_EsportazioneDati.selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeicli)
        CHK_SuperCategorie.Text = My.Resources._FRM_EsportazioneDati.SuperCategorie
        ' Only captions and tooltips change here; ToolBar1_ButtonClick dispatches on Tag, which
        ' this does not touch.
        ToolBarButton6.Text = My.Resources._FRM_EsportazioneDati.Esporta
        ToolBarButton6.ToolTipText = My.Resources._FRM_EsportazioneDati.Esportaglielementiselezionati
        ToolBarButton3.Text = My.Resources._FRM_EsportazioneDati.Esc
        CHK_Articoli.Text = My.Resources._FRM_EsportazioneDati.Articoli
        CHK_banche.Text = My.Resources._FRM_EsportazioneDati.Banche
        CHK_SottoCategorie.Text = My.Resources._FRM_EsportazioneDati.SottoCategorie
        CHK_ScontiPromozioni.Text = My.Resources._FRM_EsportazioneDati.Scontiepromozioni
        CHK_ModalitaPagamento.Text = My.Resources._FRM_EsportazioneDati.ModalitaPagamento
        CHK_Magazzini.Text = My.Resources._FRM_EsportazioneDati.Magazzini
        CHK_Giacenze.Text = My.Resources._FRM_EsportazioneDati.Giacenze
        CHK_DataCreazione.Text = My.Resources._FRM_EsportazioneDati.DaDataCreazione
        CHK_DaDataUltimaModifica.Text = My.Resources._FRM_EsportazioneDati.DaDataultimaModifica
        GroupBox1.Text = My.Resources._FRM_EsportazioneDati.Avanzate
        grp.Text = My.Resources._FRM_EsportazioneDati.Anagrafiche
        CHK_Immagini.Text = My.Resources._FRM_EsportazioneDati.Immagini
        GroupBox2.Text = My.Resources._FRM_EsportazioneDati.Trasporti
        GroupBox3.Text = My.Resources._FRM_EsportazioneDati.Reparti
        CheckBox7.Text = My.Resources._FRM_EsportazioneDati.ZoneCorrieri
        CheckBox6.Text = My.Resources._FRM_EsportazioneDati.eccedenzapeso
        CheckBox5.Text = My.Resources._FRM_EsportazioneDati.Nazionicorrieri
        CheckBox4.Text = My.Resources._FRM_EsportazioneDati.SpesepagamCorrieri
        CheckBox3.Text = My.Resources._FRM_EsportazioneDati.Listinicorrieri
        CheckBox2.Text = My.Resources._FRM_EsportazioneDati.PagaPointNazionicorrieri
        CheckBox1.Text = My.Resources._FRM_EsportazioneDati.Addebitospese
        CHK_Impostazioni.Text = My.Resources._FRM_EsportazioneDati.Impostazioni
        CHK_Tipologie.Text = My.Resources._FRM_EsportazioneDati.Tipologie
        CHK_paginaLavorazione.Text = My.Resources._FRM_EsportazioneDati.Visualizzapaginainlavorazionedurantelafasediesportazione
        CHK_Provincia.Text = My.Resources._FRM_EsportazioneDati.Provincia
        CHK_Citta.Text = My.Resources._FRM_EsportazioneDati.Citta
        CHK_Nazioni.Text = My.Resources._FRM_EsportazioneDati.Nazioni
        Me.Text = My.Resources._FRM_EsportazioneDati.EsportazioneDati
    End Sub
End Class
