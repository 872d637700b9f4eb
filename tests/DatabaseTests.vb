Imports Magazzino
Imports Xunit

''' <summary>The local database through the program's own classes: the Jet SQL they send runs on SQLite and returns what Jet returned.</summary>
Public Class DatabaseTests

    Public Sub New()
        BaseDati.Nuova()
    End Sub

    <Fact>
    Public Sub ArticoloInseritoSiRileggeConNumeriEDateItaliani()
        Dim art As New CLS_Articoli With {.Descrizione = "Vite", .PrezzoVendita = 12.5, .DataScadenza = "31/12/2027", .Web = True}
        Dim cod = art.InserisciArticolo()

        Dim letto As New CLS_Articoli
        letto.CercaArticolo("codarticolo", , cod)
        Assert.True(cod > 0)
        Assert.Equal(cod, letto.CodArticolo)
        Assert.Equal(12.5, letto.PrezzoVendita)
        Assert.Equal("31/12/2027", letto.DataScadenza)
        Assert.True(letto.Web)
        Assert.Equal(1L, CLng(Sql("SELECT count(*) FROM Giacenze WHERE RcodArticolo=" & cod)))
    End Sub

    <Fact>
    Public Sub CancellaArticoloLoMetteTraICancellati()
        Dim art As New CLS_Articoli With {.Descrizione = "Dado"}
        Dim cod = art.InserisciArticolo()
        art.CancellaArticolo(cod)
        Assert.Equal(0L, CLng(Sql("SELECT count(*) FROM Articoli")))
        Assert.Equal(CLng(cod), CLng(Sql("SELECT Rcodarticolo FROM ArticoliCancellati")))
    End Sub

    <Fact>
    Public Sub PromozioneInCorsoDaIlPrezzoDiOggi()
        Dim cod = (New CLS_Articoli With {.Descrizione = "Vite"}).InserisciArticolo()
        Dim lst As New ListView
        lst.Items.Add(CStr(cod))
        Dim sconti As New CLS_Sconti With {.Dal = Today.AddDays(-1), .al = Today.AddDays(1)}
        sconti.InserisciPromozione(lst, , , "9,90")

        Dim art As New CLS_Articoli
        art.CercaArticolo("codarticolo", , cod)
        Assert.Equal(9.9, art.PrezzoFisso)
    End Sub

    <Fact>
    Public Sub PromozioniSovrapposteSiConfrontanoPerData()
        Dim lst As New ListView With {.Name = "LST_Articoli"}
        lst.Items.Add("7")
        Dim sconti As New CLS_Sconti With {.Dal = #12/1/2026#, .al = #12/31/2026#}
        sconti.InserisciPromozione(lst, "10")

        Assert.True(sconti.Controllo_ArticoliDuplicati("25/12/2026", "05/01/2027", lst))
        Assert.False(sconti.Controllo_ArticoliDuplicati("01/01/2027", "31/01/2027", lst))
    End Sub

    <Fact>
    Public Sub AccessoNonDistingueMaiuscole()
        Dim anag As New CLS_Anagrafiche With {.Nominativo = "Mario Rossi", .Username = "Mario", .Password = "Segreta", .Personale = True}
        anag.InserisciAnagrafica()

        Assert.True(anag.VerificaPassword("MARIO", "segreta"))
        Assert.False(anag.VerificaPassword("mario", "altra"))
    End Sub

    <Fact>
    Public Sub DocumentoMostraIlNomeDelVettore()
        Dim anag As New CLS_Anagrafiche With {.Nominativo = "Trasporti Bianchi", .Vettore = True}
        Dim vettore = anag.InserisciAnagrafica()
        anag = New CLS_Anagrafiche With {.Nominativo = "Cliente Verdi", .Cliente = True}
        Dim cliente = anag.InserisciAnagrafica()
        Dim doc As New CLS_Stampe With {.RcodCliente = cliente, .tipoStampa = "Fattura", .Data = "15/12/2026", .RcodVettore = vettore, .TotaleFattura = 122.5}
        Dim cod = doc.InserisciFattura()

        Dim letto As New CLS_Stampe
        letto.CercaStampa(cod)
        Assert.Equal("Trasporti Bianchi", letto.Vettore)
        Assert.Equal(1.0, letto.Progressivo)
        Assert.Equal(122.5, letto.TotaleFattura)
        Assert.Equal("15/12/2026", letto.Data)
    End Sub

    <Fact>
    Public Sub RiepilogoVenditeDirettePerMese()
        Sql("INSERT INTO Articoli (CodArticolo, Descrizione) VALUES (1, 'Vite');
             INSERT INTO TestataSCarico (CodDocumento, DataVendita) VALUES (1, '2026-12-15 00:00:00'), (2, '2027-01-10 00:00:00');
             INSERT INTO RigheSCarico (RcodDocumento, RcodArticolo, Quantita, Movimento) VALUES (1, 1, 2, 'Vendita'), (1, 1, 3, 'Vendita'), (2, 1, 4, 'Vendita')")
        Dim lst As New ListView
        Dim riepilogo As New CLS_RiepilogoStampe With {.Scarico = True, .Reso = True, .ResoCompensato = True, .Prova = True, .ProvaResa = True, .ProvaVenduta = True}
        riepilogo.CaricaListaArticoliVendutiAVenditaDiretta(lst, New Form, Raggruppa:="Mese")

        Assert.Equal(2, lst.Items.Count)
        Assert.Equal("dicembre 2026", lst.Items(0).SubItems(1).Text)
        Assert.Equal("5", lst.Items(0).SubItems(2).Text)
        Assert.Equal("gennaio 2027", lst.Items(1).SubItems(1).Text)
    End Sub

    <Fact>
    Public Sub CarichiDaPagareSonoQuelliScaduti()
        Dim giorni = Function(n As Integer) "'" & Today.AddDays(-n).ToString("yyyy-MM-dd") & " 00:00:00'"
        Sql("INSERT INTO ModalitaPagamento (CodPagamento, ModalitaPagamento, GiorniRitardo) VALUES (1, 'Bonifico 30 gg', 30);
             INSERT INTO TestataCarico (TipoDocumento, DataCarico, RcodPagamento, Totale, Pagato) VALUES
             ('Fattura', " & giorni(60) & ", 1, 100, 0), ('Fattura', " & giorni(10) & ", 1, 200, 0),
             ('Fattura', " & giorni(5) & ", NULL, 300, 0), ('Fattura', " & giorni(90) & ", 1, 400, 1)")
        Dim lst As New ListView
        Call New CLS_StampeContabilita().CaricaListaDocumentiDaPagareCarico(lst, New Form)

        Assert.Equal(2, lst.Items.Count)
        Assert.Equal("100", lst.Items(0).SubItems(4).Text)
        Assert.Equal("300", lst.Items(1).SubItems(4).Text)
    End Sub

    <Fact>
    Public Sub SvuotaDBLasciaSoloLeTabelleFisse()
        Call (New CLS_Articoli With {.Descrizione = "Vite"}).InserisciArticolo()
        Dim cliente = (New CLS_Anagrafiche With {.Nominativo = "Cliente Verdi", .Cliente = True}).InserisciAnagrafica()
        Call (New CLS_Stampe With {.RcodCliente = cliente, .tipoStampa = "Fattura", .Data = "15/12/2026"}).InserisciFattura()

        Using svuota As New SvuotaDB.Form1
            svuota.Show()
        End Using

        For Each t In {"Articoli", "Giacenze", "Anagrafiche", "Stampa", "Tipo_Documento"}
            Assert.Equal(0L, CLng(Sql("SELECT count(*) FROM " & t)))
        Next
        For Each t In {"Magazzino", "Impostazioni", "servers", "Comuni", "Province", "Tabelle"}
            Assert.NotEqual(0L, CLng(Sql("SELECT count(*) FROM " & t)))
        Next
    End Sub
End Class
