Imports Magazzino
Imports Xunit

''' <summary>Magazzino > AutoComposizione Stampa (FRM_Fattura) driven by its keys, pickers and grid; the print of a
''' saved document is in StampeTests.</summary>
Public Class FatturaTests
    Implements IDisposable

    Private ReadOnly F As FRM_Fattura

    Public Sub New()
        ChiudiTutto()
        BaseDati.Nuova()
        BaseDati.Sql("INSERT INTO Anagrafiche (CodAnagrafica, Nominativo, Cliente, Listino) VALUES (1, 'Mario Rossi', 1, 1);" &
                     "INSERT INTO Articoli (CodArticolo, Descrizione, CodiceArticolo, Listino1, Iva, RcodMagazzino) VALUES (1, 'Vite', 'VIT6', 2.5, 22, 1), (2, 'Bullone', 'BUL8', 4, 10, 1);" &
                     "INSERT INTO Giacenze (RcodArticolo, RcodMagazzino, Giacenza, RcodTipologia) VALUES (1, 1, 10, 0), (2, 1, 10, 0)")
        F = Apri(Of FRM_Fattura)("Magazzino")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ChiudiTutto()
    End Sub

    Private Function Tasto(k As Keys, Optional risposta As Action(Of Form) = Nothing) As List(Of String)
        Return Rispondi(Sub() Esegui(F, "FRM_Fattura_KeyDown", F, New KeyEventArgs(k)), risposta)
    End Function

    ''' <summary>The customer from F3's list, then each article from the list its row's Seleziona button opens.</summary>
    Private Sub Compila(ParamArray articoli() As String)
        Tasto(Keys.F3, Scegli("Mario Rossi"))
        For i = 0 To articoli.Length - 1
            Dim riga = i
            Rispondi(Sub() Esegui(F, "DataGridView1_CellClick", F, New DataGridViewCellEventArgs(0, riga)), Scegli(articoli(i)))
        Next
    End Sub

    Private Shared Function Giacenze() As String
        Return BaseDati.Sql("SELECT group_concat(Giacenza, ' ') FROM (SELECT Giacenza FROM Giacenze ORDER BY RcodArticolo)")
    End Function

    <Fact>
    Public Sub FatturaSalvataRitrovataECancellata()
        Ctl(Of ComboBox)(F, "TXT_TipoFattura").SelectedItem = "Fattura"
        Compila("Vite", "Bullone")
        Ctl(Of DataGridView)(F, "DataGridView1").Rows(0).Cells("DG_Quantita").Value = 3
        Ctl(Of TextBox)(F, "TXT_Iva3").Text = "22"
        Tasto(Keys.F9)
        Assert.Equal("1", Ctl(Of TextBox)(F, "TXT_NumPreventivo").Text)
        Assert.Equal("Fattura 1 14.03", BaseDati.Sql("SELECT TipoStampa || ' ' || Progressivo || ' ' || TotaleFattura FROM Stampa"))
        Assert.Equal("Vite 3.0, Bullone 1.0", BaseDati.Sql("SELECT group_concat(Descrizione || ' ' || Quantita, ', ') FROM RigheDocumento"))
        Assert.Equal("7.0 9.0", Giacenze())

        Tasto(Keys.F8)
        Tasto(Keys.F11, Scegli("Fattura"))
        Assert.Equal("Mario Rossi", Ctl(Of TextBox)(F, "TXT_Nominativo").Text)
        Assert.Equal("14,03", Ctl(Of TextBox)(F, "TXT_TotaleFattura").Text)
        Ctl(Of TextBox)(F, "TXT_SpeseSpedizione").Text = "12,5"
        Tasto(Keys.F9)
        Assert.Equal(12.5, BaseDati.Sql("SELECT SpeseSpedizione FROM Stampa"))
        Assert.Equal("7.0 9.0", Giacenze())

        Tasto(Keys.F12, Sub(w) w.DialogResult = DialogResult.Yes)
        Assert.Equal(0L, BaseDati.Sql("SELECT (SELECT count(*) FROM Stampa) + (SELECT count(*) FROM RigheDocumento)"))
        Assert.Equal("10.0 10.0", Giacenze())
    End Sub

    <Fact>
    Public Sub IlVettoreDellaFatturaSiSalvaESiRivede()
        BaseDati.Sql("INSERT INTO Anagrafiche (CodAnagrafica, Nominativo, Vettore) VALUES (2, 'Corriere Bianchi', 1)")
        Ctl(Of ComboBox)(F, "TXT_TipoFattura").SelectedItem = "Fattura"
        Compila("Vite")
        Tasto(Keys.F5, Scegli("Corriere Bianchi"))
        Tasto(Keys.F9)
        Assert.Equal(2L, BaseDati.Sql("SELECT RcodVettore FROM Stampa"))
        Tasto(Keys.F8)
        Tasto(Keys.F11, Scegli("Fattura"))
        Assert.Equal("Corriere Bianchi", Ctl(Of TextBox)(F, "TXT_Vettore").Text)
    End Sub

    <Fact>
    Public Sub LAspettoDeiBeniSiSalvaGiaAlPrimoSalvataggio()
        Ctl(Of ComboBox)(F, "TXT_TipoFattura").SelectedItem = "Fattura"
        Compila("Vite")
        Ctl(Of TextBox)(F, "TXT_AspettoEstBeni").Text = "Scatola d'acciaio"
        Tasto(Keys.F9)
        Assert.Equal("Scatola d'acciaio", BaseDati.Sql("SELECT AspettoEsterioreBeni FROM Stampa"))
    End Sub

    <Fact>
    Public Sub IlPrimoClienteScrittoSiSalvaConLaFattura()
        BaseDati.Sql("DELETE FROM Anagrafiche; DELETE FROM sqlite_sequence WHERE name = 'Anagrafiche'") ' come in una base nuova
        Ctl(Of TextBox)(F, "TXT_Nominativo").Text = "Luigi Bianchi" ' scritto, mai scelto dalla lista
        Rispondi(Sub() Esegui(F, "DataGridView1_CellClick", F, New DataGridViewCellEventArgs(0, 0)), Scegli("Vite"))
        Tasto(Keys.F9)
        Assert.Equal("1 Luigi Bianchi", BaseDati.Sql("SELECT RcodCliente || ' ' || Nominativo FROM Stampa JOIN Anagrafiche ON CodAnagrafica = RcodCliente"))
    End Sub

    <Fact>
    Public Sub LaFatturaDelDdtRiapertaESalvataLoTieneCollegato()
        Ctl(Of ComboBox)(F, "TXT_TipoFattura").SelectedItem = "D.d.T"
        Compila("Vite")
        Tasto(Keys.F9)
        Tasto(Keys.F8)
        Tasto(Keys.F11, Sub(w) If TypeOf w Is FRM_ListaStampe1 Then Scegli("D.d.T")(w) Else w.DialogResult = DialogResult.No)
        Tasto(Keys.F9)
        Tasto(Keys.F8)
        Tasto(Keys.F11, Scegli("Fattura"))
        Tasto(Keys.F9)
        Assert.Equal("1", BaseDati.Sql("SELECT group_concat(RcodDDT) FROM Stampa WHERE TipoStampa = 'Fattura'"))
    End Sub

    <Fact>
    Public Sub PreventivoLasciaLaGiacenza()
        Compila("Vite", "Bullone")
        Tasto(Keys.F9)
        Assert.Equal("Preventivo 2", BaseDati.Sql("SELECT TipoStampa || ' ' || (SELECT count(*) FROM RigheDocumento) FROM Stampa"))
        Assert.Equal("10.0 10.0", Giacenze())
    End Sub

    <Fact>
    Public Sub SenzaClienteOSenzaArticoloNonSalvaNeStampa()
        Dim messaggi = Tasto(Keys.F9)
        Tasto(Keys.F3, Scegli("Mario Rossi"))
        messaggi.AddRange(Tasto(Keys.F10))
        Assert.Equal({"Attenzione, inserire il cliente per la stampa", "Attenzione, inserire almeno un articolo per il salvataggio della stampa"}, messaggi)
        Assert.Equal(0L, BaseDati.Sql("SELECT count(*) FROM Stampa"))
    End Sub

    <Fact>
    Public Sub ConPrezziIvatiLIvaSiSeparaPerAliquota()
        Dim campo = GetType(FRM_Fattura).Assembly.GetType("Magazzino.Modulo1").GetField("PrezziConIva")
        Dim prima = campo.GetValue(Nothing)
        campo.SetValue(Nothing, True)
        Try
            Compila("Vite", "Bullone")
        Finally
            campo.SetValue(Nothing, prima)
        End Try
        Assert.Equal({"22", "10"}, {Ctl(Of Label)(F, "LBL_ScorporoIva1").Text, Ctl(Of Label)(F, "LBL_ScorporoIva2").Text})
        Assert.Equal({"0,55", "0,40"}, {Ctl(Of TextBox)(F, "TXT_ScorporoIva1").Text, Ctl(Of TextBox)(F, "TXT_ScorporoIva2").Text})
        Assert.Equal("7,45", Ctl(Of TextBox)(F, "TXT_TotaleFattura").Text)
    End Sub
End Class
