' Reads, edits, inserts, deletes and lists rows of the Articoli table over one OleDb connection,
' which the constructor creates and usually opens and ChiudiConnessione closes. The public fields
' act as a single record buffer. CercaArticolo and CercaArticoloNero fill it from the first
' matching row, Modifica and InserisciArticolo write it back, and CaricaListaArticoli uses most of
' its non-empty or non-zero fields as filters. No method resets the buffer, so values left by an
' earlier search or edit shape the next write or listing. CercaArticoloNero, CancellaArticolo and
' CaricaListaArticoli first look for Magazzino.accdb under the folder returned by
' RestituisciPErcorsoNero, and return quietly when it is missing.
Imports System.Data.OleDb
Imports System.IO
Public Class CLS_ArticoliNero
    ''' <summary>
    ''' Every query in the class runs on this connection. It is created in the constructor and
    ''' closed only by ChiudiConnessione.
    ''' </summary>
    Dim Conn As OleDbConnection
#Region "Proprieta"
    ''' <summary>
    ''' Zero and the empty string mean "not set" throughout. Modifica writes Null for them (0 for
    ''' Giacenza), InserisciArticolo leaves their columns out, and CaricaListaArticoli adds no
    ''' filter for them.
    ''' </summary>
    Public CodArticolo As Long
    Public Descrizione As String
    Public CodiceBarre As String
    Public RcodPosizMagazzino As Long
    Public UnitaMisura As String
    Public Peso As Double
    Public Capienza As String
    Public RcodCatmerceologica As Long
    Public RcodSottoCatMerceologica As Long
    ''' <summary>
    ''' Dates are kept as text. A read stores the column value in its string form, and
    ''' InserisciArticolo wraps the text in cdate() so that Access converts it inside the query.
    ''' </summary>
    Public DataInserimento As String
    Public DataUltimaModifica As String
    Public RcodFornitore As Long
    Public PrezzoAcquisto As Double
    Public RicaricoBase As Long
    Public PrezzoVendita As Double
    Public Iva As Double
    Public NoteArticolo As String
    Public DataScadenza As String
    Public Giacenza As Long
    Public ScortaMinima As Long
    Public RcodMagazzino As Long
    ''' <summary>
    ''' This is the article code shown in the Codice list column. It is separate from the numeric
    ''' key CodArticolo, which the WHERE clauses use.
    ''' </summary>
    Public CodiceArticolo As String
    ''' <summary>
    ''' Only CercaArticolo fills these four descriptions, from the joined lookup tables. Modifica
    ''' and InserisciArticolo never write them.
    ''' </summary>
    Public Magazzino As String
    Public PosizioneMagazzino As String
    Public CategoriaMerceologica As String
    Public SottoCategoriaMerceologica As String
#End Region
#Region "Cerca"
    ''' <summary>
    ''' Prendere i dati dell'articolo scelto
    ''' </summary>
    Public Sub CercaArticoloNero(ByVal NomeCampo As String, Optional ByVal ValoreStringa As String = "", Optional ByVal ValoerNum As Long = 0)

        ' When the file is missing the method returns without raising an error and without
        ' touching any field.
        Dim path As String = RestituisciPErcorsoNero()
        If Not File.Exists(path & "\Magazzino.accdb") Then Exit Sub
        Dim Comm As New OleDbCommand
        Comm.CommandType = CommandType.Text
        ' Only Articoli.* is selected, so the joins add no columns. This variant therefore leaves
        ' RcodMagazzino and the four lookup descriptions as they were before the call.
        strsql = " SELECT Articoli.* " & _
                "FROM ((Articoli LEFT JOIN PosizioneMagazzino ON Articoli.RcodPosizMagazzino  = PosizioneMagazzino.CodPosizioneMagazzino) LEFT JOIN Categoria_Merceologica ON  Articoli.RcodCatMerceologica = Categoria_Merceologica.Codice_Categoria) LEFT JOIN  SottoCategoria_Merc ON Articoli.RcodSottoCatMerceologica = SottoCategoria_Merc.Codice_Sottocategoria  WHERE  1 = 1 "
        ' WHERE 1 = 1 lets the optional filter be appended with " and ". An empty NomeCampo reads
        ' the first row of the whole table. For example, NomeCampo "CodiceArticolo" with
        ' ValoreStringa "A12" adds " and CodiceArticolo = ?" bound to "A12". NomeCampo
        ' "codarticolo" with ValoerNum 42 adds " and codarticolo = 42".
        If NomeCampo <> "" Then
            If ValoreStringa <> "" Then
                ' Only the value is bound as a parameter. NomeCampo is pasted into the SQL text as
                ' it stands, so it must name a real column of the joined tables.
                strsql = strsql & " and " & NomeCampo & " = ?"
                Comm.Parameters.AddWithValue("?", ValoreStringa)
            Else
                ' An empty ValoreStringa falls through to this numeric branch. A text column
                ' searched with no string is therefore compared against ValoerNum, which defaults
                ' to 0.
                strsql = strsql & " and " & NomeCampo & " = " & ValoerNum & ""
            End If
        End If

        Comm.CommandText = strsql
        Comm.Connection = Conn
        ' ExecuteReader runs before the Try, so an error in the SQL propagates from here without
        ' reaching the Finally.
        Dim RDoc As OleDbDataReader = Comm.ExecuteReader
        ' Only the first matching row is read. If nothing matches, the Item reads below raise an
        ' exception; the reader is closed in either case.
        Try
        RDoc.Read()
        With RDoc
            ' IIf evaluates both arms, which does no harm here because reading an item twice has
            ' no side effect. A DBNull becomes 0 or "" before the assignment converts the value to
            ' the field's type.
            CodArticolo = IIf(IsDBNull(.Item("codarticolo")), 0, .Item("codarticolo"))
            ' Every read adds the "*" prefix, so a Null description becomes just "*". Modifica
            ' strips the prefix again, and CaricaListaArticoli drops one leading "*" when it
            ' filters.
            Descrizione = "*" & RDoc("Descrizione") & ""
            CodiceBarre = RDoc("CodiceBarre") & ""
            RcodPosizMagazzino = IIf(IsDBNull(.Item("RcodPosizMagazzino")), 0, .Item("RcodPosizMagazzino"))
            UnitaMisura = RDoc("UnitaMisura") & ""
            Peso = IIf(IsDBNull(.Item("Peso")), 0, .Item("Peso"))
            Capienza = RDoc("Capienza") & ""
            RcodCatmerceologica = IIf(IsDBNull(.Item("RcodCatmerceologica")), 0, .Item("RcodCatmerceologica"))
            RcodSottoCatMerceologica = IIf(IsDBNull(.Item("RcodSottoCatMerceologica")), 0, .Item("RcodSottoCatMerceologica"))
            DataInserimento = IIf(IsDBNull(.Item("DataInserimento")), "", .Item("DataInserimento"))
            DataUltimaModifica = IIf(IsDBNull(.Item("DataUltimaModifica")), "", .Item("DataUltimaModifica"))
            RcodFornitore = IIf(IsDBNull(.Item("RcodFornitore")), 0, .Item("RcodFornitore"))
            PrezzoAcquisto = IIf(IsDBNull(.Item("PrezzoAcquisto")), 0, .Item("PrezzoAcquisto"))
            RicaricoBase = IIf(IsDBNull(.Item("RicaricoBase")), 0, .Item("RicaricoBase"))
            PrezzoVendita = IIf(IsDBNull(.Item("PrezzoVendita")), 0, .Item("PrezzoVendita"))
            Iva = IIf(IsDBNull(.Item("Iva")), 0, .Item("Iva"))
            NoteArticolo = RDoc("NoteArticolo") & ""
            DataScadenza = IIf(IsDBNull(.Item("DataScadenza")), "", .Item("DataScadenza"))
            Giacenza = IIf(IsDBNull(.Item("Giacenza")), 0, .Item("Giacenza"))
            ScortaMinima = IIf(IsDBNull(.Item("ScortaMinima")), 0, .Item("ScortaMinima"))
            ' Text columns are joined with & "", which turns a DBNull into an empty string so the
            ' assignment does not fail.
            CodiceArticolo = .Item("CodiceArticolo") & ""

            .Close()
        End With
        Finally
            RDoc.Close()
        End Try
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Prendere i dati dell'articolo scelto
    ''' </summary>
    Public Sub CercaArticolo(ByVal NomeCampo As String, Optional ByVal ValoreStringa As String = "", Optional ByVal ValoerNum As Long = 0)

        ' Unlike CercaArticoloNero, this variant does not check for the database file. It also
        ' fills RcodMagazzino and the four lookup descriptions.
        Dim Comm As New OleDbCommand
        Comm.CommandType = CommandType.Text
        ' The RIGHT JOIN on Magazzino keeps articles that have no warehouse; for them DescMag
        ' comes back Null and ends up as "". The lookup descriptions are aliased (PosMag, DescMag)
        ' because Articoli, PosizioneMagazzino and Magazzino each have a Descrizione column.
        strsql = " SELECT Articoli.*, PosizioneMagazzino.Descrizione as PosMag, " & _
                " Categoria_Merceologica.Descrizione_Categoria, SottoCategoria_Merc.Descrizione_Sottocategoria, " & _
                "  Magazzino.Descrizione as DescMag FROM Magazzino " & _
                "RIGHT JOIN (((Articoli LEFT JOIN  PosizioneMagazzino ON Articoli.RcodPosizMagazzino = PosizioneMagazzino.CodPosizioneMagazzino) " & _
                " LEFT JOIN Categoria_Merceologica ON Articoli.RcodCatMerceologica =  Categoria_Merceologica.Codice_Categoria)" & _
                " LEFT JOIN SottoCategoria_Merc ON  Articoli.RcodSottoCatMerceologica = SottoCategoria_Merc.Codice_Sottocategoria)" & _
                " ON   Magazzino.CodMagazzino = Articoli.RcodMagazzino WHERE 1=1 "
        If NomeCampo <> "" Then
            If ValoreStringa <> "" Then
                strsql = strsql & " and " & NomeCampo & " = ?"
                Comm.Parameters.AddWithValue("?", ValoreStringa)
            Else
                strsql = strsql & " and " & NomeCampo & " = " & ValoerNum & ""
            End If
        End If

        Comm.CommandText = strsql
        Comm.Connection = Conn
        Dim RDoc As OleDbDataReader = Comm.ExecuteReader
        Try
        RDoc.Read()
        With RDoc
            CodArticolo = IIf(IsDBNull(.Item("codarticolo")), 0, .Item("codarticolo"))
            Descrizione = "*" & RDoc("Descrizione") & ""
            CodiceBarre = RDoc("CodiceBarre") & ""
            RcodPosizMagazzino = IIf(IsDBNull(.Item("RcodPosizMagazzino")), 0, .Item("RcodPosizMagazzino"))
            UnitaMisura = RDoc("UnitaMisura") & ""
            Peso = IIf(IsDBNull(.Item("Peso")), 0, .Item("Peso"))
            Capienza = RDoc("Capienza") & ""
            RcodCatmerceologica = IIf(IsDBNull(.Item("RcodCatmerceologica")), 0, .Item("RcodCatmerceologica"))
            RcodSottoCatMerceologica = IIf(IsDBNull(.Item("RcodSottoCatMerceologica")), 0, .Item("RcodSottoCatMerceologica"))
            DataInserimento = IIf(IsDBNull(.Item("DataInserimento")), "", .Item("DataInserimento"))
            DataUltimaModifica = IIf(IsDBNull(.Item("DataUltimaModifica")), "", .Item("DataUltimaModifica"))
            RcodFornitore = IIf(IsDBNull(.Item("RcodFornitore")), 0, .Item("RcodFornitore"))
            PrezzoAcquisto = IIf(IsDBNull(.Item("PrezzoAcquisto")), 0, .Item("PrezzoAcquisto"))
            RicaricoBase = IIf(IsDBNull(.Item("RicaricoBase")), 0, .Item("RicaricoBase"))
            PrezzoVendita = IIf(IsDBNull(.Item("PrezzoVendita")), 0, .Item("PrezzoVendita"))
            Iva = IIf(IsDBNull(.Item("Iva")), 0, .Item("Iva"))
            NoteArticolo = RDoc("NoteArticolo") & ""
            DataScadenza = IIf(IsDBNull(.Item("DataScadenza")), "", .Item("DataScadenza"))
            Giacenza = IIf(IsDBNull(.Item("Giacenza")), 0, .Item("Giacenza"))
            ScortaMinima = IIf(IsDBNull(.Item("ScortaMinima")), 0, .Item("ScortaMinima"))
            RcodMagazzino = IIf(IsDBNull(.Item("RcodMagazzino")), 0, .Item("RcodMagazzino"))
            ' These items are read through the aliases in the SELECT list, not through the table
            ' column names.
            PosizioneMagazzino = .Item("PosMag") & ""
            CategoriaMerceologica = .Item("Descrizione_Categoria") & ""
            SottoCategoriaMerceologica = .Item("Descrizione_Sottocategoria") & ""
            Magazzino = .Item("DescMag") & ""
            CodiceArticolo = .Item("CodiceArticolo") & ""

            .Close()
        End With
        Finally
            RDoc.Close()
        End Try
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
        End If
    End Sub

    ''' <summary>
    ''' Modifica dell'Articolo
    ''' </summary>
    ''' <param name="codArticolo">Codice dell'Articolo</param>
    Public Sub Modifica(ByVal codArticolo As Long)
        Dim ck As String
        ' Each field adds one SET assignment. Apart from Descrizione, every column this method
        ' handles is always written, so a partly filled buffer overwrites the unset columns with
        ' Null. For example, a buffer holding only Descrizione "Vite" and Giacenza 5 sets
        ' Descrizione='Vite' and Giacenza='5', and Null for every other listed column except
        ' Giacenza.
        strsql = "update Articoli " & "SET "
        If Descrizione <> "" Then
            ' The escaped value goes only into the query, so the field keeps its text. The same
            ' holds for CodiceBarre, CodiceArticolo, UnitaMisura, Capienza and NoteArticolo.
            Dim valore As String = Replace(Descrizione, "'", "''")
            ' Every asterisk is removed, not only the prefix added by a search: "*Vite*8" is
            ' stored as "Vite8".
            valore = Replace(valore, "*", "")
            ck = "Descrizione"
            strsql = strsql & ck & "='" & valore & "'"
        End If
        If CodiceBarre <> "" Then
            Dim valore As String = Replace(CodiceBarre, "'", "''")
            ck = "CodiceBarre"
            strsql = strsql & "," & ck & "='" & valore & "'"
        Else
            strsql = strsql & ",CodiceBarre=Null"
        End If
        If CodiceArticolo <> "" Then
            Dim valore As String = Replace(CodiceArticolo, "'", "''")
            ck = "CodiceArticolo"
            strsql = strsql & "," & ck & "='" & valore & "'"
        Else
            strsql = strsql & ",CodiceArticolo=Null"
        End If
        If RcodPosizMagazzino <> 0 Then
            ck = "RcodPosizMagazzino"
            ' Numbers are written inside quotes: RcodPosizMagazzino 7 gives
            ' RcodPosizMagazzino='7'. Every numeric column below follows the same pattern.
            strsql = strsql & "," & ck & "='" & RcodPosizMagazzino & "'"
        Else
            strsql = strsql & ",RcodPosizMagazzino=Null"
        End If
        If RcodMagazzino <> 0 Then
            ck = "RcodMagazzino"
            strsql = strsql & "," & ck & "='" & RcodMagazzino & "'"
        Else
            strsql = strsql & ",RcodMagazzino=Null"
        End If
        If UnitaMisura <> "" Then
            Dim valore As String = Replace(UnitaMisura, "'", "''")
            ck = "UnitaMisura"
            strsql = strsql & "," & ck & "='" & valore & "'"
        Else
            strsql = strsql & ",UnitaMisura=Null"
        End If
        If Peso <> 0 Then
            ck = "Peso"
            strsql = strsql & "," & ck & "='" & Peso & "'"
        Else
            strsql = strsql & ",Peso=Null"
        End If
        If Capienza <> "" Then
            Dim valore As String = Replace(Capienza, "'", "''")
            ck = "Capienza"
            strsql = strsql & "," & ck & "='" & valore & "'"
        Else
            strsql = strsql & ",Capienza=Null"
        End If
        If RcodCatmerceologica <> 0 Then
            ck = "RcodCatmerceologica"
            strsql = strsql & "," & ck & "='" & RcodCatmerceologica & "'"
        Else
            strsql = strsql & ",RcodCatmerceologica=Null"
        End If
        If RcodSottoCatMerceologica <> 0 Then
            ck = "RcodSottoCatMerceologica"
            strsql = strsql & "," & ck & "='" & RcodSottoCatMerceologica & "'"
        Else
            strsql = strsql & ",RcodSottoCatMerceologica=Null"
        End If
        ' Dates go in as quoted text without cdate(), unlike in InserisciArticolo.
        If DataInserimento <> "" Then
            ck = "DataInserimento"
            strsql = strsql & "," & ck & "='" & Replace(DataInserimento, "'", "''") & "'"
        Else
            strsql = strsql & ",DataInserimento=Null"
        End If

        If DataUltimaModifica <> "" Then
            ck = "DataUltimaModifica"
            strsql = strsql & "," & ck & "='" & Replace(DataUltimaModifica, "'", "''") & "'"
        Else
            strsql = strsql & ",DataUltimaModifica=Null"
        End If
        If RcodFornitore <> 0 Then
            ck = "RcodFornitore"
            strsql = strsql & "," & ck & "='" & RcodFornitore & "'"
        Else
            strsql = strsql & ",RcodFornitore=Null"
        End If
        If PrezzoAcquisto <> 0 Then
            ck = "PrezzoAcquisto"
            strsql = strsql & "," & ck & "='" & PrezzoAcquisto & "'"
        Else
            strsql = strsql & ",PrezzoAcquisto=Null"
        End If
        If RicaricoBase <> 0 Then
            ck = "RicaricoBase"
            strsql = strsql & "," & ck & "='" & RicaricoBase & "'"
        Else
            strsql = strsql & ",RicaricoBase=Null"
        End If
        If PrezzoVendita <> 0 Then
            ck = "PrezzoVendita"
            strsql = strsql & "," & ck & "='" & PrezzoVendita & "'"
        Else
            strsql = strsql & ",PrezzoVendita=Null"
        End If
        If Iva <> 0 Then
            ck = "Iva"
            strsql = strsql & "," & ck & "='" & Iva & "'"
        Else
            strsql = strsql & ",Iva=Null"
        End If
        If NoteArticolo <> "" Then
            Dim valore As String = Replace(NoteArticolo, "'", "''")
            ck = "NoteArticolo"
            strsql = strsql & "," & ck & "='" & valore & "'"
        Else
            strsql = strsql & ",NoteArticolo=Null"
        End If
        If DataScadenza <> "" Then
            ck = "DataScadenza"
            strsql = strsql & "," & ck & "='" & Replace(DataScadenza, "'", "''") & "'"
        Else
            strsql = strsql & ",DataScadenza=Null"
        End If
        ' A zero stock is written as 0, not Null, unlike every other numeric column in this
        ' method.
        If Giacenza <> 0 Then
            ck = "Giacenza"
            strsql = strsql & "," & ck & "='" & Giacenza & "'"
        Else
            strsql = strsql & ",Giacenza=0"
        End If
        If ScortaMinima <> 0 Then
            ck = "ScortaMinima"
            strsql = strsql & "," & ck & "='" & ScortaMinima & "'"
        Else
            strsql = strsql & ",ScortaMinima=Null"
        End If

        ' The key goes into the WHERE clause as a plain number. A key with no matching row updates
        ' nothing, and nothing is raised here.
        strsql = strsql & " where codarticolo = " & codArticolo
        Dim sqlCom As New OleDbCommand(strsql, Conn)
        sqlCom.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Cancella Articolo selezionato
    ''' </summary>
    ''' <param name="codArticolo">Codice Articolo</param>
    Public Sub CancellaArticolo(ByVal codArticolo As Long)
        ' As in CercaArticoloNero, the method does nothing when the database file is missing.
        Dim path As String = RestituisciPErcorsoNero()
        If Not File.Exists(path & "\Magazzino.accdb") Then Exit Sub
        ' From here on errors do not throw. The check after the delete turns any failure into a
        ' single raised error.
        On Error Resume Next
        strsql = "DELETE * From Articoli where codarticolo = " & codArticolo

        Dim sqlCom As New OleDbCommand(strsql, Conn)
        sqlCom.ExecuteNonQuery()
        ' Any failure of the delete is raised again with the provider's error number but with a
        ' fixed message that advises deleting the related data first.
        If (Err.Number <> 0) Then

            Err.Raise(Err.Number, "objarticli.cancellarticolo", "Attenzione L'articolo portrebbe essere condiviso con altri dati si consiglia di cancellare prima i dati correlati")
        End If
    End Sub


    ''' <summary>
    ''' Descrizione is always inserted, even when empty. Every other field is included only when
    ''' set, so unset columns take the table defaults. A leading "*" from a search is written as it
    ''' stands.
    ''' </summary>
    Public Sub InserisciArticolo()
        ' ck collects the column names and valore the matching literals, in the same order. Each
        ' optional field below appends to both lists, which keeps them aligned. For example,
        ' Descrizione "Vite", RcodMagazzino 2 and Giacenza 10 give insert into Articoli
        ' (Descrizione,RcodMagazzino,Giacenza)values('Vite',2,'10').
        Dim ck As String = "Descrizione"
        Dim valore As String = "'" & Replace(Descrizione, "'", "''") & "'"
        If CodiceBarre <> "" Then
            ck = ck & ",CodiceBarre"
            valore = valore & ",'" & Replace(CodiceBarre, "'", "''") & "'"
        End If
        ' The position, warehouse, category and subcategory keys are written without quotes.
        ' RcodFornitore and the weight, price, rate and quantity values further down are written
        ' inside quotes.
        If RcodPosizMagazzino <> 0 Then
            ck = ck & ",RcodPosizMagazzino"
            valore = valore & "," & RcodPosizMagazzino & ""
        End If
        If RcodMagazzino <> 0 Then
            ck = ck & ",RcodMagazzino"
            valore = valore & "," & RcodMagazzino & ""
        End If
        If CodiceArticolo <> "" Then
            ck = ck & ",CodiceArticolo"
            valore = valore & ",'" & Replace(CodiceArticolo, "'", "''") & "'"
        End If
        If UnitaMisura <> "" Then
            ck = ck & ",UnitaMisura"
            valore = valore & ",'" & Replace(UnitaMisura, "'", "''") & "'"
        End If
        If Peso <> 0 Then
            ck = ck & ",Peso"
            valore = valore & ",'" & Peso & "'"
        End If
        If Capienza <> "" Then
            ck = ck & ",Capienza"
            valore = valore & ",'" & Replace(Capienza, "'", "''") & "'"
        End If
        If RcodCatmerceologica <> 0 Then
            ck = ck & ",RcodCatmerceologica"
            valore = valore & "," & RcodCatmerceologica & ""
        End If
        If RcodSottoCatMerceologica <> 0 Then
            ck = ck & ",RcodSottoCatMerceologica"
            valore = valore & "," & RcodSottoCatMerceologica & ""
        End If
        ' cdate() makes Access parse the stored text as a date while the insert runs.
        If DataInserimento <> "" Then
            ck = ck & ",DataInserimento"
            valore = valore & ",cdate('" & Replace(DataInserimento, "'", "''") & "')"
        End If

        If DataUltimaModifica <> "" Then
            ck = ck & ",DataUltimaModifica"
            valore = valore & ",cdate('" & Replace(DataUltimaModifica, "'", "''") & "')"
        End If
        If RcodFornitore <> 0 Then
            ck = ck & ",RcodFornitore"
            valore = valore & ",'" & RcodFornitore & "'"
        End If
        If PrezzoAcquisto <> 0 Then
            ck = ck & ",PrezzoAcquisto"
            valore = valore & ",'" & PrezzoAcquisto & "'"
        End If
        If RicaricoBase <> 0 Then
            ck = ck & ",RicaricoBase"
            valore = valore & ",'" & RicaricoBase & "'"
        End If
        If PrezzoVendita <> 0 Then
            ck = ck & ",PrezzoVendita"
            valore = valore & ",'" & PrezzoVendita & "'"
        End If
        If Iva <> 0 Then
            ck = ck & ",Iva"
            valore = valore & ",'" & Iva & "'"
        End If
        If NoteArticolo <> "" Then
            ck = ck & ",NoteArticolo"
            valore = valore & ",'" & Replace(NoteArticolo, "'", "''") & "'"
        End If
        If DataScadenza <> "" Then
            ck = ck & ",DataScadenza"
            valore = valore & ",cdate('" & Replace(DataScadenza, "'", "''") & "')"
        End If
        If Giacenza <> 0 Then
            ck = ck & ",Giacenza"
            valore = valore & ",'" & Giacenza & "'"
        End If
        If ScortaMinima <> 0 Then
            ck = ck & ",ScortaMinima"
            valore = valore & ",'" & ScortaMinima & "'"
        End If

        ' No key column is listed, so the table supplies CodArticolo, and the new key is not read
        ' back into the buffer.
        strsql = "insert into Articoli (" & ck & ")values(" & valore & ")"

        Dim cmdInserisci As New OleDbCommand(strsql, Conn)
        cmdInserisci.ExecuteNonQuery()

    End Sub

#Region "Caricamento Tabelle"

    ''' <summary>
    ''' Caricare la tabella Articoli 
    ''' </summary>
    ''' <param name="lst">Parametro Lista view che serve per la funzione</param>
    ''' <param name="FRM">Parametro form che serve per la funzione</param>
    ''' <param name="Ricerca">Eventuale ricerca da fare</param>
    Public Sub CaricaListaArticoli(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        ' When the database file is missing the method returns and leaves the list untouched.
        Dim path As String = RestituisciPErcorsoNero()
        If Not File.Exists(path & "\Magazzino.accdb") Then Exit Sub


        ' The columns are rebuilt on every call. The zero-width first column keeps CodArticolo in
        ' each item's Text without showing it.
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_ArticoliNero.ListaArticoli
        lst.Items.Clear()
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.CodArticolo, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.Descrizione, 95, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.Codice, 95, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.PrezzoVendita, 95, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.IVA, 75, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.Giacenza, 75, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.Magazzino, 95, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.PosizPointMagPoint, 75, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.Categoria, 75, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.SottoCategoria, 75, HorizontalAlignment.Left)

        Dim itmC As ListViewItem
        Dim itmsC As ListViewItem.ListViewSubItem
        Dim strsql As String

        ' The chain of RIGHT JOINs keeps every article even when its category, warehouse, position
        ' or subcategory is missing. Those descriptions come back Null and show as empty cells.
        strsql = "SELECT Articoli.Descrizione,CodiceArticolo, Articoli.CodArticolo, Articoli.PrezzoVendita, " & _
" Articoli.Iva, Articoli.Giacenza, Categoria_Merceologica.Descrizione_Categoria, " & _
" Magazzino.Descrizione as DescMag, PosizioneMagazzino.Descrizione as DescPos, SottoCategoria_Merc.Descrizione_Sottocategoria" & _
" FROM SottoCategoria_Merc " & _
" RIGHT JOIN (PosizioneMagazzino RIGHT JOIN (Magazzino RIGHT JOIN (Categoria_Merceologica " & _
" RIGHT JOIN Articoli ON Categoria_Merceologica.Codice_Categoria = Articoli.RcodCatMerceologica) " & _
" ON Magazzino.CodMagazzino = Articoli.RcodMagazzino) ON PosizioneMagazzino.CodPosizioneMagazzino " & _
" = Articoli.RcodPosizMagazzino) ON SottoCategoria_Merc.Codice_Sottocategoria = " & _
" Articoli.RcodSottoCatMerceologica where 1=1 "

        ' The buffer works as query by example: each non-empty or non-zero field tested below adds
        ' an equality filter. Fields left over from a search therefore narrow the list to that
        ' record.
        If CodiceArticolo <> "" Then strsql = strsql & " and codiceArticolo = '" & Replace(CodiceArticolo, "'", "''") & "'"
        If CodiceBarre <> "" Then strsql = strsql & " and CodiceBarre = '" & Replace(CodiceBarre, "'", "''") & "'"
        If DataScadenza <> "" Then strsql = strsql & " and DataScadenza = cdate('" & Replace(DataScadenza, "'", "''") & "')"
        ' One leading "*" is dropped before the comparison, so a description read by a search
        ' matches its stored text: "*Vite" filters on 'Vite'.
        If Descrizione <> "" Then strsql = strsql & " and Articoli.Descrizione = '" & Replace(If(Descrizione.StartsWith("*"), Descrizione.Substring(1), Descrizione), "'", "''") & "'"
        If Giacenza <> 0 Then strsql = strsql & " and Giacenza = " & Giacenza & ""
        If Iva <> 0 Then strsql = strsql & " and Iva = " & Iva & ""
        ' Peso and the two prices are compared as quoted text, while the other numeric filters are
        ' unquoted.
        If Peso <> 0 Then strsql = strsql & " and Peso = '" & Peso & "'"
        If PrezzoAcquisto <> 0 Then strsql = strsql & " and PrezzoAcquisto = '" & PrezzoAcquisto & "'"
        If PrezzoVendita <> 0 Then strsql = strsql & " and PrezzoVendita ='" & PrezzoVendita & "'"
        If RcodCatmerceologica <> 0 Then strsql = strsql & " and RcodCatmerceologica = " & RcodCatmerceologica & ""
        If RcodFornitore <> 0 Then strsql = strsql & " and RcodFornitore = " & RcodFornitore & ""
        If RcodMagazzino <> 0 Then strsql = strsql & " and RcodMagazzino = " & RcodMagazzino & ""
        If RcodPosizMagazzino <> 0 Then strsql = strsql & " and RcodPosizMagazzino = " & RcodPosizMagazzino & ""
        If RcodSottoCatMerceologica <> 0 Then strsql = strsql & " and RcodSottoCatMerceologica = " & RcodSottoCatMerceologica & ""
        If RicaricoBase <> 0 Then strsql = strsql & " and RicaricoBase = " & RicaricoBase & ""
        If ScortaMinima <> 0 Then strsql = strsql & " and ScortaMinima = " & ScortaMinima & ""
        If UnitaMisura <> "" Then strsql = strsql & " and UnitaMisura = '" & Replace(UnitaMisura, "'", "''") & "'"
        ' The rows come back sorted by description.
        strsql = strsql & " Order by articoli.descrizione "


        Dim cmdc As New OleDbCommand
        cmdc.CommandType = CommandType.Text
        cmdc.CommandText = strsql
        cmdc.Connection = Conn
        ' Every row read becomes one item, and its sub-items follow the column order set above.
        Dim Rcmdc As OleDbDataReader = cmdc.ExecuteReader
        While Rcmdc.Read
            With Rcmdc
                itmC = lst.Items.Add(.Item("CodArticolo"))
                ' The description carries the same "*" prefix that the searches add.
                itmsC = itmC.SubItems.Add("*" & .Item("Descrizione") & "")
                itmsC = itmC.SubItems.Add(.Item("CodiceArticolo") & "")
                ' Null prices, VAT values and stock show as 0 rather than as blank cells.
                itmsC = itmC.SubItems.Add(IIf(IsDBNull(.Item("PrezzoVendita")), 0, .Item("PrezzoVendita")))
                itmsC = itmC.SubItems.Add(IIf(IsDBNull(.Item("IVA")), 0, .Item("IVA")))
                itmsC = itmC.SubItems.Add(IIf(IsDBNull(.Item("Giacenza")), 0, .Item("Giacenza")))
                itmsC = itmC.SubItems.Add(.Item("DescMag") & "")
                itmsC = itmC.SubItems.Add(.Item("DescPos") & "")
                itmsC = itmC.SubItems.Add(.Item("Descrizione_Categoria") & "")
                itmsC = itmC.SubItems.Add(.Item("Descrizione_Sottocategoria") & "")
            End With
        End While
        Rcmdc.Close()


        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        Else

        End If

    End Sub
    ''' <summary>
    '''Caricare la tabella Articoli 
    ''' </summary>
    ''' <param name="lst">Parametro Lista view che serve per la funzione</param>
    ''' <param name="FRM">Parametro form che serve per la funzione</param>
    ''' <param name="Ricerca">Eventuale ricerca da fare</param>
    Public Sub AggiuntiArticoliNero(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "", Optional ByVal Database As String = "")


        ' Unlike CaricaListaArticoli, this loader does not clear the existing items and does not
        ' check for the database file. Rows are appended to whatever the list already holds.
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._FRM_Articoli.ListaArticoli
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.CodArticolo, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.Descrizione, 105, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.Codice, 95, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.PrezzoVendita, 75, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.IVA, 75, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.Giacenza, 75, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.Magazzino, 95, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.PosizPointMagPoint, 75, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.Categoria, 75, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_ArticoliNero.SottoCategoria, 75, HorizontalAlignment.Left)

        Dim itmC As ListViewItem
        Dim itmsC As ListViewItem.ListViewSubItem
        Dim strsql As String

        strsql = "SELECT Articoli.Descrizione, Articoli.CodArticolo,codiceArticolo, Articoli.PrezzoVendita, " & _
