Imports Magazzino
Imports Xunit

''' <summary>The main window's Sistema and Help items: settings, security, registration, about box.</summary>
Public Class ImpostazioniTests
    Implements IDisposable

    Public Sub New()
        BaseDati.Nuova()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ChiudiTutto()
    End Sub

    <Fact>
    Public Sub ImpostazioniSiSalvanoESiRileggono()
        BaseDati.Sql("INSERT INTO Magazzino (CodMagazzino, Descrizione) VALUES (2, 'Deposito Nord')")
        Dim f = Apri(Of FRM_Impostazioni)("Sistema")
        Ctl(Of TextBox)(f, "TXT_CodMagazzino").Text = "2"
        Ctl(Of CheckBox)(f, "CHK_PrezziConIva").Checked = True
        Ctl(Of TextBox)(f, "TXT_IvaPredefinita").Text = "dieci"
        Assert.Contains("numerico", Rispondi(Sub() Esegui(f, "Salva")).Single())
        Assert.Equal(0L, CLng(BaseDati.Sql("SELECT PrezziConIva FROM Impostazioni")))

        Ctl(Of TextBox)(f, "TXT_IvaPredefinita").Text = "10"
        Rispondi(Sub() Esegui(f, "Salva"))
        f.Close()

        f = Apri(Of FRM_Impostazioni)("Sistema")
        Assert.Equal("Deposito Nord", Ctl(Of TextBox)(f, "TXT_MagazzinoScarico").Text)
        Assert.True(Ctl(Of CheckBox)(f, "CHK_PrezziConIva").Checked)
        Assert.Equal("10", Ctl(Of TextBox)(f, "TXT_IvaPredefinita").Text)
    End Sub

    <Fact>
    Public Sub IlCreditoPedaneInStampaSiSalvaESiRilegge()
        Dim f = Apri(Of FRM_Impostazioni)("Sistema")
        Ctl(Of CheckBox)(f, "CHK_PedaneNoteStampa").Checked = True
        Rispondi(Sub() Esegui(f, "Salva"))
        f.Close()
        Assert.NotEqual(0L, CLng(BaseDati.Sql("SELECT SaldoPedaneInStampa FROM Impostazioni")))
        Assert.True(Ctl(Of CheckBox)(Apri(Of FRM_Impostazioni)("Sistema"), "CHK_PedaneNoteStampa").Checked)
    End Sub

    <Fact>
    Public Sub SicurezzaSalvaIFlagEIPermessiDellUtente()
        Dim utente As New CLS_Anagrafiche With {.Nominativo = "Mario Rossi", .Personale = True}
        utente.InserisciAnagrafica()
        Dim f = Apri(Of FRM_Sicurezza)("Sistema")
        Ctl(Of CheckBox)(f, "CHK_LoginAmministrazione").Checked = True
        Rispondi(Sub() Esegui(f, "CMD_ListaAnagrafiche_Click", Nothing, EventArgs.Empty), Scegli("Mario Rossi"))
        Ctl(Of ComboBox)(f, "CBB_TipoUtente").Text = "User"
        Ctl(Of CheckBox)(f, "CHK_NegaAvviaArticoli").Checked = True
        Rispondi(Sub() Esegui(f, "Salva"))
        f.Close()

        f = Apri(Of FRM_Sicurezza)("Sistema")
        Assert.True(Ctl(Of CheckBox)(f, "CHK_LoginAmministrazione").Checked)
        Assert.False(Ctl(Of CheckBox)(f, "CHK_PassAvvioGesionale").Checked)
        Rispondi(Sub() Esegui(f, "CMD_ListaAnagrafiche_Click", Nothing, EventArgs.Empty), Scegli("Mario Rossi"))
        Assert.Equal("User", Ctl(Of ComboBox)(f, "CBB_TipoUtente").Text)
        Assert.True(Ctl(Of CheckBox)(f, "CHK_NegaAvviaArticoli").Checked)
        Assert.False(Ctl(Of CheckBox)(f, "CHK_NegaAvviaAnagrafiche").Checked)
    End Sub

    <Fact>
    Public Sub RegistraRifiutaUnCodiceErratoEIlPeriodoDiProvaContinua()
        Dim f = Apri(Of FRM_Registra)("Sistema")
        Assert.NotEqual("", Ctl(Of TextBox)(f, "TXT_Stringa").Text)
        Ctl(Of TextBox)(f, "TXT_StringaRegistrazione").Text = "ABCDEF"
        Assert.Contains("errato", Rispondi(Sub() Ctl(Of Button)(f, "CMD_Registra").PerformClick()).Single())
        Assert.False(f.Registrato Or f.IsDisposed)
    End Sub

    <Fact>
    Public Sub VersioneApreLaFinestraInformazioniCheEscChiude()
        Dim f = Apri(Of FRM_AboutBox1)("Help")
        Assert.True(f.Visible)
        Esegui(f, "FRM_AboutBox1_KeyDown", f, New KeyEventArgs(Keys.Escape))
        Assert.True(f.IsDisposed)
    End Sub
End Class
