' Builds a printable HTML page for an invoice, a supplier order or a customer's credits, then
' shows it in WB. On load, the form picks a template by Tipostampa and copies it to a temporary
' .htm file. A stampa routine then loads that copy into the shared string file through
' PreparaStampa, replaces placeholder tokens with database and company values, and writes it back
' through FinisciStampa before WB navigates to it. Because conn, file, DT and DA are class fields
' shared by these calls, PreparaStampa must run before any replacement and FinisciStampa after the
' last one. The caller sets Tipostampa and CodStampa before the form loads.
Imports System.data.OleDb
Imports System.IO
Imports System.IO.StringReader
Imports System
Imports System.Web
Imports System.Text
Imports System.Globalization


Public Class FRM_Report
    ''' <summary>
    ''' Opened by PreparaStampa and closed by FinisciStampa. Every adapter created in the stampa
    ''' routines runs its query on it while it is open.
    ''' </summary>
    Dim conn As New OleDbConnection
    ''' <summary>
    ''' Holds the whole page text between PreparaStampa and FinisciStampa. Each Replace returns a
    ''' new string that is assigned back here, so the order of the calls decides the result.
    ''' </summary>
    Dim file As String

    ''' <summary>
    ''' Reused for the header query and then for the detail-row query of the same print. Clear
    ''' empties its rows between the two.
    ''' </summary>
    Dim DT As New DataTable
    Dim DA As OleDbDataAdapter

    ''' <summary>
    ''' Chooses both the template file and the routine that fills it in FRM_Report_Load.
    ''' </summary>
    Public Enum sTipostampa
        Fattura = 0
        OrdineFornitore = 1
        Crediti = 2
    End Enum
    Public Tipostampa As sTipostampa
    ''' <summary>
    ''' Record key passed to the chosen routine: the document code for Fattura, the order code for
    ''' OrdineFornitore, or the customer code for Crediti.
    ''' </summary>
    Public CodStampa As Long


    ''' <summary>
    ''' Opens conn with the shared connection string and reads the template copy at filePath into
    ''' file. It must come first, because every later step either queries conn or edits file.
    ''' </summary>
    Private Sub PreparaStampa(ByVal filePath As String)
        conn.ConnectionString = strConn
        conn.Open()
        Dim reader As New IO.StreamReader(filePath)
        file = reader.ReadToEnd
        reader.Close()
    End Sub
    ''' <summary>
    ''' Overwrites filePath with the edited text, using StreamWriter's default UTF-8 encoding
    ''' without a byte-order mark, then closes conn so the next print can open it again.
    ''' </summary>
    Private Sub FinisciStampa(ByVal filePath As String)
        Dim fs As New StreamWriter(filePath)
        fs.Write(file)
        fs.Close()
        conn.Close()

    End Sub

    ''' <summary>
    ''' Set only in stampaFattura. Every FormattaDueDecimali call in this file happens after that
    ''' assignment.
    ''' </summary>
    Private myFormatProvider As IFormatProvider

    ''' <summary>
    ''' Turns a database value into text with exactly two decimals and no thousands separator, in
    ''' the culture held by myFormatProvider. For example, 1234.5 gives "1234,50" under it-IT and
    ''' "1234.50" under en-US.
    ''' </summary>
    Private Function FormattaDueDecimali(ByVal Valore As Object) As String
        ' The DBNull test comes first, so the numeric comparison on the next line never receives a
        ' null.
        If IsDBNull(Valore) = True Then Return ""
        ' A zero value prints as an empty cell rather than "0.00".
        If Valore = 0 Then Return ""
        If Valore & "" = "" Then Return ""

        Dim ValoreDouble As Double

        ValoreDouble = CDbl(Valore)
        Return ValoreDouble.ToString("F2", myFormatProvider)
    End Function
    ''' <summary>
    ''' Fills the invoice template in four steps: the header from the Stampa row, the item table
    ''' from RigheDocumento, then the company heading, then the write back to FilePath.
    ''' </summary>
    Private Sub stampaFattura(ByVal codFattura As Long, ByVal FilePath As String)
        PreparaStampa(FilePath)
        ' Set before any amount is formatted, so prices and totals follow nameCult's decimal
        ' separator.
        myFormatProvider = New CultureInfo(nameCult).NumberFormat
        ' Translation runs before the data substitutions because some label tokens start with a
        ' data token. Replacing "LBL_TipoFattura" first would turn "LBL_TipoFatturaLabel" into the
        ' value followed by "Label".
        If nameCult <> "it-IT" Then
            file = traduciStampa(file)
        End If

        ' The outer RIGHT JOIN on Anagrafiche_1 keeps the Stampa row even without a carrier. The
        ' customer's name is aliased NOminativoCliente so it stays apart from the carrier's
        ' NominativoVettore. Only row 0 is used.
        strsql = "SELECT Stampa.*, ModalitaPagamento.ModalitaPagamento, Anagrafiche_1.Nominativo _
                    AS NominativoVettore, Anagrafiche.Nominativo AS NOminativoCliente, Anagrafiche.Cognome,anagrafiche.telefono,anagrafiche.cellulare,anagrafiche.indirizzo, Anagrafiche.CAP, _
                    Anagrafiche.Citta FROM Anagrafiche AS Anagrafiche_1 RIGHT JOIN ((Stampa LEFT JOIN ModalitaPagamento _
                     ON Stampa.RcodPagamento = ModalitaPagamento.CodPagamento) LEFT JOIN Anagrafiche ON Stampa.RcodCliente _
                     = Anagrafiche.CodAnagrafica) ON Anagrafiche_1.CodAnagrafica = Stampa.RcodVettore  where stampa.CodDocumento = " & codFattura

        DA = New OleDbDataAdapter(strsql, conn)
        DA.Fill(DT)

        ' With no matching Stampa row, every header token below stays in the page as its raw name.
        If DT.Rows.Count > 0 Then
            ' Concatenating with "" turns a DBNull field into an empty string instead of raising
            ' an error.
            file = file.Replace("LBL_Nominativo", DT.Rows(0)("NOminativoCliente") & " " & DT.Rows(0)("Cognome") & "")
            file = file.Replace("LBL_Indirizzo", DT.Rows(0)("indirizzo") & "")
            file = file.Replace("LBL_Cap", DT.Rows(0)("CAP") & "")
            file = file.Replace("LBL_Localita", DT.Rows(0)("Citta") & "")
            file = file.Replace("LBL_Telefono", DT.Rows(0)("telefono") & "")
            file = file.Replace("LBL_Cellulare", DT.Rows(0)("cellulare") & "")

            ' These customer-label tokens are replaced only outside it-IT. None of them contains a
            ' data token replaced above, given that Replace is case-sensitive.
            If nameCult <> "it-IT" Then
                file = file.Replace("LBL_CliNominativo", My.Resources._FRM_Anagrafica.Nominativo)
                file = file.Replace("LBL_CliIndirizzo", My.Resources._FRM_Anagrafica.Indirizzo)
                file = file.Replace("LBL_CliCAP", My.Resources._FRM_Anagrafica.CPointAPointPPoint)
                file = file.Replace("LBL_CliLocalita", My.Resources._FRM_Anagrafica.Citta)
                file = file.Replace("LBL_CliCellulare", My.Resources._FRM_Anagrafica.Cellulare)
                file = file.Replace("LBL_CliTelefono", My.Resources._FRM_Anagrafica.Telefono)

            End If
            'luogo di consegna
            file = file.Replace("LBL_Data", DT.Rows(0)("Data") & "")
            file = file.Replace("LBL_Riferimento", DT.Rows(0)("Riferimento") & "")
            file = file.Replace("LBL_Destinazione", DT.Rows(0)("LuogoDestinazione") & "")
            file = file.Replace("LBL_TipoFattura", DT.Rows(0)("TipoStampa") & "")
            file = file.Replace("LBL_NumFattura", DT.Rows(0)("Progressivo") & "")
            file = file.Replace("LBL_Trasporto", DT.Rows(0)("TrasportoAmezzo") & "")
            file = file.Replace("LBL_Destinazione", DT.Rows(0)("LuogoDestinazione") & "")
            file = file.Replace("LBL_DescIvaLabel", DT.Rows(0)("Iva3") & "")

            file = file.Replace("LBL_Causale", DT.Rows(0)("CausaleTrasporto") & "")
            file = file.Replace("LBL_Pagamento", DT.Rows(0)("ModalitaPagamento") & "")

            file = file.Replace("LBL_Note", DT.Rows(0)("Note") & "")
            file = file.Replace("LBL_UsoInterno", DT.Rows(0)("usoInterno") & "")
            file = file.Replace("LBL_SpeseSpedizione", DT.Rows(0)("SpeseSpedizione") & "")
            file = file.Replace("LBL_Colli", DT.Rows(0)("Colli") & "")
            file = file.Replace("LBL_Imponibile", DT.Rows(0)("TOTImponibile") & "")
            file = file.Replace("LBL_Iva1", DT.Rows(0)("TotIva1") & "")
            file = file.Replace("LBL_Iva2", DT.Rows(0)("TotIva2") & "")
            file = file.Replace("LBL_Iva", DT.Rows(0)("TotIva") & "")
            file = file.Replace("LBL_Sconto", DT.Rows(0)("ToTSconto") & "")
            file = file.Replace("LBL_percSconto", DT.Rows(0)("PercSconto") & "")
            file = file.Replace("LBL_DescIVa1", DT.Rows(0)("iVA1") & "")
            file = file.Replace("LBL_DescIva2", DT.Rows(0)("iVA2") & "")
            file = file.Replace("LBL_DescIva", DT.Rows(0)("iva3") & "")
            file = file.Replace("LBL_Totale", DT.Rows(0)("TotaleFattura") & "")
            file = file.Replace("LBL_percIva1", DT.Rows(0)("PercScorporoIva1") & "")
            file = file.Replace("LBL_percIva2", DT.Rows(0)("PercScorporoIva2") & "")
            file = file.Replace("LBL_percIva3", DT.Rows(0)("PercScorporoIva3") & "")
            file = file.Replace("LBL_ToTIva1", DT.Rows(0)("ScorporoIva1") & "")
            file = file.Replace("LBL_ToTIva2", DT.Rows(0)("ScorporoIva2") & "")
            file = file.Replace("LBL_TOTIva3", DT.Rows(0)("ScorporoIva3") & "")
            ' Only TOTImporto goes through FormattaDueDecimali. The other totals are inserted in
            ' their plain string form.
            file = file.Replace("LBL_TotImporto", FormattaDueDecimali(DT.Rows(0)("TOTImporto")))

        End If
        ' Clear removes the header row but keeps its columns. The next Fill adds the
        ' RigheDocumento columns beside them, so the loop reads only detail rows.
        DT.Clear()
        strsql = "SELECT RigheDocumento.* FROM RigheDocumento WHERE RcodDocumento=" & codFattura
        DA = New OleDbDataAdapter(strsql, conn)
        DA.Fill(DT)
        ' Riga starts as Nothing, which & treats as "". With no rows, Replace receives Nothing and
        ' simply deletes the "ListaArticoli" token.
        Dim sColore As String
        Dim Riga As String
        For I = 0 To DT.Rows.Count - 1
            ' Rows alternate shading. Indexes 0, 2, 4 are plain and 1, 3, 5 get a grey background,
            ' so the second line of the table is the first shaded one.
            If I Mod 2 = 0 Then
                sColore = ""
            Else
                sColore = " bgcolor='#E4E4E4' "
            End If
            Riga = Riga & "<tr>"
            ' Field values go into the cells as plain text. Prices, taxable amounts and line
            ' totals use two-decimal formatting, while quantity, discount and VAT are inserted
            ' unformatted.
            Riga = Riga & "<td" & sColore & ">" & DT.Rows(I)("rCodarticolo") & "</td>"
            Riga = Riga & "<td" & sColore & ">" & DT.Rows(I)("Descrizione") & "</td>"
            Riga = Riga & "<td" & sColore & ">" & DT.Rows(I)("UnitaMisura") & "</td>"
            Riga = Riga & "<td" & sColore & ">" & DT.Rows(I)("Quantita") & "</td>"
            Riga = Riga & "<td" & sColore & ">" & FormattaDueDecimali(DT.Rows(I)("Prezzo")) & "</td>"
            Riga = Riga & "<td" & sColore & ">" & DT.Rows(I)("Sconto1") & "</td>"
            Riga = Riga & "<td" & sColore & ">" & DT.Rows(I)("Iva") & "</td>"
            Riga = Riga & "<td" & sColore & ">" & FormattaDueDecimali(DT.Rows(I)("Imponibile")) & "</td>"
            Riga = Riga & "<td" & sColore & ">" & FormattaDueDecimali(DT.Rows(I)("Importo")) & "</td>"
            Riga = Riga & "</tr>"
        Next

        ' This token has no LBL_ prefix. It marks where the accumulated table rows go.
        file = file.Replace("ListaArticoli", Riga)

        'dati anagrafiche

        Dim Azienda As New CLS_AnagraficaAzienda
        ' Cerca is called before any company property is read, and ChiudiCOnnessione is called
        ' once they have all been copied into the page.
        Azienda.Cerca()
        With Azienda
            Dim PercorsoLogo As String = Application.StartupPath & "\Immagini\" & .Immagine_Logo
            ' Fills the template's empty image source with a path in the Immagini folder under the
            ' startup directory. The template must contain exactly "<img src=''" with single
            ' quotes.
            file = file.Replace("<img src=''", "<img src='" & PercorsoLogo & "'")
            file = file.Replace("LBL_RigaIntestazione", "")
            file = file.Replace("LBL_IntestazioneIndirizzo", .Indirizzo)
            file = file.Replace("LBL_IntestazionePIva", .PartitaIVA)
            file = file.Replace("LBL_IntestazioneTelefono", .Telefono)
            ' Replaced last because it is a prefix of the three longer heading tokens. Done
            ' earlier, "LBL_IntestazioneIndirizzo" would become the company name followed by
            ' "Indirizzo".
            file = file.Replace("LBL_Intestazione", .RagioneSociale)

            .ChiudiCOnnessione()
        End With

        FinisciStampa(FilePath)
       
    End Sub
    ''' <summary>
    ''' Follows the same steps as stampaFattura for a supplier order. It does no two-decimal
    ''' formatting, and its table lists only article code, description and quantity.
    ''' </summary>
    Private Sub stampaOrdineFornitore(ByVal CodOrdine As Long, ByVal FilePath As String)
        PreparaStampa(FilePath)
        If nameCult <> "it-IT" Then
            file = traduciStampa(file)
        End If

        ' The supplier fields and all order-header fields come back in one row. The RIGHT JOINs
        ' keep the order even if it has no payment mode or supplier.
        strsql = "SELECT Anagrafiche.*,  ModalitaPagamento.ModalitaPagamento, TestataOrdine.* FROM ModalitaPagamento RIGHT JOIN _
                    (Anagrafiche RIGHT JOIN TestataOrdine ON Anagrafiche.CodAnagrafica = _
                     TestataOrdine.RcodFornitore) ON ModalitaPagamento.CodPagamento = _
                     TestataOrdine.RcodPagamento  where CodOrdine = " & CodOrdine

        DA = New OleDbDataAdapter(strsql, conn)
        DA.Fill(DT)
        If DT.Rows.Count > 0 Then
            ' The supplier line is built from the Descrizione and Nominativo columns, separated by
            ' a space.
            file = file.Replace("LBL_Nominativo", DT.Rows(0)("Descrizione") & " " & DT.Rows(0)("Nominativo") & "")
            file = file.Replace("LBL_Indirizzo", DT.Rows(0)("indirizzo") & "")
            file = file.Replace("LBL_Cap", DT.Rows(0)("CAP") & "")
            file = file.Replace("LBL_Localita", DT.Rows(0)("Citta") & "")
            file = file.Replace("LBL_Telefono", DT.Rows(0)("telefono") & "")
            file = file.Replace("LBL_Cellulare", DT.Rows(0)("cellulare") & "")
            file = file.Replace("LBL_Data", DT.Rows(0)("Data"))
            file = file.Replace("LBL_Destinazione", DT.Rows(0)("LuogoDestinazione") & "")
            file = file.Replace("LBL_Trasporto", DT.Rows(0)("TrasportoAmezzo") & "")
            file = file.Replace("LBL_Destinazione", DT.Rows(0)("LuogoDestinazione") & "")
            file = file.Replace("LBL_Pagamento", DT.Rows(0)("ModalitaPagamento") & "")

        End If
        ' Clear keeps the header query's columns. The RigheOrdine Fill adds its own columns
        ' alongside them.
        DT.Clear()

        strsql = "SELECT * FROM RigheOrdine WHERE RcodOrdine=" & CodOrdine
        DA = New OleDbDataAdapter(strsql, conn)
        DA.Fill(DT)

        Dim sColore As String
        Dim Riga As String
        ' Uses the same alternating shading as the invoice: even indexes are plain and odd indexes
        ' are grey.
        For I = 0 To DT.Rows.Count - 1
            If I Mod 2 = 0 Then
                sColore = ""
            Else
                sColore = " bgcolor='#E4E4E4' "
            End If
            Riga = Riga & "<tr>"
            Riga = Riga & "<td" & sColore & ">" & DT.Rows(I)("rCodarticolo") & "</td>"
            Riga = Riga & "<td" & sColore & ">" & DT.Rows(I)("Descrizione") & "</td>"
            Riga = Riga & "<td" & sColore & ">" & DT.Rows(I)("Quantita") & "</td>"
            Riga = Riga & "</tr>"
        Next

        ''definizione chiavi
        file = file.Replace("ListaArticoli", Riga)

        Dim Azienda As New CLS_AnagraficaAzienda
        Azienda.Cerca()
        With Azienda
            Dim PercorsoLogo As String = Application.StartupPath & "\Immagini\" & .Immagine_Logo
            file = file.Replace("<img src=''", "<img src='" & PercorsoLogo & "'")
            file = file.Replace("LBL_RigaIntestazione", "")
            file = file.Replace("LBL_IntestazioneIndirizzo", .Indirizzo)
            file = file.Replace("LBL_IntestazionePIva", .PartitaIVA)
            file = file.Replace("LBL_IntestazioneTelefono", .Telefono)
            file = file.Replace("LBL_Intestazione", .RagioneSociale)

            .ChiudiCOnnessione()
        End With

        FinisciStampa(FilePath)
    End Sub
    ''' <summary>
    ''' Has no header query. It lists each Crediti row of one customer, whose code arrives through
    ''' CodStampa, and then adds the company heading.
    ''' </summary>
    Private Sub stampaCrediti(ByVal RcodCliente As Long, ByVal FilePath As String)
        PreparaStampa(FilePath)
        If nameCult <> "it-IT" Then
            file = traduciStampa(file)
        End If

        ' Empties any rows left in DT before this customer's credits are loaded.
        DT.Clear()

        strsql = "SELECT Crediti.RcodCliente, Crediti.Debito, Crediti.DataCredito,  pagato FROM Crediti  where Crediti.RcodCliente = " & RcodCliente
        DA = New OleDbDataAdapter(strsql, conn)
        DA.Fill(DT)

        Dim sColore As String
        Dim Riga As String

        For I = 0 To DT.Rows.Count - 1
            If I Mod 2 = 0 Then
                sColore = ""
            Else
                sColore = " bgcolor='#E4E4E4' "
            End If
            Riga = Riga & "<tr>"
            Riga = Riga & "<td" & sColore & ">" & DT.Rows(I)("Debito") & "</td>"
            ' DataRow column lookup ignores case, so "Pagato" reads the field selected as
            ' "pagato".
            Riga = Riga & "<td" & sColore & ">" & DT.Rows(I)("Pagato") & "</td>"
            Riga = Riga & "<td" & sColore & ">" & DT.Rows(I)("DataCredito") & "</td>"
            Riga = Riga & "</tr>"
        Next

        ''definizione chiavi
        file = file.Replace("ListaArticoli", Riga)

        Dim Azienda As New CLS_AnagraficaAzienda
        Azienda.Cerca()
        With Azienda
            Dim PercorsoLogo As String = Application.StartupPath & "\Immagini\" & .Immagine_Logo
            file = file.Replace("<img src=''", "<img src='" & PercorsoLogo & "'")
            file = file.Replace("LBL_RigaIntestazione", "")
            file = file.Replace("LBL_IntestazioneIndirizzo", .Indirizzo)
            file = file.Replace("LBL_IntestazionePIva", .PartitaIVA)
            file = file.Replace("LBL_IntestazioneTelefono", .Telefono)
            file = file.Replace("LBL_Intestazione", .RagioneSociale)

            .ChiudiCOnnessione()
        End With

        FinisciStampa(FilePath)
    End Sub

    ''' <summary>
    ''' Switches the interface to nameCult when it is not it-IT and chooses the invoice template to
    ''' match. The other two templates are the same for every culture. It then builds the page and
    ''' opens the print preview.
    ''' </summary>
    Private Sub FRM_Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim currentCultInfo As System.Globalization.CultureInfo
        Dim NomeFileStampa As String = "\fattura2.htm"
        If nameCult <> "it-IT" Then
            currentCultInfo = New System.Globalization.CultureInfo(nameCult)
            ' Setting CurrentUICulture here makes the My.Resources lookups in Traduci and
            ' traduciStampa return the strings for nameCult.
            System.Threading.Thread.CurrentThread.CurrentUICulture = _
            New System.Globalization.CultureInfo(nameCult)
            Traduci()
            NomeFileStampa = "\fattura2Eng.htm"
        End If

        ' GetTempFileName creates an empty file and returns its name. Adding ".htm" gives a
        ' separate path, which WriteAllText creates for the selected template.
        Dim strFileStampa As String = Path.GetTempFileName() + ".htm"
        ' The True argument makes WriteAllText put a UTF-8 byte-order mark on the copy.
        Dim CodificaUtf8 As UTF8Encoding = New UTF8Encoding(True)

        ' A value outside the three members matches no case, so no file is written at
        ' strFileStampa.
        Select Case Tipostampa
            Case sTipostampa.Fattura
                Dim StrText As String
                StrText = My.Computer.FileSystem.ReadAllText _
                (Application.StartupPath + "\Stampe" & NomeFileStampa, CodificaUtf8)
                My.Computer.FileSystem.WriteAllText(strFileStampa, StrText, False, CodificaUtf8)
                ' The routine edits only the temporary copy, so the template in the Stampe folder
                ' stays unchanged.
                stampaFattura(CodStampa, strFileStampa)
            Case sTipostampa.Crediti
                Dim StrText As String
                StrText = My.Computer.FileSystem.ReadAllText _
                (Application.StartupPath + "\Stampe\Crediti.htm", CodificaUtf8)
                My.Computer.FileSystem.WriteAllText(strFileStampa, StrText, False, CodificaUtf8)
                stampaCrediti(CodStampa, strFileStampa)
            Case sTipostampa.OrdineFornitore
                Dim StrText As String
                StrText = My.Computer.FileSystem.ReadAllText _
                (Application.StartupPath + "\Stampe\OrdineFornitore.htm", CodificaUtf8)
                My.Computer.FileSystem.WriteAllText(strFileStampa, StrText, False, CodificaUtf8)
                stampaOrdineFornitore(CodStampa, strFileStampa)
        End Select


        ' Opens the finished temporary file once the routine has written it back.
        WB.Navigate(strFileStampa)
        ' Mono's WebBrowser has no print preview (NotImplementedException): there the form opens without it.
        Try
            WB.ShowPrintPreviewDialog()
        Catch ex As NotImplementedException
        End Try


    End Sub

    ''' <summary>
    ''' Chooses the action from the clicked button's Tag string. A button whose Tag matches none of
    ''' these values does nothing.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Dim tagbutton As Object
        tagbutton = e.Button.Tag

        ' Mono's WebBrowser implements none of these four dialogs (NotImplementedException): there the button does nothing.
        Try
            If tagbutton = "Salva" Then
                Me.WB.ShowSaveAsDialog()
            ElseIf tagbutton = "Stampa" Then
                Me.WB.Print()
            ElseIf tagbutton = "Anteprima" Then
                Me.WB.ShowPrintPreviewDialog()
            ElseIf tagbutton = "ImpostaPagina" Then
                Me.WB.ShowPageSetupDialog()
            ElseIf tagbutton = "Esc" Then
                Me.Close()
            End If
        Catch ex As NotImplementedException
        End Try
    End Sub
    Private Function traduciStampa(ByVal Testo As String) As String
        traduciStampa = Testo
        ' Must come before "ClienteLabel", which is a suffix of this name.
        traduciStampa = traduciStampa.Replace("LBL_ClienteLabel", My.Resources._FRM_Fattura.Cliente)
        traduciStampa = traduciStampa.Replace("ClienteLabel", My.Resources._FRM_Fattura.Cliente)
        traduciStampa = traduciStampa.Replace("LBL_TipoFatturaLabel", My.Resources._FRM_Fattura.Tipologia)
        traduciStampa = traduciStampa.Replace("LBL_NumFatturaLabel", My.Resources._FRM_Fattura.Numero)
        traduciStampa = traduciStampa.Replace("LBL_dataLabel", My.Resources._FRM_Fattura.Data)
        traduciStampa = traduciStampa.Replace("LBL_Customer", My.Resources._FRM_Fattura.Cliente)
        traduciStampa = traduciStampa.Replace("LBL_scontoLabel", My.Resources._FRM_Fattura.Sconto)
        traduciStampa = traduciStampa.Replace("LBL_ClienteLabel", My.Resources._FRM_Fattura.Cliente)
        traduciStampa = traduciStampa.Replace("LBL_dataLabel", My.Resources._FRM_Fattura.Data)
        traduciStampa = traduciStampa.Replace("LBL_RiferimentoLabel", My.Resources._FRM_Fattura.Riferimento)
        traduciStampa = traduciStampa.Replace("LBL_DestinazioneLabel", My.Resources._FRM_Fattura.LuogoDestinazione)
        traduciStampa = traduciStampa.Replace("Cod.Art.Label", My.Resources._FRM_Fattura.CodiceArticolO)
        traduciStampa = traduciStampa.Replace("ArticoloLabel", My.Resources._FRM_Fattura.Codarticolo)
        traduciStampa = traduciStampa.Replace("Q.taLabel", My.Resources._FRM_Fattura.QPointta)
        traduciStampa = traduciStampa.Replace("PrezzoLabel", My.Resources._FRM_Fattura.Prezzo)
        traduciStampa = traduciStampa.Replace("ScontoLabel", My.Resources._FRM_Fattura.Sconto)
        traduciStampa = traduciStampa.Replace("[IvaLabel]", My.Resources._FRM_Fattura.Iva)
        ' Must come before "ImponibileLabel", which is a suffix of this name.
        traduciStampa = traduciStampa.Replace("LBL_ImponibileLabel", My.Resources._FRM_Fattura.Imponibile)
        traduciStampa = traduciStampa.Replace("ImponibileLabel", My.Resources._FRM_Fattura.Imponibile)
        traduciStampa = traduciStampa.Replace("LBL_Tot ImportoLabel", My.Resources._FRM_Fattura.TotImportoEuro)
        traduciStampa = traduciStampa.Replace("ImportoLabel", My.Resources._FRM_Fattura.Importo)
        traduciStampa = traduciStampa.Replace("LBL_TrasportoLabel", My.Resources._FRM_Fattura.Trasporto)
        traduciStampa = traduciStampa.Replace("LBL_spese&nbsp; spedizioneLabel", My.Resources._FRM_Fattura.SpeseSpedizione)
        traduciStampa = traduciStampa.Replace("LBL_ColliLabel", My.Resources._FRM_Fattura.Colli)
        traduciStampa = traduciStampa.Replace("LBL_Tot ImportoLabel", My.Resources._FRM_Fattura.TotImportoEuro)
        traduciStampa = traduciStampa.Replace("LBL_ColliLabel", My.Resources._FRM_Fattura.Colli)
        traduciStampa = traduciStampa.Replace("LBL_Causale Label", My.Resources._FRM_Fattura.CausaleTrasporto)
        traduciStampa = traduciStampa.Replace("LBL_IvaLabel", My.Resources._FRM_Fattura.Iva)
        traduciStampa = traduciStampa.Replace("LBL_pagamentoLabel", My.Resources._FRM_Fattura.Pagamento)
        traduciStampa = traduciStampa.Replace("LBL_NoteLabel", My.Resources._FRM_Fattura.Note)
        traduciStampa = traduciStampa.Replace("LBL_Per uso internoLabel", My.Resources._FRM_Fattura.UsoInterno)
        traduciStampa = traduciStampa.Replace("Percentuali ivaLabel", My.Resources._FRM_Fattura.PercentualiivaLabel)
        traduciStampa = traduciStampa.Replace("LBL_firma vettoreLabel", My.Resources._FRM_Fattura.FirmaVettore)
        traduciStampa = traduciStampa.Replace("firma destinatarioLabel", My.Resources._FRM_Fattura.FirmaDestinatario)
        traduciStampa = traduciStampa.Replace("firma conducenteLabel", My.Resources._FRM_Fattura.FirmaConducente)
        traduciStampa = traduciStampa.Replace("LBL_TotaleLabel", My.Resources._FRM_Fattura.TotaleFatturaEuro)

        traduciStampa = traduciStampa.Replace("LBL_Tax", My.Resources._FRM_Fattura.Iva)
        traduciStampa = traduciStampa.Replace("PrezzoLabel", My.Resources._FRM_Fattura.Prezzo)
        traduciStampa = traduciStampa.Replace("Q.taLabel", My.Resources._FRM_Fattura.QPointta)
        traduciStampa = traduciStampa.Replace("ArticoloLabel", My.Resources._FRM_Fattura.Descrizione)
        traduciStampa = traduciStampa.Replace("ImponibileLabel", My.Resources._FRM_Fattura.Imponibile)
        traduciStampa = traduciStampa.Replace("PrezzoLabel", My.Resources._FRM_Fattura.Prezzo)
        traduciStampa = traduciStampa.Replace("ImportoLabel", My.Resources._FRM_Fattura.Importo)




    End Function

    ''' <summary>
    ''' Sets the five toolbar captions from resources. Load calls it after the UI culture has been
    ''' switched.
    ''' </summary>
    Private Sub Traduci()
        Me.ToolBarButton3.Text = My.Resources._FRM_Repot.Salva
        Me.ToolBarButton6.Text = My.Resources._FRM_Repot.Stampa
        Me.ToolBarButton1.Text = My.Resources._FRM_Repot.Anteprima
        Me.ToolBarButton2.Text = My.Resources._FRM_Repot.ImpostaPagina
        Me.ToolBarButton11.Text = My.Resources._FRM_Repot.Esc
    End Sub

End Class