" Articoli.Iva, Articoli.Giacenza, Categoria_Merceologica.Descrizione_Categoria, " & _
" Magazzino.Descrizione as DescMag, PosizioneMagazzino.Descrizione as DescPos, SottoCategoria_Merc.Descrizione_Sottocategoria" & _
" FROM SottoCategoria_Merc " & _
" RIGHT JOIN (PosizioneMagazzino RIGHT JOIN (Magazzino RIGHT JOIN (Categoria_Merceologica " & _
" RIGHT JOIN Articoli ON Categoria_Merceologica.Codice_Categoria = Articoli.RcodCatMerceologica) " & _
" ON Magazzino.CodMagazzino = Articoli.RcodMagazzino) ON PosizioneMagazzino.CodPosizioneMagazzino " & _
" = Articoli.RcodPosizMagazzino) ON SottoCategoria_Merc.Codice_Sottocategoria = " & _
" Articoli.RcodSottoCatMerceologica where 1=1 "


        ' Only the four lookup keys act as filters here. All other buffer fields are ignored.
        If RcodCatmerceologica <> 0 Then strsql = strsql & " and RcodCatmerceologica = " & RcodCatmerceologica & ""
        If RcodMagazzino <> 0 Then strsql = strsql & " and RcodMagazzino = " & RcodMagazzino & ""
        If RcodPosizMagazzino <> 0 Then strsql = strsql & " and RcodPosizMagazzino = " & RcodPosizMagazzino & ""
        If RcodSottoCatMerceologica <> 0 Then strsql = strsql & " and RcodSottoCatMerceologica = " & RcodSottoCatMerceologica & ""

        strsql = strsql & " Order by articoli.descrizione "


        Dim cmdc As New OleDbCommand
        cmdc.CommandType = CommandType.Text
        cmdc.CommandText = strsql
        cmdc.Connection = Conn
        Dim Rcmdc As OleDbDataReader = cmdc.ExecuteReader
        ' Errors while filling rows are skipped one statement at a time. A failing row can be left
        ' partly filled, and no error reaches the caller.
        On Error Resume Next
        While Rcmdc.Read
            With Rcmdc
                ' The key is prefixed with "*", so 15 becomes "*15" and differs from the text
                ' CaricaListaArticoli gives the same article.
                itmC = lst.Items.Add("*" & .Item("CodArticolo"))
                itmsC = itmC.SubItems.Add("*" & .Item("Descrizione") & "")
                itmsC = itmC.SubItems.Add(.Item("CodiceArticolo") & "")
                itmsC = itmC.SubItems.Add(IIf(IsDBNull(.Item("PrezzoVendita")), 0, .Item("PrezzoVendita")))
                itmsC = itmC.SubItems.Add(IIf(IsDBNull(.Item("IVA")), 0, .Item("IVA")))
                itmsC = itmC.SubItems.Add(IIf(IsDBNull(.Item("Giacenza")), 0, .Item("Giacenza")))
                itmsC = itmC.SubItems.Add(Rcmdc.Item("DescMag") & "")
                itmsC = itmC.SubItems.Add(Rcmdc.Item("DescPos") & "")
                itmsC = itmC.SubItems.Add(Rcmdc.Item("Descrizione_Categoria") & "")
                itmsC = itmC.SubItems.Add(Rcmdc.Item("Descrizione_Sottocategoria") & "")
            End With
        End While
        Rcmdc.Close()

    End Sub
#End Region


    ''' <summary>
    ''' With Connetti False the connection gets its connection string but stays closed, and no
    ''' method in this class opens it.
    ''' </summary>
    Public Sub New(Optional ByVal Connetti As Boolean = True)
        Conn = New OleDbConnection()
        Conn.ConnectionString = strConn
        If Connetti Then Conn.Open()
    End Sub
    ''' <summary>
    ''' Every query method here needs the connection open, so this should be the last call made on
    ''' the instance.
    ''' </summary>
    Public Sub ChiudiConnessione()
        Conn.Close()

    End Sub
End Class
