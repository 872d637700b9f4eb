Imports System.Net
Imports Magazzino
Imports MySql.Data.MySqlClient
Imports Xunit

''' <summary>Impostazioni web: the server settings and the export to the website's stand-in (MariaDB, SOAP
''' service, FTP on 127.0.0.1, started by stubs/website/start.sh).</summary>
Public Class EsportazioneTests
    Implements IDisposable
    ' The site keeps what earlier runs sent: this run's rows carry their own mark.
    Private ReadOnly Sigla As String = "n" & Now.Ticks

    Public Sub New()
        BaseDati.Nuova()
        For Each riga In {
            "INSERT INTO Articoli (Descrizione, Web) VALUES ('Vite #', 1), ('Dado #', 1)",
            "INSERT INTO Categoria_Merceologica (Descrizione_Categoria) VALUES ('Ferramenta #'), ('Utensili #')",
            "INSERT INTO Anagrafiche (Nominativo, Cliente) VALUES ('Cliente #', 1)",
            "UPDATE Anagrafica_Azienda SET RagioneSociale = 'Ditta #'"}
            BaseDati.Sql(riga.Replace("#", Sigla))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ChiudiTutto()
    End Sub

    Private Shared Function Sito(sql As String) As Object
        Using c As New MySqlConnection("Server=127.0.0.1;Port=3306;Database=magazzinoweb;Uid=magazzino;Pwd=magazzino")
            c.Open()
            Return New MySqlCommand(sql, c).ExecuteScalar()
        End Using
    End Function

    Private Shared Function PaginaSulSito() As String
        Dim lista = CType(WebRequest.Create("ftp://127.0.0.1/"), FtpWebRequest)
        lista.Method = WebRequestMethods.Ftp.ListDirectory
        lista.Credentials = New NetworkCredential("magazzino", "magazzino")
        Using r As New IO.StreamReader(lista.GetResponse().GetResponseStream())
            Return r.ReadToEnd().Trim()
        End Using
    End Function

    <Fact>
    Public Sub LEsportazioneLasciaLeRigheSulSitoERiapreLaPagina()
        Dim server = Apri(Of FRM_ImpostazioniServer)("Web")
        Ctl(Of TextBox)(server, "TXT_FTPost").Text = "ftp://127.0.0.1"
        Rispondi(Sub() Esegui(server, "Salva"))
        server.Close()

        Dim f = Apri(Of FRM_EsportazioneDati)("Web")
        For Each casella In {"CHK_Articoli", "CHK_Categorie", "CHK_Cliente", "CHK_paginaLavorazione"}
            Ctl(Of CheckBox)(f, casella).Checked = True
        Next
        Dim esporta = f.Controls.OfType(Of ToolBar).Single.Buttons.Cast(Of ToolBarButton).First(Function(b) Equals(b.Tag, "Esporta"))
        Dim pagina As String = ""
        Assert.Contains("successo", Rispondi(Sub() Esegui(f, "ToolBar1_ButtonClick", Nothing, New ToolBarButtonClickEventArgs(esporta)),
                                             Sub(w) pagina = PaginaSulSito()).Single())

        Dim ditta = CLng(BaseDati.Sql("SELECT Guid FROM servers"))
        Assert.Equal(ditta, CLng(Sito("SELECT IdAnagrafica FROM anagrafica_azienda WHERE Ragione_Sociale = 'Ditta " & Sigla & "'")))
        Assert.Equal(2L, CLng(Sito("SELECT COUNT(*) FROM articoli WHERE Descrizione LIKE '% " & Sigla & "' AND RcodDitta = " & ditta)))
        Assert.Equal(2L, CLng(Sito("SELECT COUNT(*) FROM categoria_merceologica WHERE Descrizione_Categoria LIKE '% " & Sigla & "' AND RcodDitta = " & ditta)))
        Assert.Equal("Cliente " & Sigla, Sito("SELECT Nominativo FROM anagrafiche WHERE RcodDitta = " & ditta))
        Assert.Equal("app_offline", pagina)
        Assert.Equal("app_offline1", PaginaSulSito())
        Assert.True(IsDate(BaseDati.Sql("SELECT UltimoUpload FROM servers")))
    End Sub

    <Fact>
    Public Sub UnaDataNonValidaFermaLEsportazione()
        Dim f = Apri(Of FRM_EsportazioneDati)("Web")
        Ctl(Of CheckBox)(f, "CHK_Articoli").Checked = True
        Ctl(Of CheckBox)(f, "CHK_DataCreazione").Checked = True
        Ctl(Of TextBox)(f, "TXT_DataCreazione").Text = "31/02/2026"
        Dim esporta = f.Controls.OfType(Of ToolBar).Single.Buttons.Cast(Of ToolBarButton).First(Function(b) Equals(b.Tag, "Esporta"))
        Dim prima = Sito("SELECT COUNT(*) FROM articoli")
        Assert.Contains("data valida", Rispondi(Sub() Esegui(f, "ToolBar1_ButtonClick", Nothing, New ToolBarButtonClickEventArgs(esporta))).Single())
        Assert.Equal("", BaseDati.Sql("SELECT Guid FROM servers") & "")
        Assert.Equal(prima, Sito("SELECT COUNT(*) FROM articoli"))
    End Sub
End Class
