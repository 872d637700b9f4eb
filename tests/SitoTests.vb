Imports System.IO
Imports System.Reflection
Imports Magazzino
Imports MySql.Data.MySqlClient
Imports Xunit

''' <summary>The website's content screens on the site's MariaDB and SMTP sink (started by .ci/run), reached through the servers row.</summary>
Public Class SitoTests
    Implements IDisposable

    Private ReadOnly Conn As MySqlConnection
    Private ReadOnly Messaggi As New List(Of String)
    Private ReadOnly Dialoghi As New Timer With {.Interval = 100}
    Private Scelta As String

    Public Sub New()
        BaseDati.Nuova()
        Conn = New MySqlConnection(New CLS_Connessioni().ConnMysql)
        Conn.Open()
        Sito("DELETE FROM news; DELETE FROM faq; DELETE FROM link; DELETE FROM sondaggi; DELETE FROM sondaggirighe; DELETE FROM newsletter")
        ' answers the dialogs the screens open: the list picks Scelta, a message box is read and answered Yes
        AddHandler Dialoghi.Tick, Sub()
                                      For Each d As Form In Application.OpenForms.Cast(Of Form).ToList()
                                          If TypeOf d Is FRM_Lista AndAlso d.Visible Then
                                              CType(d, FRM_Lista).Codice_Selezionato = Scelta
                                              d.DialogResult = DialogResult.OK
                                          ElseIf d.GetType().Name = "MessageBoxForm" Then
                                              Messaggi.Add(d.Text)
                                              d.DialogResult = DialogResult.Yes
                                          End If
                                      Next
                                  End Sub
        Dialoghi.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dialoghi.Dispose()
        Conn.Close()
    End Sub

    Private Function Sito(testo As String) As Object
        Return New MySqlCommand(testo, Conn).ExecuteScalar()
    End Function

    Private Shared Sub Premi(f As Form, tag As String)
        Dim barra = f.Controls.OfType(Of ToolBar).First()
        Dim tasto = barra.Buttons.Cast(Of ToolBarButton).First(Function(b) tag.Equals(b.Tag))
        GetType(ToolBar).GetMethod("OnButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(barra, {New ToolBarButtonClickEventArgs(tasto)})
    End Sub

    ''' <summary>The mails the sink received for addresses holding this tag.</summary>
    Private Shared Function Posta(tag As String) As List(Of String)
        Dim cartella = Path.Combine(If(Environment.GetEnvironmentVariable("MAGAZZINOWEB_DATI"), "/var/lib/magazzinoweb"), "posta", "new")
        Return Directory.GetFiles(cartella).Select(Function(f) IO.File.ReadAllText(f)).Where(Function(m) m.Contains(tag)).ToList()
    End Function

    <Fact>
    Public Sub NewsScrittaModificataECancellataSulSito()
        Dim news As New CLS_news(Conn) With {.Titolo = "Saldi", .Data = "15/12/2026", .Testo = "Sconti su tutto"}
        news.Inseriscitestatanews()
        Dim cod = news.RestituisciUltimo()
        news.Titolo = "Saldi d'estate"
        news.Modifica(cod)
        news.CercaNews(cod)
        Assert.Equal("Saldi d'estate", news.Titolo)
        Assert.Equal("15/12/2026", news.Data)
        news.CancellaNews(cod)
        Assert.Equal(0L, CLng(Sito("SELECT count(*) FROM news")))
    End Sub

    <Fact>
    Public Sub FaqScrittaModificataECancellata()
        Dim faq As New CLS_Faq(Conn) With {.Domanda = "Spedite all'estero?", .Risposta = "Sì"}
        faq.Inseriscia()
        Dim cod = CLng(Sito("SELECT CodFaq FROM faq"))
        faq.Risposta = ""
        faq.Modifica(cod)
        Assert.IsType(Of DBNull)(Sito("SELECT Risposta FROM faq"))
        faq.Cancella(cod)
        Assert.Equal(0L, CLng(Sito("SELECT count(*) FROM faq")))
    End Sub

    <Fact>
    Public Sub LinkScrittoModificatoECancellato()
        Dim link As New CLS_Link(Conn) With {.Indirizzo = "http://www.fornitore.it", .Descrizione = "Fornitore"}
        link.Inserisci()
        Dim cod = CLng(Sito("SELECT CodLink FROM link"))
        link.Descrizione = "Fornitore di viti"
        link.Modifica(cod)
        Assert.Equal("Fornitore di viti", Sito("SELECT Descrizione FROM link"))
        link.Cancella(cod)
        Assert.Equal(0L, CLng(Sito("SELECT count(*) FROM link")))
    End Sub

    <Fact>
    Public Sub SondaggioCancellatoDallaSchermataPortaViaLeSueRisposte()
        Dim sondaggio As New CLS_Sondaggi(Conn) With {.Descrizione = "Che cosa vorresti?", .DataInserimento = "15/12/2026"}
        Dim cod = sondaggio.Inserisci()
        Dim risposta As New CLS_SondaggiRighe(Conn) With {.DescOpzione = "Borse"}
        risposta.Inserisci(cod)
        risposta.DescOpzione = "Scarpe"
        risposta.Inserisci(cod)
        Assert.Equal(2L, CLng(Sito("SELECT count(*) FROM sondaggirighe WHERE RcodSondaggio=" & cod)))

        Using f As New FRM_Sondaggi
            f.Show()
            Scelta = CStr(cod)
            Premi(f, "Lista")
            Premi(f, "Cancella")
        End Using
        Assert.Equal(0L, CLng(Sito("SELECT count(*) FROM sondaggi")))
        Assert.Equal(0L, CLng(Sito("SELECT count(*) FROM sondaggirighe")))
    End Sub

    <Fact>
    Public Sub NewsletterConUnaParolaInGrassettoArrivaAiDueIscritti()
        Dim tag = Guid.NewGuid().ToString("N")
        Sito("INSERT INTO newsletter (Mail) VALUES ('uno." & tag & "@example.com'), ('due." & tag & "@example.com')")
        Using f As New FRM_NewsLetter
            f.Show()
            Dim testo = CType(f.Controls.Find("richTextBox1", True)(0), RichTextBox)
            testo.Text = "Sconti su tutto il catalogo"
            testo.Select(0, 6)
            Premi(f, "Bold")
            f.Controls.Find("TXT_Mittente", True)(0).Text = "negozio@example.com"
            f.Controls.Find("TXT_Server", True)(0).Text = "127.0.0.1"
            Premi(f, "Invia")
        End Using
        Dim mail = Posta(tag)
        Assert.Equal(2, mail.Count)
        Assert.All(mail, Sub(m) Assert.Contains("<b>Sconti</b>", m))
    End Sub

    <Fact>
    Public Sub NewsletterSenzaTestoAvvisaENonSpedisce()
        Dim tag = Guid.NewGuid().ToString("N")
        Sito("INSERT INTO newsletter (Mail) VALUES ('uno." & tag & "@example.com')")
        Using f As New FRM_NewsLetter
            f.Show()
            f.Controls.Find("TXT_Mittente", True)(0).Text = "negozio@example.com"
            f.Controls.Find("TXT_Server", True)(0).Text = "127.0.0.1"
            Premi(f, "Invia")
        End Using
        Assert.Equal({"newsLetter"}, Messaggi)
        Assert.Empty(Posta(tag))
    End Sub
End Class
