Imports System.Data.oledb
Imports System.IO


Public Class CLS_RicercaModArticoliNero
    ''' <summary>
    ''' The one connection shared by every query in the class. New gives it its connection string
    ''' and, by default, opens it; ChiudiConnessione closes it. Any query run while it is closed or
    ''' has no connection string throws.
    ''' </summary>
    Dim Conn As New oledb.OleDbConnection

    ''' <summary>
    ''' These fields mirror Articoli columns. In the filters, the update and the insert, zero and
    ''' empty string mostly mean "not set", so a column cannot be filtered on or written as 0 or ""
    ''' through them. The exceptions are Descrizione in InserisciArticolo and ScortaMinima in
    ''' Modifica.
    ''' </summary>
    Public CodArticolo     As Long
    Public Descrizione     As String
    Public CodiceBarre     As String
    Public RcodPosizMagazzino As Long
    Public UnitaMisura     As String
    Public Peso            As Double
    Public Capienza        As String

    Public RcodCatmerceologica As Long
    Public RcodSottoCatMerceologica As Long
    Public DataInserimento As String
    Public DataUltimaModifica As String
    Public RcodFornitore   As Long
    Public PrezzoAcquisto  As Double
    Public RicaricoBase    As Long
    Public PrezzoVendita   As Double
    Public Iva             As Double
    Public NoteArticolo    As String
    Public DataScadenza    As String
    Public Giacenza        As Long
    Public ScortaMinima As Long


    ''' <summary>
    ''' Only CercaArticolo fills these from the database. CercaArticoloNero leaves them as they
    ''' were.
    ''' </summary>
    Public RcodMagazzino   As Long
    Public CodiceArticolo As String

    ''' <summary>
    ''' Display names from the joined tables. Only CercaArticolo fills them, and no method writes
    ''' them back to the database.
    ''' </summary>
    Public Magazzino As String
    Public PosizioneMagazzino As String
    Public CategoriaMerceologica As String
    Public SottoCategoriaMerceologica As String

    ''' <summary>
    ''' Loads the first row matching one column condition into the public fields. With an empty
    ''' NomeCampo there is no condition, and the first row of the whole table is taken. It does not
    ''' load RcodMagazzino or the display-name fields.
    ''' </summary>
    Public Sub CercaArticoloNero(ByVal NomeCampo As String, Optional ByVal ValoreStringa As String = "", Optional ByVal ValoerNum As Long = 0)

        Dim Percorso As String
        Percorso = RestituisciPErcorsoNero()

        ' If the database file is missing, the method returns silently and every field keeps its
        ' previous value.
        If File.Exists(Percorso & "\Magazzino.accdb") = False Then
            Exit Sub
        Else

        End If


        Dim cmd      As New OleDb.OleDbCommand 'creo un comando sql
        Dim myReader As OleDb.OleDbDataReader 'mi serve x memorizzare i risultati della tabella temporanea

        cmd.CommandType = CommandType.Text

        ' Only Articoli columns are selected, so the joins add no fields. "WHERE 1 = 1" lets the
        ' optional condition always be appended with " and ".
        strsql = " SELECT Articoli.* FROM ((Articoli LEFT JOIN PosizioneMagazzino ON Articoli.RcodPosizMagazzino  = PosizioneMagazzino.CodPosizioneMagazzino) LEFT JOIN Categoria_Merceologica ON  Articoli.RcodCatMerceologica = Categoria_Merceologica.Codice_Categoria) LEFT JOIN  SottoCategoria_Merc ON Articoli.RcodSottoCatMerceologica = SottoCategoria_Merc.Codice_Sottocategoria  WHERE  1 = 1 "
        If NomeCampo <> "" Then

            ' An empty ValoreStringa selects the numeric form, so an empty string can never be
            ' searched for. For example, NomeCampo "CodiceArticolo" with "A'1" appends " and
            ' [CodiceArticolo] = 'A''1'", while "CodArticolo" with ValoerNum 42 appends " and
            ' [CodArticolo] = 42".
            If ValoreStringa <> "" Then
                strsql = strsql & " and " & NomeColonna(NomeCampo) & " = '" & Replace(ValoreStringa, "'", "''") & "'"
            Else
                strsql = strsql & " and " & NomeColonna(NomeCampo) & " = " & ValoerNum & ""
            End If

        End If

        cmd.CommandText = strsql

        cmd.Connection = Conn

        ' ExecuteReader runs before the Try, so if it fails, myReader is never assigned and the
        ' Finally block does not run.
        myReader = cmd.ExecuteReader() '   metto nel quadratino "myreader" il risultato della query

        Try
        ' The result of Read is not checked. With no matching row, the first Item access throws,
        ' and the Finally block still closes the reader.
        myReader.Read() 'mitto il risultato nella variabile (array virtuale ) myreader
        With myReader
            'carica i dati x visualizzazione nel forme
            CodArticolo = IIf(IsDBNull(.Item("codarticolo")), 0, .Item("codarticolo"))
            ' The "*" prefix marks the description. Modifica strips it before writing, and
            ' CaricaListaArticoli shows the same prefix in its list.
            Descrizione = "*" & myReader("Descrizione") & ""

            CodiceBarre = myReader("CodiceBarre") & ""

            RcodPosizMagazzino = IIf(IsDBNull(.Item("RcodPosizMagazzino")), 0, .Item("RcodPosizMagazzino"))
            UnitaMisura = myReader("UnitaMisura") & ""
            Peso = IIf(IsDBNull(.Item("Peso")), 0, .Item("Peso"))

            Capienza = myReader("Capienza") & ""
            RcodCatmerceologica = IIf(IsDBNull(.Item("RcodCatmerceologica")), 0, .Item("RcodCatmerceologica"))
            RcodSottoCatMerceologica = IIf(IsDBNull(.Item("RcodSottoCatMerceologica")), 0, .Item("RcodSottoCatMerceologica"))
            ' Date columns become text through VB's default conversion, so their format follows
            ' the current culture. InserisciArticolo later sends this text back through cdate().
            DataInserimento = IIf(IsDBNull(.Item("DataInserimento")), "", .Item("DataInserimento"))
            DataUltimaModifica = IIf(IsDBNull(.Item("DataUltimaModifica")), "", .Item("DataUltimaModifica"))
            RcodFornitore = IIf(IsDBNull(.Item("RcodFornitore")), 0, .Item("RcodFornitore"))
            PrezzoAcquisto = IIf(IsDBNull(.Item("PrezzoAcquisto")), 0, .Item("PrezzoAcquisto"))
            RicaricoBase = IIf(IsDBNull(.Item("RicaricoBase")), 0, .Item("RicaricoBase"))
            PrezzoVendita = IIf(IsDBNull(.Item("PrezzoVendita")), 0, .Item("PrezzoVendita"))
            Iva = IIf(IsDBNull(.Item("Iva")), 0, .Item("Iva"))
            NoteArticolo = myReader("NoteArticolo") & ""
            DataScadenza = IIf(IsDBNull(.Item("DataScadenza")), "", .Item("DataScadenza"))
            Giacenza = IIf(IsDBNull(.Item("Giacenza")), 0, .Item("Giacenza"))
            ScortaMinima = IIf(IsDBNull(.Item("ScortaMinima")), 0, .Item("ScortaMinima"))
            CodiceArticolo = myReader("CodiceArticolo") & ""

            ' The reader is closed as soon as the fields are copied. The Finally block also closes
            ' it when a field read throws partway through.
            .Close()
        End With
        Finally
            myReader.Close()
        End Try

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
        End If

    End Sub

    ''' <summary>
    ''' Same single-row load as CercaArticoloNero, but it skips the file check. It also joins
    ''' Magazzino and fills RcodMagazzino and the four display-name fields.
    ''' </summary>
    Public Sub CercaArticolo(ByVal NomeCampo As String, Optional ByVal ValoreStringa As String = "", Optional ByVal ValoerNum As Long = 0)

        Dim cmd      As New OleDb.OleDbCommand 'creo un comando sql
        Dim myReader As OleDb.OleDbDataReader 'mi serve x memorizzare i risultati della tabella temporanea

        cmd.CommandType = CommandType.Text

        ' The RIGHT JOIN to Magazzino keeps an article row even when it has no warehouse. The
        ' aliases PosMag and DescMag keep the joined Descrizione columns apart from
        ' Articoli.Descrizione.
        strsql = " SELECT Articoli.*, PosizioneMagazzino.Descrizione as PosMag, " _
               & " Categoria_Merceologica.Descrizione_Categoria, SottoCategoria_Merc.Descrizione_Sottocategoria, " _
               & "  Magazzino.Descrizione as DescMag FROM Magazzino RIGHT JOIN (((Articoli LEFT JOIN " _
               & " PosizioneMagazzino ON Articoli.RcodPosizMagazzino = PosizioneMagazzino.CodPosizioneMagazzino) " _
               & " LEFT JOIN Categoria_Merceologica ON Articoli.RcodCatMerceologica = " _
               & " Categoria_Merceologica.Codice_Categoria) LEFT JOIN SottoCategoria_Merc ON " _
               & " Articoli.RcodSottoCatMerceologica = SottoCategoria_Merc.Codice_Sottocategoria) ON  " _
               & " Magazzino.CodMagazzino = Articoli.RcodMagazzino WHERE 1=1 "

        If NomeCampo <> "" Then

            If ValoreStringa <> "" Then
                strsql = strsql & " and " & NomeColonna(NomeCampo) & " = '" & Replace(ValoreStringa, "'", "''") & "'"
            Else
                strsql = strsql & " and " & NomeColonna(NomeCampo) & " = " & ValoerNum & ""
            End If

        End If

        cmd.CommandText = strsql

        cmd.Connection = Conn

        myReader = cmd.ExecuteReader()

        Try
        myReader.Read()  'mitto il risultato nella variabile (array virtuale ) myreader
        With myReader
            ' Fields whose column is null get 0 or "". A field therefore cannot tell a stored zero
            ' from a missing value.
            CodArticolo = IIf(IsDBNull(.Item("codarticolo")), 0, .Item("codarticolo"))
            Descrizione = "*" & myReader("Descrizione") & ""

            CodiceBarre = myReader("CodiceBarre") & ""

            RcodPosizMagazzino = IIf(IsDBNull(.Item("RcodPosizMagazzino")), 0, .Item("RcodPosizMagazzino"))
            UnitaMisura = myReader("UnitaMisura") & ""
            Peso = IIf(IsDBNull(.Item("Peso")), 0, .Item("Peso"))

            Capienza = myReader("Capienza") & ""
            RcodCatmerceologica = IIf(IsDBNull(.Item("RcodCatmerceologica")), 0, .Item("RcodCatmerceologica"))
            RcodSottoCatMerceologica = IIf(IsDBNull(.Item("RcodSottoCatMerceologica")), 0, .Item("RcodSottoCatMerceologica"))
            DataInserimento = IIf(IsDBNull(.Item("DataInserimento")), "", .Item("DataInserimento"))
            DataUltimaModifica = IIf(IsDBNull(.Item("DataUltimaModifica")), "", .Item("DataUltimaModifica"))

            RcodFornitore = IIf(IsDBNull(.Item("RcodFornitore")), 0, .Item("RcodFornitore"))
            PrezzoAcquisto = IIf(IsDBNull(.Item("PrezzoAcquisto")), 0, .Item("PrezzoAcquisto"))

            RicaricoBase = IIf(IsDBNull(.Item("RicaricoBase")), 0, .Item("RicaricoBase"))

            PrezzoVendita = IIf(IsDBNull(.Item("PrezzoVendita")), 0, .Item("PrezzoVendita"))

            Iva = IIf(IsDBNull(.Item("Iva")), 0, .Item("Iva"))

            NoteArticolo = myReader("NoteArticolo") & ""
            DataScadenza = IIf(IsDBNull(.Item("DataScadenza")), "", .Item("DataScadenza"))
            Giacenza = IIf(IsDBNull(.Item("Giacenza")), 0, .Item("Giacenza"))
            ScortaMinima = IIf(IsDBNull(.Item("ScortaMinima")), 0, .Item("ScortaMinima"))

            RcodMagazzino = IIf(IsDBNull(.Item("RcodMagazzino")), 0, .Item("RcodMagazzino"))
            ' Null descriptions from unmatched joins become "" through concatenation with "".
            PosizioneMagazzino = .Item("PosMag") & ""
            CategoriaMerceologica = .Item("Descrizione_Categoria") & ""
            SottoCategoriaMerceologica = .Item("Descrizione_Sottocategoria") & ""

            Magazzino = .Item("DescMag") & ""

            CodiceArticolo = myReader("CodiceArticolo") & ""

            .Close()
        End With
        Finally
            myReader.Close()
        End Try

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the ListView's columns and rows from Articoli, filtered by every public field that
    ''' is set and sorted by description. Unlike CaricaListaArticoli, it shows the description
    ''' without the "*" prefix and does not check that the database file exists.
    ''' </summary>
    Public Sub CaricaListaArticoliListView(ByVal lst As ListView, ByVal form As Form)

        lst.View = View.Details

        lst.Columns.Clear()

        lst.Items.Clear()

        ' A zero-width column hides the key. Modifica converts each item's Text, which is this
        ' column, to the CodArticolo it updates.
        lst.Columns.Add("CodArticolo", 0, HorizontalAlignment.Left)

        lst.Columns.Add("Descrizione", 95, HorizontalAlignment.Left)
        lst.Columns.Add("Codice", 95, HorizontalAlignment.Right)
        lst.Columns.Add("IVA", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Giacenza", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Magazzino", 95, HorizontalAlignment.Left)
        lst.Columns.Add("Posiz. Mag.", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Categoria", 75, HorizontalAlignment.Left)
        lst.Columns.Add("SottoCategoria", 75, HorizontalAlignment.Left)

        Dim cmd As OleDb.OleDbCommand
        Dim myReader As OleDb.OleDbDataReader 'mi serve x memorizzare i risultati della tabella temporanea
        Dim itm As ListViewItem
        Dim subitm As ListViewItem.ListViewSubItem
        Dim strsql As String


        ' The RIGHT JOIN chain starts from Articoli, so every article is listed even when its
        ' category, warehouse, position or subcategory is missing.
        strsql = "SELECT Articoli.Descrizione,CodiceArticolo, Articoli.CodArticolo, Articoli.PrezzoVendita, " _
        & " Articoli.Iva, Articoli.Giacenza, Categoria_Merceologica.Descrizione_Categoria, " _
        & " Magazzino.Descrizione as DescMag, PosizioneMagazzino.Descrizione as DescPos, " _
        & "SottoCategoria_Merc.Descrizione_Sottocategoria FROM SottoCategoria_Merc " _
        & " RIGHT JOIN (PosizioneMagazzino RIGHT JOIN (Magazzino RIGHT JOIN (Categoria_Merceologica " _
        & " RIGHT JOIN Articoli ON Categoria_Merceologica.Codice_Categoria = " _
        & "Articoli.RcodCatMerceologica) " _
        & " ON Magazzino.CodMagazzino = Articoli.RcodMagazzino) ON " _
        & "PosizioneMagazzino.CodPosizioneMagazzino " _
        & " = Articoli.RcodPosizMagazzino) ON SottoCategoria_Merc.Codice_Sottocategoria = " _
        & " Articoli.RcodSottoCatMerceologica where 1=1 "


        ' Each set field adds an AND equality. For example, CodiceBarre "X1" and Giacenza 5 give "
        ' and CodiceBarre = 'X1' and Giacenza = 5". Values left by an earlier CercaArticolo,
        ' including the "*" on Descrizione, also act as filters unless the caller resets them.
        If CodiceArticolo <> "" Then
            strsql = strsql & " and codiceArticolo = '" & Replace(CodiceArticolo, "'", "''") & "'"
        End If

        If CodiceBarre <> "" Then
            strsql = strsql & " and CodiceBarre = '" & Replace(CodiceBarre, "'", "''") & "'"
        End If
        If DataScadenza <> "" Then
            ' cdate() makes Access convert the text to a date before comparing it.
            strsql = strsql & " and DataScadenza = cdate('" & Replace(DataScadenza, "'", "''") & "')"
        End If

        If Descrizione <> "" Then
            strsql = strsql & " and Articoli.Descrizione = '" & Replace(Descrizione, "'", "''") & "'"
        End If
        If Giacenza <> 0 Then
            strsql = strsql & " and Giacenza = " & Giacenza & ""
        End If
        If Iva <> 0 Then
            strsql = strsql & " and Iva = " & Iva & ""
        End If

        If Peso <> 0 Then
            strsql = strsql & " and Peso = '" & Peso & "'"
        End If
        If PrezzoAcquisto <> 0 Then
            strsql = strsql & " and PrezzoAcquisto = '" & PrezzoAcquisto & "'"
        End If
        If PrezzoVendita <> 0 Then
            strsql = strsql & " and PrezzoVendita ='" & PrezzoVendita & "'"
        End If
        If RcodCatmerceologica <> 0 Then
            strsql = strsql & " and RcodCatmerceologica = " & RcodCatmerceologica & ""
        End If


        If RcodFornitore <> 0 Then
            strsql = strsql & " and RcodFornitore = " & RcodFornitore & ""
        End If
        If RcodMagazzino <> 0 Then
            strsql = strsql & " and RcodMagazzino = " & RcodMagazzino & ""
        End If
        If RcodPosizMagazzino <> 0 Then
            strsql = strsql & " and RcodPosizMagazzino = " & RcodPosizMagazzino & ""
        End If
        If RcodSottoCatMerceologica <> 0 Then
            strsql = strsql & " and RcodSottoCatMerceologica = " & RcodSottoCatMerceologica & ""
        End If
        If RicaricoBase <> 0 Then
            strsql = strsql & " and RicaricoBase = " & RicaricoBase & ""
        End If
        If ScortaMinima <> 0 Then
            strsql = strsql & " and ScortaMinima = " & ScortaMinima & ""
        End If
        If UnitaMisura <> "" Then
            strsql = strsql & " and UnitaMisura = '" & Replace(UnitaMisura, "'", "''") & "'"
        End If
        strsql = strsql & " Order by articoli.descrizione "
        cmd = New OleDb.OleDbCommand()

        cmd.CommandType = CommandType.Text

        cmd.CommandText = strsql

        cmd.Connection = Conn

        myReader = cmd.ExecuteReader()
        ' One ListView item per row. The sub-items are added in the same order as the columns
        ' above.
        While myReader.Read
            With myReader
                itm = lst.Items.Add(.Item("CodArticolo"))
                subitm = itm.SubItems.Add(.Item("Descrizione") & "")
                subitm = itm.SubItems.Add(.Item("CodiceArticolo") & "")
                ' A null IVA or Giacenza is shown as 0.
                subitm = itm.SubItems.Add(IIf(IsDBNull(.Item("IVA")), 0, .Item("IVA")))
                subitm = itm.SubItems.Add(IIf(IsDBNull(.Item("Giacenza")), 0, .Item("Giacenza")))
                subitm = itm.SubItems.Add(.Item("DescMag") & "")
                subitm = itm.SubItems.Add(.Item("DescPos") & "")
                subitm = itm.SubItems.Add(.Item("Descrizione_Categoria") & "")
                subitm = itm.SubItems.Add(.Item("Descrizione_Sottocategoria") & "")
            End With
        End While
        myReader.Close()
    End Sub

    ''' <summary>
    ''' Applies the same set of column assignments to every article listed in lst, so it works as a
    ''' bulk edit. Only set fields are written, and ScortaMinima is always written.
    ''' </summary>
    Public Sub Modifica(ByVal lst As ListView)
        Dim campo As String
        Dim valore As String

        ' Descrizione is the only field added without a leading comma; when Descrizione is empty
        ' the leading comma is dropped before the UPDATE. The escaped value is stored back into the
        ' field, so after this call Descrizione holds doubled quotes and no "*".
        If Descrizione <> "" Then
            Descrizione = Replace(Descrizione, "'", "''")
            Descrizione = Replace(Descrizione, "*", "")
            campo = "Descrizione"
            valore = valore & campo & "='" & Descrizione & "'"
        End If

        ' Like Descrizione, these text fields are stored back with their quotes doubled. Calling
        ' Modifica twice on the same object doubles them again.
        If CodiceBarre <> "" Then
            CodiceBarre = Replace(CodiceBarre, "'", "''")
            campo = "CodiceBarre"
            valore = valore & "," & campo & "='" & CodiceBarre & "'"
        End If
        If CodiceArticolo <> "" Then
            CodiceArticolo = Replace(CodiceArticolo, "'", "''")
            campo = "CodiceArticolo"
            valore = valore & "," & campo & "='" & CodiceArticolo & "'"
        End If

        If RcodPosizMagazzino <> 0 Then
            campo = "RcodPosizMagazzino"
            valore = valore & "," & campo & "='" & RcodPosizMagazzino & "'"
        End If

        If RcodMagazzino <> 0 Then
            campo = "RcodMagazzino"
            valore = valore & "," & campo & "='" & RcodMagazzino & "'"
        End If

'**UnitaMisura

        If UnitaMisura <> "" Then
            UnitaMisura = Replace(UnitaMisura, "'", "''")
            campo = "UnitaMisura"
            valore = valore & "," & campo & "='" & UnitaMisura & "'"
        End If
        If Peso <> 0 Then
            campo = "Peso"
            valore = valore & "," & campo & "='" & Peso & "'"
        End If
        If Capienza <> "" Then
            Capienza = Replace(Capienza, "'", "''")
            campo = "Capienza"
            valore = valore & "," & campo & "='" & Capienza & "'"
        End If
        If RcodCatmerceologica <> 0 Then
            campo = "RcodCatmerceologica"
            valore = valore & "," & campo & "='" & RcodCatmerceologica & "'"
        End If
        If RcodSottoCatMerceologica <> 0 Then
            campo = "RcodSottoCatMerceologica"
            valore = valore & "," & campo & "='" & RcodSottoCatMerceologica & "'"
        End If
        ' Date texts are escaped only inside the SQL, and the fields themselves are left
        ' unchanged.
        If DataInserimento <> "" Then
            campo = "DataInserimento"
            valore = valore & "," & campo & "='" & Replace(DataInserimento, "'", "''") & "'"
        End If
        If DataUltimaModifica <> "" Then
            campo = "DataUltimaModifica"
            valore = valore & "," & campo & "='" & Replace(DataUltimaModifica, "'", "''") & "'"
        End If

        If RcodFornitore <> 0 Then
            campo = "RcodFornitore"
            valore = valore & "," & campo & "='" & RcodFornitore & "'"
        End If

        If PrezzoAcquisto <> 0 Then
            campo = "PrezzoAcquisto"
            valore = valore & "," & campo & "='" & PrezzoAcquisto & "'"
        End If

        If RicaricoBase <> 0 Then
            campo = "RicaricoBase"
            valore = valore & "," & campo & "='" & RicaricoBase & "'"
        End If

        If PrezzoVendita <> 0 Then
            campo = "PrezzoVendita"
            valore = valore & "," & campo & "='" & PrezzoVendita & "'"
        End If


        If Iva <> 0 Then
            campo = "Iva"
            valore = valore & "," & campo & "='" & Iva & "'"
        End If

        If NoteArticolo <> "" Then
            NoteArticolo = Replace(NoteArticolo, "'", "''")
            campo = "NoteArticolo"
            valore = valore & "," & campo & "='" & NoteArticolo & "'"
        End If
        If DataScadenza <> "" Then
            campo = "DataScadenza"
            valore = valore & "," & campo & "='" & Replace(DataScadenza, "'", "''") & "'"
        End If
        If Giacenza <> 0 Then
            campo = "Giacenza"
            valore = valore & "," & campo & "='" & Giacenza & "'"
        End If
        ' A zero ScortaMinima is written as Null instead of being skipped. This guarantees valore
        ' is never empty, so the UPDATE always has at least one assignment.
        If ScortaMinima <> 0 Then
            campo = "ScortaMinima"
            valore = valore & "," & campo & "='" & ScortaMinima & "'"
        Else
            valore = valore & ",ScortaMinima=Null"
        End If

        strsql = "UPDATE articoli set (" & campo & ")values(" & valore & ")"
        ' This drops the leading comma that appears when Descrizione was empty. For example,
        ' CodiceBarre "ABC" with ScortaMinima 0 gives ",CodiceBarre='ABC',ScortaMinima=Null",
        ' which becomes "CodiceBarre='ABC',ScortaMinima=Null".
        If Left(valore, 1) = "," Then valore = Mid(valore, 2)
        ' An empty list runs no update.
        For i As Integer = 0 To lst.Items.Count - 1
            Dim id As Long
            ' The hidden first column must hold the bare numeric key, otherwise the conversion to
            ' Long throws.
            id = lst.Items(i).Text
            strsql = "UPDATE articoli set " & valore & " where codarticolo = " & id
            ' Each row is updated immediately and without a transaction. An exception partway
            ' through leaves the earlier rows already changed.
            Dim cmd As New OleDb.OleDbCommand(strsql, Conn)
            cmd.ExecuteNonQuery()
        Next
    End Sub

    ''' <summary>
    ''' Deletes one article by key. It returns silently when the database file is missing, and turns
    ''' a failed delete into an error with a fixed message about related data.
    ''' </summary>
    Public Sub CancellaArticolo(ByVal codArticolo As Long)

        Dim Percorso
        Percorso = RestituisciPErcorsoNero()

        If File.Exists(Percorso & "\Magazzino.accdb") = False Then
            Exit Sub
        End If


        ' With Resume Next, a failed ExecuteNonQuery falls through to the Err check below instead
        ' of throwing.
        On Error Resume Next
        strsql = "DELETE * From Articoli where codarticolo = " & codArticolo
        Dim cmd As New OleDb.OleDbCommand(strsql, Conn)
        cmd.ExecuteNonQuery()
        If Err.Number <> 0 Then
            ' The original error number is kept, but the description is replaced by a message
            ' telling the user to delete the related data first.
            Err.Raise(Err.Number, "objarticli.cancellarticolo", "Attenzione L'articolo portrebbe essere condiviso con altri dati si consiglia di cancellare prima i dati correlati")
            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Inserts one new Articoli row from the public fields. Descrizione is always included, and
    ''' each other field is included only when set, so unset columns take their database defaults.
    ''' </summary>
    Public Sub InserisciArticolo()

        ' Descrizione is escaped in place. Unlike Modifica, this method does not remove a "*"
        ' prefix.
        Descrizione = Replace(Descrizione, "'", "''")
        Dim campo = "Descrizione"
        Dim valore = "'" & Descrizione & "'"

        If CodiceBarre <> "" Then
            campo = campo & ",CodiceBarre"
            valore = valore & ",'" & Replace(CodiceBarre, "'", "''") & "'"
        End If
        ' Foreign-key values are written unquoted, while the other numeric fields further down are
        ' written inside quotes.
        If RcodPosizMagazzino <> 0 Then
            campo = campo & ",RcodPosizMagazzino"
            valore = valore & "," & RcodPosizMagazzino & ""
        End If
        If RcodMagazzino <> 0 Then
            campo = campo & ",RcodMagazzino"
            valore = valore & "," & RcodMagazzino & ""
        End If
        If CodiceArticolo <> "" Then
            campo = campo & ",CodiceArticolo"
            valore = valore & ",'" & Replace(CodiceArticolo, "'", "''") & "'"
        End If
        If UnitaMisura <> "" Then
            UnitaMisura = Replace(UnitaMisura, "'", "''")
            campo = campo & ",UnitaMisura"
            valore = valore & ",'" & UnitaMisura & "'"
        End If
        If Peso <> 0 Then
            campo = campo & ",Peso"
            valore = valore & ",'" & Peso & "'"
        End If
        If Capienza <> "" Then
            Capienza = Replace(Capienza, "'", "''")
            campo = campo & ",Capienza"
            valore = valore & ",'" & Capienza & "'"
        End If
        If RcodCatmerceologica <> 0 Then
            campo = campo & ",RcodCatmerceologica"
            valore = valore & "," & RcodCatmerceologica & ""
        End If
        If RcodSottoCatMerceologica <> 0 Then
            campo = campo & ",RcodSottoCatMerceologica"
            valore = valore & "," & RcodSottoCatMerceologica & ""
        End If
        ' Date texts go through Access's cdate(), so they must be in a format that Access can
        ' parse.
        If DataInserimento <> "" Then
            campo = campo & ",DataInserimento"
            valore = valore & ",cdate('" & Replace(DataInserimento, "'", "''") & "')"
        End If
        If DataUltimaModifica <> "" Then
            campo = campo & ",DataUltimaModifica"
            valore = valore & ",cdate('" & Replace(DataUltimaModifica, "'", "''") & "')"
        End If
        If RcodFornitore <> 0 Then
            campo = campo & ",RcodFornitore"
            valore = valore & ",'" & RcodFornitore & "'"
        End If
        If PrezzoAcquisto <> 0 Then
            campo = campo & ",PrezzoAcquisto"
            valore = valore & ",'" & PrezzoAcquisto & "'"
        End If
        If RicaricoBase <> 0 Then
            campo = campo & ",RicaricoBase"
            valore = valore & ",'" & RicaricoBase & "'"
        End If

        If PrezzoVendita <> 0 Then
            campo = campo & ",PrezzoVendita"
            valore = valore & ",'" & PrezzoVendita & "'"
        End If
        If Iva <> 0 Then
            campo = campo & ",Iva"
            valore = valore & ",'" & Iva & "'"
        End If

        If NoteArticolo <> "" Then
            campo = campo & ",NoteArticolo"
            valore = valore & ",'" & Replace(NoteArticolo, "'", "''") & "'"
        End If
        If DataScadenza <> "" Then
            campo = campo & ",DataScadenza"
            valore = valore & ",cdate('" & Replace(DataScadenza, "'", "''") & "')"
        End If
        If Giacenza <> 0 Then
            campo = campo & ",Giacenza"
            valore = valore & ",'" & Giacenza & "'"
        End If
        If ScortaMinima <> 0 Then
            campo = campo & ",ScortaMinima"
            valore = valore & ",'" & ScortaMinima & "'"
        End If
        ' For example, Descrizione "Vite" and Giacenza 5 with nothing else set give "insert into
        ' Articoli (Descrizione,Giacenza)values('Vite','5')". The new key is not read back into
        ' CodArticolo.
        strsql = "insert into Articoli (" & campo & ")values(" & valore & ")"
        'qui articolo
        Dim cmd As New OleDb.OleDbCommand(strsql, Conn)
        cmd.ExecuteNonQuery()


    End Sub


    ''' <summary>
    ''' Same listing as CaricaListaArticoliListView, with three differences. It returns silently
    ''' when the database file is missing, it sets the form title, and it shows the description with
    ''' the "*" prefix that CercaArticolo also uses.
    ''' </summary>
    Public Sub CaricaListaArticoli(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        Dim Percorso
        Percorso = RestituisciPErcorsoNero()

        If File.Exists(Percorso & "\Magazzino.accdb") = False Then
            Exit Sub
        Else

        End If

        lst.View = View.Details

        lst.Columns.Clear()
        FRM.Text = "Lista Articoli"
        lst.Items.Clear() 'scompare il cursore di giallo selezioonato

        lst.Columns.Add("CodArticolo", 0, HorizontalAlignment.Left)

        lst.Columns.Add("Descrizione", 95, HorizontalAlignment.Left)
        lst.Columns.Add("Codice", 95, HorizontalAlignment.Right)
        lst.Columns.Add("IVA", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Giacenza", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Magazzino", 95, HorizontalAlignment.Left)
        lst.Columns.Add("Posiz. Mag.", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Categoria", 75, HorizontalAlignment.Left)
        lst.Columns.Add("SottoCategoria", 75, HorizontalAlignment.Left)

        Dim cmd As OleDb.OleDbCommand
        Dim myReader As OleDb.OleDbDataReader 'mi serve x memorizzare i risultati della tabella temporanea
        Dim itm As ListViewItem
        Dim subitm As ListViewItem.ListViewSubItem
        Dim strsql As String


        strsql = "SELECT Articoli.Descrizione,CodiceArticolo, Articoli.CodArticolo, Articoli.PrezzoVendita, " _
        & " Articoli.Iva, Articoli.Giacenza, Categoria_Merceologica.Descrizione_Categoria, " _
        & " Magazzino.Descrizione as DescMag, PosizioneMagazzino.Descrizione as DescPos, " _
        & "SottoCategoria_Merc.Descrizione_Sottocategoria FROM SottoCategoria_Merc " _
        & " RIGHT JOIN (PosizioneMagazzino RIGHT JOIN (Magazzino RIGHT JOIN (Categoria_Merceologica " _
        & " RIGHT JOIN Articoli ON Categoria_Merceologica.Codice_Categoria = " _
        & "Articoli.RcodCatMerceologica) " _
        & " ON Magazzino.CodMagazzino = Articoli.RcodMagazzino) ON " _
        & "PosizioneMagazzino.CodPosizioneMagazzino " _
        & " = Articoli.RcodPosizMagazzino) ON SottoCategoria_Merc.Codice_Sottocategoria = " _
        & " Articoli.RcodSottoCatMerceologica where 1=1 "


        ' Same field-driven filters as CaricaListaArticoliListView. A field left set by an earlier
        ' call narrows this list too.
        If CodiceArticolo <> "" Then
            strsql = strsql & " and codiceArticolo = '" & Replace(CodiceArticolo, "'", "''") & "'"
        End If

        If CodiceBarre <> "" Then
            strsql = strsql & " and CodiceBarre = '" & Replace(CodiceBarre, "'", "''") & "'"
        End If
        If DataScadenza <> "" Then
            strsql = strsql & " and DataScadenza = cdate('" & Replace(DataScadenza, "'", "''") & "')"
        End If

        If Descrizione <> "" Then
            strsql = strsql & " and Articoli.Descrizione = '" & Replace(Descrizione, "'", "''") & "'"
        End If
        If Giacenza <> 0 Then
            strsql = strsql & " and Giacenza = " & Giacenza & ""
        End If
        If Iva <> 0 Then
            strsql = strsql & " and Iva = " & Iva & ""
        End If

        If Peso <> 0 Then
            strsql = strsql & " and Peso = '" & Peso & "'"
        End If
        If PrezzoAcquisto <> 0 Then
            strsql = strsql & " and PrezzoAcquisto = '" & PrezzoAcquisto & "'"
        End If
        If PrezzoVendita <> 0 Then
            strsql = strsql & " and PrezzoVendita ='" & PrezzoVendita & "'"
        End If
        If RcodCatmerceologica <> 0 Then
            strsql = strsql & " and RcodCatmerceologica = " & RcodCatmerceologica & ""
        End If


        If RcodFornitore <> 0 Then
            strsql = strsql & " and RcodFornitore = " & RcodFornitore & ""
        End If
        If RcodMagazzino <> 0 Then
            strsql = strsql & " and RcodMagazzino = " & RcodMagazzino & ""
        End If
        If RcodPosizMagazzino <> 0 Then
            strsql = strsql & " and RcodPosizMagazzino = " & RcodPosizMagazzino & ""
        End If
        If RcodSottoCatMerceologica <> 0 Then
            strsql = strsql & " and RcodSottoCatMerceologica = " & RcodSottoCatMerceologica & ""
        End If
        If RicaricoBase <> 0 Then
            strsql = strsql & " and RicaricoBase = " & RicaricoBase & ""
        End If
        If ScortaMinima <> 0 Then
            strsql = strsql & " and ScortaMinima = " & ScortaMinima & ""
        End If
        If UnitaMisura <> "" Then
            strsql = strsql & " and UnitaMisura = '" & Replace(UnitaMisura, "'", "''") & "'"
        End If
        strsql = strsql & " Order by articoli.descrizione "
        cmd = New OleDb.OleDbCommand()

        cmd.CommandType = CommandType.Text

        cmd.CommandText = strsql

        cmd.Connection = Conn

        myReader = cmd.ExecuteReader()
        While myReader.Read
            With myReader
                itm = lst.Items.Add(.Item("CodArticolo"))
                ' The "*" here matches the prefix that CercaArticolo puts on Descrizione.
                subitm = itm.SubItems.Add("*" & .Item("Descrizione") & "")
                subitm = itm.SubItems.Add(.Item("CodiceArticolo") & "")
                subitm = itm.SubItems.Add(IIf(IsDBNull(.Item("IVA")), 0, .Item("IVA")))
                subitm = itm.SubItems.Add(IIf(IsDBNull(.Item("Giacenza")), 0, .Item("Giacenza")))
                subitm = itm.SubItems.Add(.Item("DescMag") & "")
                subitm = itm.SubItems.Add(.Item("DescPos") & "")
                subitm = itm.SubItems.Add(.Item("Descrizione_Categoria") & "")
                subitm = itm.SubItems.Add(.Item("Descrizione_Sottocategoria") & "")
            End With
        End While
        myReader.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        Else

        End If
    End Sub

    ''' <summary>
    ''' Adds articles to lst, filtered only by category, warehouse, position and subcategory, and
    ''' sorted by description. It adds an extra sale-price column.
    ''' </summary>
    Public Sub AggiuntiArticoliNero(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "", Optional ByVal Database As String = "")


        lst.View = View.Details
        ' Columns are rebuilt but existing items are not cleared, so rows are appended after any
        ' already present.
        lst.Columns.Clear()

        FRM.Text = "Lista Articoli"

        lst.Columns.Add("CodArticolo", 0, HorizontalAlignment.Left)

        lst.Columns.Add("Descrizione", 105, HorizontalAlignment.Left)
        lst.Columns.Add("Codice", 95, HorizontalAlignment.Right)
        lst.Columns.Add("PrezzoVendita", 75, HorizontalAlignment.Right)
        lst.Columns.Add("IVA", 75, HorizontalAlignment.Right)
        lst.Columns.Add("Giacenza", 75, HorizontalAlignment.Right)
        lst.Columns.Add("Magazzino", 95, HorizontalAlignment.Left)
        lst.Columns.Add("Posiz. Mag.", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Categoria", 75, HorizontalAlignment.Left)
        lst.Columns.Add("SottoCategoria", 75, HorizontalAlignment.Left)

        Dim cmd   As OleDb.OleDbCommand
        Dim myReader As OleDb.OleDbDataReader 'mi serve x memorizzare i risultati della tabella temporanea
        Dim itm   As ListViewItem
        Dim subitm As ListViewItem.ListViewSubItem

        strsql = "SELECT Articoli.Descrizione, Articoli.CodArticolo,codiceArticolo, Articoli.PrezzoVendita, " _
        & " Articoli.Iva, Articoli.Giacenza, Categoria_Merceologica.Descrizione_Categoria," _
        & " Magazzino.Descrizione as DescMag, PosizioneMagazzino.Descrizione as DescPos, " _
        & "SottoCategoria_Merc.Descrizione_Sottocategoria FROM SottoCategoria_Merc " _
        & " RIGHT JOIN (PosizioneMagazzino RIGHT JOIN (Magazzino RIGHT JOIN (Categoria_Merceologica " _
        & " RIGHT JOIN Articoli ON Categoria_Merceologica.Codice_Categoria = " _
        & "Articoli.RcodCatMerceologica) " _
        & " ON Magazzino.CodMagazzino = Articoli.RcodMagazzino) ON " _
        & "PosizioneMagazzino.CodPosizioneMagazzino " _
        & " = Articoli.RcodPosizMagazzino) ON SottoCategoria_Merc.Codice_Sottocategoria = " _
        & "Articoli.RcodSottoCatMerceologica where 1=1 "


        ' Only these four key fields filter here. All other fields are ignored.
        If RcodCatmerceologica <> 0 Then
            strsql = strsql & " and RcodCatmerceologica = " & RcodCatmerceologica & ""
        End If
        If RcodMagazzino <> 0 Then
            strsql = strsql & " and RcodMagazzino = " & RcodMagazzino & ""
        End If
        If RcodPosizMagazzino <> 0 Then
            strsql = strsql & " and RcodPosizMagazzino = " & RcodPosizMagazzino & ""
        End If
        If RcodSottoCatMerceologica <> 0 Then
            strsql = strsql & " and RcodSottoCatMerceologica = " & RcodSottoCatMerceologica & ""
        End If
        strsql = strsql & " Order by articoli.descrizione "
        cmd = New OleDb.OleDbCommand()

        cmd.CommandType = CommandType.Text

        cmd.CommandText = strsql

        cmd.Connection = Conn

        myReader = cmd.ExecuteReader()

        ' From here on, a failing statement is skipped and the next one runs. A row that fails
        ' midway can be left with fewer sub-items.
        On Error Resume Next
        Do While myReader.Read()
            With myReader
                ' The item text is "*" followed by the key, which differs from the bare key used
                ' by the other two list loaders.
                itm = lst.Items.Add("*" & .Item("CodArticolo"))
                subitm = itm.SubItems.Add("*" & .Item("Descrizione") & "")
                subitm = itm.SubItems.Add(.Item("CodiceArticolo") & "")
                subitm = itm.SubItems.Add(IIf(IsDBNull(.Item("PrezzoVendita")), 0, .Item("PrezzoVendita")))
                subitm = itm.SubItems.Add(IIf(IsDBNull(.Item("IVA")), 0, .Item("IVA")))
                subitm = itm.SubItems.Add(IIf(IsDBNull(.Item("Giacenza")), 0, .Item("Giacenza")))
                subitm = itm.SubItems.Add(myReader("DescMag") & "")
                subitm = itm.SubItems.Add(myReader("DescPos") & "")
                subitm = itm.SubItems.Add(myReader("Descrizione_Categoria") & "")
                subitm = itm.SubItems.Add(myReader("Descrizione_Sottocategoria") & "")
            End With
        Loop
        myReader.Close()
        ' The error raised reflects the last error recorded in the loop or on closing the reader.
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.caricalistaBollaArticoliNuova", Err.Description)
        Else
        End If

    End Sub

    ''' <summary>
    ''' Builds the connection from the path returned by RestituisciPErcorsoNero and PassDb. If
    ''' Magazzino.accdb is absent, it leaves Conn with no connection string.
    ''' </summary>
    Public Sub New(Optional ByVal Connetti As Boolean = True)
        'Creazione della connessione al db
        Dim Percorso
        Percorso = RestituisciPErcorsoNero()

        If File.Exists(Percorso & "\Magazzino.accdb") = False Then
            Exit Sub
        Else

        End If

        Conn.ConnectionString = Get_ConnectionString(Percorso & "\Magazzino.accdb", PassDb)
        ' With Connetti False, the connection is configured but left closed. No method of this
        ' class opens it, and every query method needs it open.
        If Connetti = True Then
            Conn.Open()
        End If

    End Sub

    ''' <summary>
    ''' Closes the shared connection. Calling a query method afterwards throws until the connection
    ''' is open again.
    ''' </summary>
    Public Sub ChiudiConnessione()
        Conn.Close()
    End Sub

    ''' <summary>
    ''' Turns a possibly qualified column name into a bracketed identifier. It removes any existing
    ''' brackets, splits on ".", trims and brackets each part, then rejoins them. For example,
    ''' "Articoli.Descrizione" gives "[Articoli].[Descrizione]" and " [Iva] " gives "[Iva]".
    ''' </summary>
    Private Function NomeColonna(ByVal Nome As String) As String
        Dim parti() As String = Nome.Replace("[", "").Replace("]", "").Split("."c)
        For i As Integer = 0 To parti.Length - 1
            parti(i) = "[" & parti(i).Trim() & "]"
        Next
        Return String.Join(".", parti)
    End Function


End Class
