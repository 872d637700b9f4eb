''' <summary>
''' Copies whole tables from one Access database file to another: the user picks a source and a
''' destination file, ticks which groups of data to move, and starts the transfer from the toolbar.
''' TrasferisciDati builds both connection strings into the two private fields first, then calls one
''' helper per ticked box. Every helper creates its own CLS_TrasferimentoDati, empties the named
''' table in the destination and copies all of the same-named table from the source. The helpers
''' depend on those two fields having been set first. For any culture other than it-IT, the form's
''' text is translated from resources at load.
''' </summary>
Public Class FRM_TrasferisciDati

    ''' <summary>
    ''' Source connection string, rebuilt from TXT_DaDatabase at the start of every transfer and
    ''' passed by each helper as the read side.
    ''' </summary>
    Private StrConnAggDaDatabase As String
    ''' <summary>
    ''' Destination connection string, built the same way; every table is cleared and refilled
    ''' through it.
    ''' </summary>
    Private StrConnAggADatabase As String
    
    ''' <summary>
    ''' Handles the source-file button. The filter is only reassigned for it-IT; for other cultures
    ''' the translated filter set by Traduci at load is kept. A cancelled dialog leaves FileName
    ''' empty, so the textbox keeps its previous path.
    ''' </summary>
    Private Sub CMD_DataCreazione_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles CMD_DaDatabase.Click

        If nameCult = "it-IT" Then OpenFileDialog1.Filter = "mdb files (*.accdb)|*.accdb"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName <> "" Then
            TXT_DaDatabase.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub FRM_TrasferisciDati_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Italian is the base language, so only other cultures switch the UI culture and reload
        ' dialog text from resources.
        If nameCult <> "it-IT" Then
            Dim ci As New Globalization.CultureInfo(nameCult)
            Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(nameCult)
            Traduci()
        End If


        ' Both file dialogs open in the application's folder until the user navigates elsewhere.
        OpenFileDialog1.InitialDirectory = Application.StartupPath

    End Sub

    ''' <summary>
    ''' Same flow as the source button, but fills the destination path textbox.
    ''' </summary>
    Private Sub CMD_ADatabase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMD_ADatabase.Click
        If nameCult = "it-IT" Then OpenFileDialog1.Filter = "mdb files (*.accdb)|*.accdb"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName <> "" Then
            TXT_Adatabase.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        ' The pressed button is identified by its Tag string; unknown tags do nothing.
        Select Case e.Button.Tag

            Case "Trasferisci"
                TrasferisciDati()
                ' Shown once TrasferisciDati returns; no outcome from the copy is checked before
                ' reporting completion.
                MsgBox("Trasferimento dati completata", MsgBoxStyle.Information, "Importazioni")

            Case "Esc"
                Me.Close()

        End Select

    End Sub

    Private Sub TrasferisciDati()
        ' Both strings come from the current textbox contents and share the PassDb password, so a
        ' path edited between runs is picked up on the next transfer.
        StrConnAggADatabase = Get_ConnectionString(TXT_Adatabase.Text, PassDb)
        StrConnAggDaDatabase = Get_ConnectionString(TXT_DaDatabase.Text, PassDb)

        ' Articoli always brings Giacenze with it; if CHK_Giacenze is also ticked, Giacenze is
        ' cleared and copied a second time, ending with the same rows.
        If CHK_Articoli.Checked Then
            trasferisciDatiArticoli()
            trasferisciDatiGiacenze()
        End If

        If CHK_banche.Checked Then
            TrasferisciDatiBanche()
        End If


        If CHK_Categoria.Checked Then
            TrasferisciDatiCategoria()
        End If


        If CHK_Fatture.Checked Then
            TrasferisciDatiFatture()
        End If


        If CHK_Giacenze.Checked Then
            trasferisciDatiGiacenze()
        End If

        If CHK_Magazzini.Checked Then
            trasferisciDatimagazzini()
        End If

        If CHK_ModalitaPagamento.Checked Then
            TrasferisciDatiModalitaPagamento()
        End If

        If CHK_ScontiPromozioni.Checked Then
            TrasferisciDatiScontiPromozioni()
        End If

        If CHK_SottoCategorie.Checked Then
            TrasferisciDatiSottocategorie()
        End If

        If CHK_Anagrafiche.Checked Then
            trasferisciDatiAnagrafiche()
        End If

    End Sub

    ''' <summary>
    ''' Clear-then-copy pattern used by every helper: the destination table is emptied before the
    ''' full copy, so the result mirrors the source table rather than merging with existing rows.
    ''' </summary>
    Private Sub trasferisciDatiArticoli()
        Dim cls As New CLS_TrasferimentoDati
        Dim nometabella As String
        nometabella = "Articoli"
        cls.PulisciTabella(nometabella, StrConnAggADatabase)
        cls.InserisciTuttoStringaNoparametri(nometabella, "", "", "", StrConnAggDaDatabase, StrConnAggADatabase)
        cls = Nothing
    End Sub

    ''' <summary>
    ''' Invoices span two tables, Stampa and then RigheDocumento, each cleared and refilled on its
    ''' own.
    ''' </summary>
    Private Sub TrasferisciDatiFatture()
        Dim cls As New CLS_TrasferimentoDati
        Dim nometabella As String
        nometabella = "Stampa"
        cls.PulisciTabella(nometabella, StrConnAggADatabase)
        cls.InserisciTuttoStringaNoparametri(nometabella, "", "", "", StrConnAggDaDatabase, StrConnAggADatabase)
        nometabella = "RigheDocumento"
        cls.PulisciTabella(nometabella, StrConnAggADatabase)
        cls.InserisciTuttoStringaNoparametri(nometabella, "", "", "", StrConnAggDaDatabase, StrConnAggADatabase)
        cls = Nothing
    End Sub

    Private Sub trasferisciDatiGiacenze()
        Dim cls As New CLS_TrasferimentoDati
        Dim nometabella As String
        nometabella = "Giacenze"
        cls.PulisciTabella(nometabella, StrConnAggADatabase)
        cls.InserisciTuttoStringaNoparametri(nometabella, "", "", "", StrConnAggDaDatabase, StrConnAggADatabase)
        cls = Nothing
    End Sub

    Private Sub trasferisciDatimagazzini()
        Dim cls As New CLS_TrasferimentoDati
        Dim nometabella As String
        nometabella = "Magazzino"
        cls.PulisciTabella(nometabella, StrConnAggADatabase)
        cls.InserisciTuttoStringaNoparametri(nometabella, "", "", "", StrConnAggDaDatabase, StrConnAggADatabase)
        cls = Nothing
    End Sub

    Private Sub TrasferisciDatiModalitaPagamento()
        Dim cls As New CLS_TrasferimentoDati
        Dim nometabella As String
        nometabella = "ModalitaPagamento"
        cls.PulisciTabella(nometabella, StrConnAggADatabase)
        cls.InserisciTuttoStringaNoparametri(nometabella, "", "", "", StrConnAggDaDatabase, StrConnAggADatabase)
        cls = Nothing
    End Sub

    Private Sub TrasferisciDatiScontiPromozioni()
        Dim cls As New CLS_TrasferimentoDati
        Dim nometabella As String
        nometabella = "sconti_E_Promozioni"
        cls.PulisciTabella(nometabella, StrConnAggADatabase)
        cls.InserisciTuttoStringaNoparametri(nometabella, "", "", "", StrConnAggDaDatabase, StrConnAggADatabase)
        cls = Nothing
    End Sub

    Private Sub TrasferisciDatiSottocategorie()
        Dim cls As New CLS_TrasferimentoDati
        Dim nometabella As String
        nometabella = "SottoCategoria_Merc"
        cls.PulisciTabella(nometabella, StrConnAggADatabase)
        cls.InserisciTuttoStringaNoparametri(nometabella, "", "", "", StrConnAggDaDatabase, StrConnAggADatabase)
        cls = Nothing
    End Sub

    Private Sub trasferisciDatiAnagrafiche()
        Dim cls As New CLS_TrasferimentoDati
        Dim nometabella As String
        nometabella = "Anagrafiche"
        cls.PulisciTabella(nometabella, StrConnAggADatabase)
        cls.InserisciTuttoStringaNoparametri(nometabella, "", "", "", StrConnAggDaDatabase, StrConnAggADatabase)
        cls = Nothing
    End Sub

    Private Sub TrasferisciDatiBanche()
        Dim cls As New CLS_TrasferimentoDati
        Dim nometabella As String
        nometabella = "Banche"
        cls.PulisciTabella(nometabella, StrConnAggADatabase)
        cls.InserisciTuttoStringaNoparametri(nometabella, "", "", "", StrConnAggDaDatabase, StrConnAggADatabase)
        cls = Nothing
    End Sub

    Private Sub TrasferisciDatiCategoria()
        Dim cls As New CLS_TrasferimentoDati
        Dim nometabella As String
        nometabella = "Categoria_Merceologica"
        cls.PulisciTabella(nometabella, StrConnAggADatabase)
        cls.InserisciTuttoStringaNoparametri(nometabella, "", "", "", StrConnAggDaDatabase, StrConnAggADatabase)
        cls = Nothing
    End Sub
    ''' <summary>
    ''' Only the file-dialog filter is translated here; captions and messages elsewhere in the form
    ''' are not set in this method.
    ''' </summary>
    Private Sub Traduci()
        OpenFileDialog1.Filter = My.Resources._FRM_TrasferisciDati.mdbfilesPointaccdbPointaccdb
        OpenFileDialog1.Filter = My.Resources._FRM_TrasferisciDati.mdbfilesPointaccdbPointaccdb

    End Sub
End Class
